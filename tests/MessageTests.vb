''' <summary>
''' Checks the hiding scheme end to end on a 20x10 picture. Encryption writes a 32-bit length, then
''' each character XORed with the repeating key word, 16 bits per character, into the lowest red bit
''' of successive pixels. Decryption must recover the text in the same window, from a saved file,
''' and only with the right key. Refusals for a missing image, key word or message, or an over-long
''' message, must leave both text and pixels untouched.
''' </summary>
Public Class MessageTests

    ''' <summary>
    ''' Non-ASCII letters prove that the round trip keeps full 16-bit characters, not just bytes.
    ''' </summary>
    Private Const Message As String = "Grüße, Ωmega ✓"

    ' Starts the program and loads a fresh 20x10 picture: room for 10 letters.
    Private Function Loaded(ByRef FileName As String) As frmMain
        ' 200 pixels less the 32 length bits leave 168, which hold 168 \ 16 = 10 characters.
        FileName = MakePicture("face.png", ImageFormat.Png, 20, 10)
        Dim Main As frmMain = Start()
        Dim Picture As String = FileName
        ChooseFile(Sub() Main.btnLoadImage.PerformClick(), Picture)
        Return Main
    End Function

    <Fact>
    Sub EncryptWritesTheFormatAndDecryptReadsItBack()
        Dim FileName As String = "", Hidden As String = Message.Substring(0, 9)
        Using Main As frmMain = Loaded(FileName)
            Dim Before() As Color = Pixels(Main.pctImage.Image)
            Main.txtKeyWord.Text = "KEY"
            Main.txtMessage.Text = Hidden
            Main.btnEncrypt.PerformClick()
            Dim Picture As Bitmap = Main.pctImage.Image
            ' Pixels 0 to 31 carry the length, most significant bit first, so 9 characters read
            ' back as 9.
            Assert.Equal(9, RedBits(Picture, 0, 32))
            For i As Integer = 0 To 8
                ' Character i starts at pixel 32 + 16i and uses key letter i Mod 3. For example,
                ' the fourth character (i = 3) reuses K and starts at pixel 80.
                Assert.Equal(AscW(Hidden.Chars(i)) Xor AscW("KEY".Chars(i Mod 3)), RedBits(Picture, 32 + i * 16, 16))
            Next
            Dim After() As Color = Pixels(Picture)
            For i As Integer = 0 To After.Length - 1
                ' Integer-halving red drops only its lowest bit, so the upper seven red bits and
                ' all of green and blue must be unchanged.
                Assert.Equal(Before(i).R \ 2, After(i).R \ 2)
                Assert.Equal(Before(i).G, After(i).G)
                Assert.Equal(Before(i).B, After(i).B)
                ' From pixel 176 on nothing is written, so those pixels stay exactly as loaded.
                If i >= 32 + 9 * 16 Then Assert.Equal(Before(i), After(i))
            Next
            ' The progress bar counts characters, and lblRem shows the room left: 10 minus the 9
            ' used is 1.
            Assert.Equal(9, Main.pgsBar.Maximum)
            Assert.Equal(9, Main.pgsBar.Value)
            Assert.Equal("1", Main.lblRem.Text)
            Main.txtMessage.Text = ""
            ' The menu entry decrypts with the message box cleared, so the text can only come from
            ' the picture.
            Main.mnuDMessage.PerformClick()
            Assert.Equal(Hidden, Main.txtMessage.Text)
        End Using
    End Sub

    <Fact>
    Sub ASavedPictureGivesTheMessageBackOnlyWithItsKeyWord()
        Dim FileName As String = "", Saved As String = ""
        Using Main As frmMain = Loaded(FileName)
            ' The copy is saved as PNG, a lossless format, so the low red bits survive the trip
            ' through disk.
            Saved = System.IO.Path.ChangeExtension(FileName, ".secret.png")
            Main.txtKeyWord.Text = "KEY"
            Main.txtMessage.Text = Message.Substring(0, 10)
            Main.mnuEMessage.PerformClick()
            ChooseFile(Sub() Main.btnSaveAs.PerformClick(), Saved)
        End Using
        ' A second, fresh window shows that decryption reads only the file, not state left over in
        ' the first window.
        Using Main As frmMain = Start()
            ChooseFile(Sub() Main.btnLoadImage.PerformClick(), Saved)
            Main.txtKeyWord.Text = "KEY"
            Main.btnDecrypt.PerformClick()
            Assert.Equal(Message.Substring(0, 10), Main.txtMessage.Text)
            Main.txtKeyWord.Text = "LOCK"
            Main.btnDecrypt.PerformClick()
            ' A wrong key still reads the stored length of 10, but XORs with other letters, so the
            ' text differs.
            Assert.NotEqual(Message.Substring(0, 10), Main.txtMessage.Text)
            Assert.Equal(10, Main.txtMessage.Text.Length)
        End Using
    End Sub

    <Fact>
    Sub EachRefusalTellsWhyAndChangesNothing()
        Using Main As frmMain = Start()
            ' With no picture loaded, both commands refuse before checking anything else.
            Assert.Contains("load an image", MessageOf(Sub() Main.btnEncrypt.PerformClick()))
            Assert.Contains("load an image", MessageOf(Sub() Main.btnDecrypt.PerformClick()))
        End Using
        Dim FileName As String = ""
        Using Main As frmMain = Loaded(FileName)
            Dim Before() As Color = Pixels(Main.pctImage.Image)
            Main.txtMessage.Text = "Hello"
            Assert.Contains("Key Word", MessageOf(Sub() Main.btnEncrypt.PerformClick()))
            Assert.Contains("Key Word", MessageOf(Sub() Main.btnDecrypt.PerformClick()))
            Main.txtKeyWord.Text = "KEY"
            Main.txtMessage.Text = ""
            Assert.Contains("type a message", MessageOf(Sub() Main.btnEncrypt.PerformClick()))
            Main.txtMessage.Text = "Eleven char"
            ' Eleven characters exceed the 10 that fit, so encryption refuses.
            Assert.Contains("too long", MessageOf(Sub() Main.btnEncrypt.PerformClick()))
            ' Nothing has been hidden in this picture, so decryption reports no message and leaves
            ' the typed text as it was.
            Assert.Contains("No message", MessageOf(Sub() Main.btnDecrypt.PerformClick()))
            Assert.Equal("Eleven char", Main.txtMessage.Text)
            Assert.Equal(Before, Pixels(Main.pctImage.Image))
            ' A 5x5 picture has only 25 pixels, fewer than the 32 a length needs, so it cannot
            ' hold any message.
            ChooseFile(Sub() Main.btnLoadImage.PerformClick(), MakePicture("dot.png", ImageFormat.Png, 5, 5))
            Assert.Contains("No message", MessageOf(Sub() Main.btnDecrypt.PerformClick()))
        End Using
    End Sub

End Class
