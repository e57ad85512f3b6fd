Imports System.Drawing.Imaging

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Code that touches any control must go after InitializeComponent, because the controls are
    ''' created there.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed children are released only on an explicit Dispose. When disposing is False,
        ' those objects may already have been finalized, so only the base call runs.
        If disposing Then
            ' components stays Nothing if InitializeComponent never assigns it, so the check
            ' avoids a null reference.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call must stay last so the form releases its own handle after its children.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls. Assigning a new object to one of
    ''' these fields moves its handlers to that object.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblKeyWord As System.Windows.Forms.Label
    Friend WithEvents txtKeyWord As System.Windows.Forms.TextBox
    Friend WithEvents txtImageName As System.Windows.Forms.TextBox
    Friend WithEvents lblStep As System.Windows.Forms.Label
    Friend WithEvents dlgLoad As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnLoadImage As System.Windows.Forms.Button
    Friend WithEvents btnSaveAs As System.Windows.Forms.Button
    Friend WithEvents lblLR As System.Windows.Forms.Label
    Friend WithEvents lblRem As System.Windows.Forms.Label
    Friend WithEvents btnEncrypt As System.Windows.Forms.Button
    Friend WithEvents btnDecrypt As System.Windows.Forms.Button
    Friend WithEvents dlgSave As System.Windows.Forms.SaveFileDialog
    Friend WithEvents chbSecure As System.Windows.Forms.CheckBox
    Friend WithEvents chbSecureWord As System.Windows.Forms.CheckBox
    Friend WithEvents grpChannel As System.Windows.Forms.GroupBox
    Friend WithEvents pgsBar As System.Windows.Forms.ProgressBar
    Friend WithEvents btnRed As System.Windows.Forms.RadioButton
    Friend WithEvents btnBlue As System.Windows.Forms.RadioButton
    Friend WithEvents btnGreen As System.Windows.Forms.RadioButton
    Friend WithEvents btnAuto As System.Windows.Forms.Button
    Friend WithEvents grpZoom As System.Windows.Forms.GroupBox
    Friend WithEvents btn1X As System.Windows.Forms.RadioButton
    Friend WithEvents btn4X As System.Windows.Forms.RadioButton
    Friend WithEvents btn3X As System.Windows.Forms.RadioButton
    Friend WithEvents btn2X As System.Windows.Forms.RadioButton
    Friend WithEvents txtMessage As System.Windows.Forms.TextBox
    Friend WithEvents msgTip As System.Windows.Forms.ToolTip
    Friend WithEvents mnuMain As System.Windows.Forms.MainMenu
    Friend WithEvents mnuDMessage As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLImage As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSImage As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuZoom As System.Windows.Forms.MenuItem
    Friend WithEvents mnu1X As System.Windows.Forms.MenuItem
    Friend WithEvents mnu2X As System.Windows.Forms.MenuItem
    Friend WithEvents mnu3X As System.Windows.Forms.MenuItem
    Friend WithEvents mnu4X As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAUs As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEMessage As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAuto As System.Windows.Forms.MenuItem
#End Region

    ''' <summary>
    ''' Field initializers run right after MyBase.New and before InitializeComponent, so these three
    ''' forms exist before any control does. Each is created once, even if never shown.
    ''' </summary>
    Public _frmAbout As New frmAbout()
    Public _frmDemo As New frmDemo()
    Public _frmExpired As New frmExpired()
    Public OriginalPixelFormat As PixelFormat
    Public SuggestedFormat As String

    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuBChan As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuGChan As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRChan As System.Windows.Forms.MenuItem
    Friend WithEvents mnuChannel As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPHelp As System.Windows.Forms.MenuItem
    Friend WithEvents pctImage As System.Windows.Forms.PictureBox

End Class
