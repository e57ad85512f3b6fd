''' <summary>
''' Checks the trial period kept in the application's settings under the executable's name, where
''' FRD is the first run date and LRD the last. DateGood(30, DaysUsed) must count days inclusively
''' and record a first run. It must refuse an expired trial, or run dates later than today. At
''' startup the nag must show the current day and let the user continue.
''' </summary>
Public Class TrialTests

    <Fact>
    Sub StartShowsTheDayOfTheTrialAndMaybeLaterOpensTheMainWindow()
        FreshTrial()
        Using Main As New frmMain()
            Dim Text As String = "", LaterShown As Boolean, ExitShown As Boolean
            ' The nag is modal and opens during Show, so WithDialog answers it with Maybe Later
            ' from inside its own modal loop.
            Assert.True(WithDialog(Sub() Main.Show(), Sub(Nag)
                                                          Dim Expired As frmExpired = Nag
                                                          Text = Expired.lblText.Text
                                                          LaterShown = Expired.btnLater.Visible
                                                          ExitShown = Expired.btnExit.Visible
                                                          Expired.btnLater.PerformClick()
                                                      End Sub))
            ' A fresh trial is day 1 of 30, and Exit stays hidden while days remain.
            Assert.Equal("Day 1 of 30", Text)
            Assert.True(LaterShown)
            Assert.False(ExitShown)
            Assert.True(Main.Visible)
            Assert.True(Main.Enabled)
            Assert.False(Main._frmExpired.Visible)
        End Using
    End Sub

    <Fact>
    Sub FirstRunRecordsTodayAsDayOne()
        FreshTrial()
        Dim DaysUsed As Integer
        Assert.True(DateGood(30, DaysUsed))
        Assert.Equal(1, DaysUsed)
        ' The first run stores today as FRD, which is what later runs count from.
        Assert.Equal(Today, CDate(GetSetting(TrialKey, "Param", "FRD")))
    End Sub

    ' First and last run dates are given in days from today.
    <Theory>
    <InlineData(-3, -1, True, 4)>
    <InlineData(-3, 0, True, 4)>
    <InlineData(-31, -1, False, 0)>
    <InlineData(-2, 1, False, 0)>
    <InlineData(1, 1, False, 0)>
    Sub TrialCountsDaysAndRefusesExpiryAndATurnedBackClock(ByVal First As Integer, ByVal Last As Integer, ByVal Good As Boolean, ByVal Days As Integer)
        ' First run 3 days ago gives 4 days used (day 1 plus 3). 31 days ago is past the 30-day
        ' limit. A last or first run date after today means the clock was set back, so those cases
        ' fail with 0.
        SaveSetting(TrialKey, "Param", "FRD", CStr(Today.AddDays(First)))
        SaveSetting(TrialKey, "Param", "LRD", CStr(Today.AddDays(Last)))
        Dim DaysUsed As Integer
        Assert.Equal(Good, DateGood(30, DaysUsed))
        Assert.Equal(Days, DaysUsed)
    End Sub

End Class
