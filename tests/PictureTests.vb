''' <summary>
''' Checks loading, saving and zooming of pictures made by MakePicture. A loaded image must appear
''' as a separate, editable 32-bit ARGB bitmap with the same pixels. The window must record the
''' file's name, pixel format and suggested save format, report the capacity and reset zoom to 1x.
''' Saving must write the format chosen by the file's extension with unchanged pixels, and indexed
''' sources must come out in 24-bit colour.
''' </summary>
Public Class PictureTests

    <Fact>
    Sub LoadShowsAChangeableCopyWithItsNameAndCapacity()
        Dim FileName As String = MakePicture("face.bmp", ImageFormat.Bmp, 40, 30)
        Using Main As frmMain = Start(), Original As New Bitmap(FileName)
            ' Zoom is set to 3x first, so the load can be seen resetting it to 1x at natural size.
            Main.mnu3X.PerformClick()
            ChooseFile(Sub() Main.btnLoadImage.PerformClick(), FileName)
            Dim Shown As Bitmap = Main.pctImage.Image
            Assert.Equal(Pixels(Original), Pixels(Shown))
            Assert.Equal(PixelFormat.Format32bppArgb, Shown.PixelFormat)
            ' SetPixel throws on indexed pixel formats, so this call succeeding shows the
            ' displayed copy can be drawn on.
            Shown.SetPixel(0, 0, Color.Red)
            Assert.Equal(System.IO.Path.GetFileName(FileName), Main.txtImageName.Text, ignoreCase:=True)
            Assert.Equal(Original.PixelFormat, Main.OriginalPixelFormat)
            Assert.Equal("bmp", Main.SuggestedFormat)
            ' 40x30 is 1200 pixels. Less the 32 length bits that leaves 1168, and 1168 \ 16 = 73
            ' characters.
            Assert.Equal("73", Main.lblRem.Text)
            Assert.True(Main.mnu1X.Checked)
            Assert.Equal(New Size(40, 30), Main.pctImage.Size)
        End Using
    End Sub

    <Fact>
    Sub SavedPictureLoadsAgainWithTheSamePixelsInTheChosenFormat()
        Dim FileName As String = MakePicture("face.png", ImageFormat.Png, 20, 10)
        ' The saved name ends in .copy.bmp, so the chosen extension, not the loaded PNG, decides
        ' the written format.
        Dim Saved As String = System.IO.Path.ChangeExtension(FileName, ".copy.bmp")
        Using Main As frmMain = Start()
            ChooseFile(Sub() Main.mnuLImage.PerformClick(), FileName)
            Assert.Equal("png", Main.SuggestedFormat)
            ChooseFile(Sub() Main.mnuSImage.PerformClick(), Saved)
            ' The save dialog's filter lists PNG first, matching the loaded file's suggested
            ' format.
            Assert.StartsWith("PNG", Main.dlgSave.Filter)
            Using Copy As Image = Image.FromFile(Saved)
                Assert.Equal(ImageFormat.Bmp.Guid, Copy.RawFormat.Guid)
                Assert.Equal(Pixels(Main.pctImage.Image), Pixels(Copy))
            End Using
            ' MakePicture draws 24-bit pixels, and the PNG loads back reporting that format.
            Assert.Equal(PixelFormat.Format24bppRgb, Main.OriginalPixelFormat)
            ' Byte 28 of a BMP file is the bits-per-pixel field of its header, so the copy keeps
            ' the source's 24 bits.
            Assert.Equal(24, System.IO.File.ReadAllBytes(Saved)(28))
        End Using
    End Sub

    <Fact>
    Sub AnIndexedPictureIsSavedIn24Bits()
        Dim FileName As String = MakePicture("face.gif", ImageFormat.Gif, 20, 10)
        Dim Saved As String = System.IO.Path.ChangeExtension(FileName, ".copy.png")
        Using Main As frmMain = Start()
            ChooseFile(Sub() Main.btnLoadImage.PerformClick(), FileName)
            ' A GIF loads as a palette image, which the Indexed flag detects.
            Assert.True((Main.OriginalPixelFormat And PixelFormat.Indexed) <> 0)
            ChooseFile(Sub() Main.btnSaveAs.PerformClick(), Saved)
            Using Copy As Image = Image.FromFile(Saved)
                Assert.Equal(ImageFormat.Png.Guid, Copy.RawFormat.Guid)
                Assert.Equal(Pixels(Main.pctImage.Image), Pixels(Copy))
            End Using
            ' The PNG header's bit depth and colour type: 8 bits of red, green and blue.
            Dim Header() As Byte = System.IO.File.ReadAllBytes(Saved)
            Assert.Equal(New Byte() {8, 2}, New Byte() {Header(24), Header(25)})
        End Using
    End Sub

    <Fact>
    Sub SaveAsWithNoPictureOnlyTells()
        Using Main As frmMain = Start()
            ' With nothing loaded, Save As answers with a message instead of saving.
            Assert.Contains("load an image", MessageOf(Sub() Main.btnSaveAs.PerformClick()))
        End Using
    End Sub

    <Fact>
    Sub ZoomShowsThePictureLargerAndMovesTheChecks()
        Using Main As frmMain = Start()
            ChooseFile(Sub() Main.btnLoadImage.PerformClick(), MakePicture("face.jpg", ImageFormat.Jpeg, 30, 20))
            Main.mnu3X.PerformClick()
            ' 3x of 30x20 gives 90x60. The picture box takes the zoomed size and stays at the
            ' origin.
            Assert.Equal(New Size(90, 60), Main.pctImage.Size)
            Assert.Equal(Point.Empty, Main.pctImage.Location)
            Assert.True(Main.mnu3X.Checked And Main.btn3X.Checked)
            Assert.False(Main.mnu1X.Checked Or Main.btn1X.Checked)
            ' The toolbar button and menu item share one zoom state, so btn2X moves both checks to
            ' 2x and clears both 3x checks.
            Main.btn2X.PerformClick()
            Assert.Equal(New Size(60, 40), Main.pctImage.Size)
            Assert.True(Main.mnu2X.Checked And Main.btn2X.Checked)
            Assert.False(Main.mnu3X.Checked Or Main.btn3X.Checked)
        End Using
    End Sub

End Class
