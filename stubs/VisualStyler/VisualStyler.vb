' Plain stand-in for SkinSoft VisualStyler, which skins the forms: it takes the members that the
' designers set and draws nothing, so the forms keep their own look.
Imports System.ComponentModel

Namespace SkinSoft.VisualStyler

    Public Class VisualStyler
        Inherits Component
        Implements ISupportInitialize

        Public Property HostForm As System.Windows.Forms.Form
        Public Property License As Licensing.VisualStylerLicense

        Public Sub New(Kontener As IContainer)
            Kontener.Add(Me)
        End Sub

        Public Sub LoadVisualStyle(Zrodlo As Object, Styl As String)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace SkinSoft.VisualStyler.Licensing

    Public Class VisualStylerLicense
    End Class

End Namespace
