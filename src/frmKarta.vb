''' <summary>
''' Shows the catalogue card image stored at Towar.KartaKatalogowa, keeping the picture hidden
''' unless that file exists and loads.
''' </summary>
Public Class frmKarta


    Private Sub cmdZamknij_Click(sender As Object, e As EventArgs) Handles cmdZamknij.Click
        Me.Close()
    End Sub

    Private Sub frmKarta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        picKarta.Visible = False
        ' Dir returns nothing for a missing file, and a failed load keeps the picture hidden.
        If Len(Dir(Towar.KartaKatalogowa)) > 0 Then
            Try
                picKarta.Load(Towar.KartaKatalogowa)
                picKarta.Visible = True
            Catch
                picKarta.Visible = False
            End Try
        End If
    End Sub
End Class
