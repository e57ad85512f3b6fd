' Drives the program's windows as a user does: modal dialogs are answered from a timer that ticks
' inside their own modal loop.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Ui

    Friend ReadOnly TrialKey As String = System.IO.Path.GetFileName(Application.ExecutablePath)

    ' A first run: no run date is recorded yet.
    Sub FreshTrial()
        SaveSetting(TrialKey, "Param", "LRD", "01/01/2000")
        SaveSetting(TrialKey, "Param", "FRD", "01/01/2000")
    End Sub

    ' Starts the main window on a fresh trial and passes the nag with Maybe Later.
    Function Start() As frmMain
        FreshTrial()
        Dim Main As New frmMain()
        Assert.True(WithDialog(Sub() Main.Show(), Sub(Nag) CType(Nag, frmExpired).btnLater.PerformClick()))
        Return Main
    End Function

    ' Runs Click; Act gets the modal dialog that it opens, once it has been shown for a while (Mono's
    ' file dialogs fill their lists after they appear). Returns whether one opened.
    Function WithDialog(ByVal Click As Action, ByVal Act As Action(Of Form)) As Boolean
        Dim Seen As Form = Nothing
        Dim Tick As New Timer()
        Tick.Interval = 300
        AddHandler Tick.Tick, Sub()
                                  Dim Dialog As Form = Nothing
                                  For Each Open As Form In Application.OpenForms
                                      If Open.Modal AndAlso Open.Visible Then Dialog = Open
                                  Next
                                  If Dialog Is Nothing Or Dialog IsNot Seen Then
                                      Seen = Dialog
                                      Exit Sub
                                  End If
                                  Tick.Stop()
                                  Act(Dialog)
                              End Sub
        Tick.Start()
        Click()
        Tick.Dispose()
        Return Seen IsNot Nothing
    End Function

    ' The text of the message box that Click opens ("" when none opens); the box is closed.
    Function MessageOf(ByVal Click As Action) As String
        Dim Text As String = ""
        WithDialog(Click, Sub(Box)
                              Text = Box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Box)
                              Box.Close()
                          End Sub)
        Return Text
    End Function

    ' Types FileName into the open or save dialog that Click opens and confirms it.
    Sub ChooseFile(ByVal Click As Action, ByVal FileName As String)
        Assert.True(WithDialog(Click, Sub(Dialog) Answer(Dialog, FileName)))
    End Sub

    Private Sub Answer(ByVal Parent As Control, ByVal FileName As String)
        For Each Child As Control In Parent.Controls
            If Child.GetType() Is GetType(ComboBox) AndAlso CType(Child, ComboBox).DropDownStyle = ComboBoxStyle.DropDown Then Child.Text = FileName
        Next
        For Each Child As Control In Parent.Controls
            If Child.Text = "Save" Or Child.Text = "Open" Then CType(Child, Button).PerformClick()
        Next
    End Sub

    ' Raises an event of a control that has no PerformClick, as the mouse does, through its On method.
    Sub Raise(ByVal Target As Control, ByVal OnMethod As String, ByVal Args As EventArgs)
        Target.GetType().GetMethod(OnMethod, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, New Object() {Args})
    End Sub

    ' A folder of this run's own, so that the file dialogs list few files.
    Private ReadOnly Folder As String = System.IO.Directory.CreateDirectory(System.IO.Path.Combine(System.IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName

    ' A picture of Width x Height with varied colours, saved in Format.
    Function MakePicture(ByVal Name As String, ByVal Format As ImageFormat, ByVal Width As Integer, ByVal Height As Integer) As String
        Dim FileName As String = System.IO.Path.Combine(Folder, Guid.NewGuid().ToString("N") & "-" & Name)
        Using Picture As New Bitmap(Width, Height, PixelFormat.Format24bppRgb)
            For i As Integer = 0 To Width * Height - 1
                Picture.SetPixel(i Mod Width, i \ Width, Color.FromArgb((i * 37) Mod 256, (i * 11) Mod 256, (i * 5) Mod 256))
            Next
            Picture.Save(FileName, Format)
        End Using
        Return FileName
    End Function

    ' Count bits from the lowest red bits, from pixel Start on, most significant first.
    Function RedBits(ByVal Picture As Bitmap, ByVal Start As Integer, ByVal Count As Integer) As Integer
        Dim Value As Integer = 0
        For i As Integer = Start To Start + Count - 1
            Value = (Value << 1) Or (Picture.GetPixel(i Mod Picture.Width, i \ Picture.Width).R And 1)
        Next
        Return Value
    End Function

    Function Pixels(ByVal Picture As Image) As Color()
        Dim Copy As New Bitmap(Picture)
        Dim Result(Copy.Width * Copy.Height - 1) As Color
        For i As Integer = 0 To Result.Length - 1
            Result(i) = Copy.GetPixel(i Mod Copy.Width, i \ Copy.Width)
        Next
        Copy.Dispose()
        Return Result
    End Function

End Module
