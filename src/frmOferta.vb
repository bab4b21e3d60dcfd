' Declares the form's controls as WithEvents fields so handlers can bind to them with Handles,
' plus three private state fields, and supplies the constructor and disposal. The constructor
' calls InitializeComponent before anything else, so the controls exist once New returns; Dispose
' releases the components container before the base form.
Imports SkinSoft.VisualStyler
Imports AddEmailLib

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmOferta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds non-control components such as the timer; it may be Nothing, which is why Dispose
    ''' checks it first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents rtbEmail As System.Windows.Forms.RichTextBox
    Friend WithEvents lblOpisRabatu As System.Windows.Forms.Label
    Friend WithEvents txtRabatNew As System.Windows.Forms.TextBox
    Friend WithEvents cmdRabatKwotowy As System.Windows.Forms.Button
    Friend WithEvents cmdRabatProcentowy As System.Windows.Forms.Button
    Friend WithEvents cmdRabatWgSumyCalosci As System.Windows.Forms.Button
    Friend WithEvents cmdBezRabatu As System.Windows.Forms.Button
    Friend WithEvents VisualStyler1 As SkinSoft.VisualStyler.VisualStyler
    Friend WithEvents chkKopiaDoMnie As System.Windows.Forms.CheckBox
    Friend WithEvents grpStatusy As System.Windows.Forms.GroupBox
    Friend WithEvents cmdStatusBiezacy As System.Windows.Forms.Button
    Friend WithEvents cmdStatusOdmowa As System.Windows.Forms.Button
    Friend WithEvents cmdStatusZrealizowanaInna As System.Windows.Forms.Button
    Friend WithEvents cmdStatusZrealizowane As System.Windows.Forms.Button
    Friend WithEvents cmdStatusZamowionewXR As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblProcent As System.Windows.Forms.Label
    Friend WithEvents trkPrawdopodobienstwo As System.Windows.Forms.TrackBar
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmdWyzej As System.Windows.Forms.Button
    Friend WithEvents cmdNizej As System.Windows.Forms.Button
    Friend WithEvents lblProcentRabatu As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents chkDolaczKartyKatalogowe As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handlers can touch these controls
    ''' directly.
    ''' </summary>
    Friend WithEvents tmrZaciagnijPlik As System.Windows.Forms.Timer

    ''' <summary>
    ''' Form-level field that stays Nothing until assigned, so any use must check it first.
    ''' </summary>
    Private Down1 As Net.WebClient
    ''' <summary>
    ''' Both flags start False, as Visual Basic initialises Boolean fields, until assigned.
    ''' </summary>
    Private CzyToNowaOferta As Boolean
    Private CzyZmieniamyRabat As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is disposed even if disposing the components
        ' throws.
        Try
            ' Components are released only when disposing is True (an explicit Dispose call), not
            ' during finalisation.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
