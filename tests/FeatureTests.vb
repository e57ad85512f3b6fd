''' <summary>
''' Drives features from the main window's menus and buttons. Each locked colour-channel, auto and
''' secure control must open the demo notice naming the full version, and must leave red selected
''' and both secure boxes unchecked. About must show the name, version and site, then hide after OK.
''' Help must list the workflow steps. Every test opens the window through Start, which first passes
''' the trial nag.
''' </summary>
Public Class FeatureTests

    <Fact>
    Sub LockedFeaturesTellOfTheFullVersionAndKeepRed()
        Using Main As frmMain = Start()
            ' Green, blue and auto each have a menu item and a toolbar button. The two secure
            ' check boxes have no PerformClick, so their OnClick is raised by reflection, as a
            ' mouse click would.
            Dim Clicks() As Action = {Sub() Main.mnuGChan.PerformClick(), Sub() Main.btnGreen.PerformClick(),
                Sub() Main.mnuBChan.PerformClick(), Sub() Main.btnBlue.PerformClick(),
                Sub() Main.mnuAuto.PerformClick(), Sub() Main.btnAuto.PerformClick(),
                Sub() Raise(Main.chbSecure, "OnClick", EventArgs.Empty), Sub() Raise(Main.chbSecureWord, "OnClick", EventArgs.Empty)}
            For Each Feature As Action In Clicks
                Dim Text As String = ""
                ' WithDialog returning True proves a modal dialog opened. Assert.Same proves it is
                ' the main window's own demo form and not a message box. The text is captured
                ' before OK closes the form.
                Assert.True(WithDialog(Feature, Sub(Dialog)
                                                    Assert.Same(Main._frmDemo, Dialog)
                                                    Text = Main._frmDemo.lblText.Text
                                                    Main._frmDemo.btnOK.PerformClick()
                                                End Sub))
                Assert.Contains("full version", Text)
            Next
            ' After all eight refusals, the channel selection must still be red in both the menu
            ' and the toolbar.
            Assert.True(Main.btnRed.Checked And Main.mnuRChan.Checked)
            Assert.False(Main.btnGreen.Checked Or Main.btnBlue.Checked Or Main.mnuGChan.Checked Or Main.mnuBChan.Checked)
            Assert.False(Main.chbSecure.Checked Or Main.chbSecureWord.Checked)
            ' Enabled confirms that closing each modal notice handed control back to the main
            ' window.
            Assert.True(Main.Enabled)
        End Using
    End Sub

    <Fact>
    Sub AboutShowsTheNameVersionAndSite()
        Using Main As frmMain = Start()
            Dim Text As String = ""
            Assert.True(WithDialog(Sub() Main.mnuAUs.PerformClick(), Sub(Dialog)
                                                                          Text = Main._frmAbout.lblName.Text & " " & Main._frmAbout.lblVersion.Text & " " & Main._frmAbout.LinkLabel1.Text
                                                                          Main._frmAbout.btnOK.PerformClick()
                                                                      End Sub))
            Assert.Contains("Picssage", Text)
            ' The expected version is read from the assembly file itself, so the check follows
            ' whatever product version the build stamps.
            Assert.Contains("Version " & FileVersionInfo.GetVersionInfo(GetType(frmMain).Assembly.Location).ProductVersion, Text)
            Assert.Contains("www.vendor-site.example", Text)
            ' OK must hide the About form, not leave it visible behind the main window.
            Assert.False(Main._frmAbout.Visible)
        End Using
    End Sub

    <Fact>
    Sub HelpShowsTheSteps()
        Using Main As frmMain = Start()
            Dim Text As String = MessageOf(Sub() Main.mnuPHelp.PerformClick())
            For Each StepText As String In {"Load", "Key Word", "Encrypt", "Save As", "Decrypt"}
                Assert.Contains(StepText, Text)
            Next
        End Using
    End Sub

End Class
