Imports Xunit

Public Class TrialTests

    <Fact>
    Public Sub AFirstLoadStoresTodayAndStaysOpen()
        NewDatabase()
        Dim form As Form1 = Nothing
        Assert.Null(Open(form))
        Assert.Equal(Now.Date.ToShortDateString, Settings("CreationDate"))
        ' Reload rereads the saved settings, so the second check proves the date was saved, not
        ' only set in memory.
        Settings.Reload()
        Assert.Equal(Now.Date.ToShortDateString, Settings("CreationDate"))
        Assert.True(form.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub SixDaysAfterTheFirstLoadTheFormStaysOpen()
        NewDatabase()
        Dim form As Form1 = Nothing
        ' Six days back still falls within the trial; the next test's seven days is the first
        ' expired case.
        Assert.Null(Open(form, Now.Date.AddDays(-6).ToShortDateString))
        Assert.True(form.Visible)
        form.Close()
    End Sub

    <Fact>
    Public Sub SevenDaysAfterTheFirstLoadTheTrialHasExpired()
        NewDatabase()
        Dim form As Form1 = Nothing
        Assert.Equal("Time trial has expired", Open(form, Now.Date.AddDays(-7).ToShortDateString))
        ' On expiry the form closes itself after the box, so it ends hidden and disposed and the
        ' test needs no Close.
        Assert.False(form.Visible)
        Assert.True(form.IsDisposed)
    End Sub

End Class
