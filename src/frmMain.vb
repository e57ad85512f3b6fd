' Hides a text message in the lowest red bit of a picture's pixels and reads it back, scrambling
' each letter with a repeating Key Word. Loading puts a 32-bit copy of the file into pctImage, and
' that copy is the working picture for every later step. Encrypt writes a 32-bit letter count at
' pixel 0 and then 16 bits per letter through WriteBits, and Decrypt reads them back through
' ReadBits. Save As copies the working picture into a bitmap with the loaded file's pixel format.
' Loading also records OriginalPixelFormat and SuggestedFormat for saving, so a picture must be
' loaded before Encrypt, Decrypt or Save As do anything.
Imports System.Drawing.Imaging

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only an explicit Dispose call releases the designer components; the base form is
        ' disposed in both cases.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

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
    ''' The three dialogs are created with this form and shown again each time they are needed.
    ''' </summary>
    Public _frmAbout As New frmAbout()
    Public _frmDemo As New frmDemo()
    Public _frmExpired As New frmExpired()
    ''' <summary>
    ''' Recorded on load so Save As can write the picture back at the bit depth it came in.
    ''' </summary>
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

    ''' <summary>
    ''' Both branches show the same dialog with different text; its second argument is True only in
    ''' the expired case.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim DaysUsed As Integer

        If DateGood(30, DaysUsed) Then
            _frmExpired.ShowText("Day " & DaysUsed & " of 30", False)
            ' Maybe Later hides the dialog instead of closing it, and Mono then leaves this window disabled.
            Enabled = True
        Else
            _frmExpired.ShowText("Demo Version has expired", True)
        End If

    End Sub

    Private Sub btnLoadImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadImage.Click, mnuLImage.Click

        If dlgLoad.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim Original As Image = Image.FromFile(dlgLoad.FileName)
        OriginalPixelFormat = Original.PixelFormat
        ' Any extension other than .bmp leads to PNG being offered first when saving.
        If LCase(System.IO.Path.GetExtension(dlgLoad.FileName)) = ".bmp" Then SuggestedFormat = "bmp" Else SuggestedFormat = "png"
        ' A 32-bit copy can have its pixels set, and the file is not kept open.
        pctImage.Image = New Bitmap(Original)
        Original.Dispose()
        txtImageName.Text = System.IO.Path.GetFileName(dlgLoad.FileName)
        ' A freshly loaded picture offers its whole capacity as remaining letters.
        lblRem.Text = CStr(Capacity())
        Zoom(1)

    End Sub

    Private Sub btnSaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAs.Click, mnuSImage.Click

        ' Save As has nothing to copy until a picture is loaded.
        If pctImage.Image Is Nothing Then
            MsgBox("Please load an image first.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If SuggestedFormat = "bmp" Then
            dlgSave.Filter = "Bitmap Image (*.bmp)|*.bmp|PNG Image (*.png)|*.png"
        Else
            dlgSave.Filter = "PNG Image (*.png)|*.png|Bitmap Image (*.bmp)|*.bmp"
        End If
        ' Index 1 selects the first filter listed, which is the suggested format.
        dlgSave.FilterIndex = 1
        If dlgSave.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim Chosen As ImageFormat = ImageFormat.Png
        ' The format comes from the typed extension, not the chosen filter, so any name not ending
        ' in .bmp is written as PNG.
        If LCase(System.IO.Path.GetExtension(dlgSave.FileName)) = ".bmp" Then Chosen = ImageFormat.Bmp
        Dim Saved As PixelFormat = OriginalPixelFormat
        ' SetPixel cannot write to an indexed bitmap, so a paletted original is saved as 24-bit
        ' colour instead.
        If (Saved And PixelFormat.Indexed) <> 0 Then Saved = PixelFormat.Format24bppRgb
        ' Copied pixel by pixel: drawing would blend a clear pixel away, and its red value with it.
        Dim Picture As Bitmap = pctImage.Image
        Dim Copy As New Bitmap(Picture.Width, Picture.Height, Saved)
        For Y As Integer = 0 To Picture.Height - 1
            For X As Integer = 0 To Picture.Width - 1
                Copy.SetPixel(X, Y, Picture.GetPixel(X, Y))
            Next
        Next
        Copy.Save(dlgSave.FileName, Chosen)
        ' Only the copy is released; the working picture keeps its hidden bits for further
        ' encrypting or saving.
        Copy.Dispose()

    End Sub

    ''' <summary>
    ''' Each menu item and its radio button share one handler, so both routes call Zoom with the
    ''' same factor.
    ''' </summary>
    Private Sub mnu1X_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu1X.Click, btn1X.Click
        Zoom(1)
    End Sub

    Private Sub mnu2X_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu2X.Click, btn2X.Click
        Zoom(2)
    End Sub

    Private Sub mnu3X_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu3X.Click, btn3X.Click
        Zoom(3)
    End Sub

    Private Sub mnu4X_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu4X.Click, btn4X.Click
        Zoom(4)
    End Sub

    Private Sub Zoom(ByVal Factor As Integer)

        ' The two arrays line up by index, so factor 3 checks mnu3X and btn3X at index 2 and
        ' clears the rest.
        Dim Items() As MenuItem = {mnu1X, mnu2X, mnu3X, mnu4X}
        Dim Buttons() As RadioButton = {btn1X, btn2X, btn3X, btn4X}

        For i As Integer = 0 To 3
            Items(i).Checked = (i + 1 = Factor)
            Buttons(i).Checked = (i + 1 = Factor)
        Next
        If Not pctImage.Image Is Nothing Then
            ' The box becomes the image size times the factor, e.g. 200 by 150 at 3X is 600 by
            ' 450.
            pctImage.Size = New Size(pctImage.Image.Width * Factor, pctImage.Image.Height * Factor)
        End If

    End Sub

    'How many letters the picture can hold: 32 pixels for the count, then 16 pixels a letter.
    Private Function Capacity() As Integer

        ' Integer division drops the remainder, e.g. 100 by 100 pixels gives (10000 - 32) \ 16 =
        ' 623 letters; fewer than 48 pixels gives 0 or less.
        Capacity = (pctImage.Image.Width * pctImage.Image.Height - 32) \ 16

    End Function

    'Writes Count bits of Value, most significant first, into the lowest red bits from pixel Start on.
    Private Sub WriteBits(ByVal Picture As Bitmap, ByVal Start As Integer, ByVal Value As Integer, ByVal Count As Integer)

        Dim Pixel As Color, X As Integer, Y As Integer

        For i As Integer = 0 To Count - 1
            ' Pixels are numbered row by row, so on a 100-pixel-wide picture bit index 132 lands
            ' at X 32, Y 1.
            X = (Start + i) Mod Picture.Width
            Y = (Start + i) \ Picture.Width
            Pixel = Picture.GetPixel(X, Y)
            ' Only bit 0 of red changes: red 201 with a 0 bit becomes 200; alpha, green and blue
            ' are kept.
            Picture.SetPixel(X, Y, Color.FromArgb(Pixel.A, (Pixel.R And &HFE) Or ((Value >> (Count - 1 - i)) And 1), Pixel.G, Pixel.B))
        Next

    End Sub

    ''' <summary>
    ''' Reads Count lowest red bits from pixel Start on, in the same order WriteBits writes them,
    ''' and joins them most significant first.
    ''' </summary>
    Private Function ReadBits(ByVal Picture As Bitmap, ByVal Start As Integer, ByVal Count As Integer) As Integer

        ReadBits = 0
        For i As Integer = 0 To Count - 1
            ' Each step shifts the result left and adds one bit, so the bits 1, 0, 1 give 5; with
            ' 32 bits a top bit of 1 makes the result negative.
            ReadBits = (ReadBits << 1) Or (Picture.GetPixel((Start + i) Mod Picture.Width, (Start + i) \ Picture.Width).R And 1)
        Next

    End Function

    Private Sub btnEncrypt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEncrypt.Click, mnuEMessage.Click

        Dim Message As String = txtMessage.Text, KeyWord As String = txtKeyWord.Text

        If pctImage.Image Is Nothing Then
            MsgBox("Please load an image first.", MsgBoxStyle.Exclamation)
        ElseIf KeyWord = "" Then
            MsgBox("Please type a Key Word.", MsgBoxStyle.Exclamation)
        ElseIf Message = "" Then
            MsgBox("Please type a message.", MsgBoxStyle.Exclamation)
        ElseIf Len(Message) > Capacity() Then
            MsgBox("The message is too long: this image holds " & Capacity() & " letters.", MsgBoxStyle.Exclamation)
        Else
            pgsBar.Minimum = 0
            ' The bar moves one step per letter, reaching Maximum when the last letter is written.
            pgsBar.Maximum = Len(Message)
            pgsBar.Value = 0
            lblStep.Text = "Writing the letter count..."
            lblStep.Refresh()
            ' Every encryption starts again at pixel 0, replacing the count of any earlier
            ' message.
            WriteBits(pctImage.Image, 0, Len(Message), 32)
            lblStep.Text = "Writing the message..."
            lblStep.Refresh()
            For i As Integer = 0 To Len(Message) - 1
                ' Letter i is written from pixel 32 + i * 16 and combined with Key Word letter i
                ' Mod its length; with Key Word "ab", letter 5 uses "b", and "A" (65) with "B"
                ' (66) is stored as 3.
                WriteBits(pctImage.Image, 32 + i * 16, AscW(Message.Chars(i)) Xor AscW(KeyWord.Chars(i Mod Len(KeyWord))), 16)
                pgsBar.Value = i + 1
            Next
            lblStep.Text = "Message encrypted."
            ' The remaining figure counts only this message, since the next encryption writes from
            ' pixel 0 again.
            lblRem.Text = CStr(Capacity() - Len(Message))
            ' The changed pixels are repainted straight away.
            pctImage.Refresh()
        End If

    End Sub

    Private Sub btnDecrypt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecrypt.Click, mnuDMessage.Click

        Dim Count As Integer, Message As String = "", KeyWord As String = txtKeyWord.Text

        If pctImage.Image Is Nothing Then
            MsgBox("Please load an image first.", MsgBoxStyle.Exclamation)
        ElseIf KeyWord = "" Then
            MsgBox("Please type a Key Word.", MsgBoxStyle.Exclamation)
        Else
            ' A picture of fewer than 32 pixels has no room for the count.
            If Capacity() > 0 Then Count = ReadBits(pctImage.Image, 0, 32)
            ' This range check rejects a negative count as well as one too large for the picture;
            ' any picture whose first 32 red bits give a number from 1 to the capacity is read as
            ' holding a message.
            If Count < 1 Or Count > Capacity() Then
                MsgBox("No message was found in this image.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            For i As Integer = 0 To Count - 1
                ' XOR with the same Key Word letter undoes the scrambling, e.g. 3 with "B" (66)
                ' gives 65, "A"; a different Key Word gives different letters without any error.
                Message &= ChrW(ReadBits(pctImage.Image, 32 + i * 16, 16) Xor AscW(KeyWord.Chars(i Mod Len(KeyWord))))
            Next
            txtMessage.Text = Message
            lblStep.Text = "Message decrypted."
        End If

    End Sub

    ''' <summary>
    ''' One handler covers every control reserved for the full version, whether it is reached from
    ''' the menu or from the buttons and check boxes.
    ''' </summary>
    Private Sub FullVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuGChan.Click, btnGreen.Click, mnuBChan.Click, btnBlue.Click, mnuAuto.Click, btnAuto.Click, chbSecure.Click, chbSecureWord.Click

        ' The demo keeps the red channel and no secure mode; these open in the full version only.
        _frmDemo.ShowDialog()
        ' Mono checks a radio button when it is clicked even with AutoCheck off: Red stays the channel.
        btnGreen.Checked = False
        btnBlue.Checked = False
        btnRed.Checked = True

    End Sub

    Private Sub mnuPHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPHelp.Click

        ' The steps match the order the handlers need: load, then encrypt, then save.
        MsgBox("To hide a message:" & vbCrLf & _
            "1. Load a picture (Load Image)." & vbCrLf & _
            "2. Type a Key Word and your message." & vbCrLf & _
            "3. Click Encrypt." & vbCrLf & _
            "4. Save the picture with Save As." & vbCrLf & vbCrLf & _
            "To read a message: load the picture, type the same Key Word and click Decrypt.", MsgBoxStyle.Information, "Picssage Help")

    End Sub

    Private Sub mnuAUs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAUs.Click

        ' Shown modally, so the main window waits until it is closed.
        _frmAbout.ShowDialog()

    End Sub

End Class
