''' <summary>
''' Checks the menu paths: Start choices and links, password saving through NewPass, and how SetTime
''' and settime2 open exercise forms with or without the seconds labels.
''' </summary>
Public Class MenuTests
    Inherits Ui

    <Fact>
    Public Sub StartChoicePutsItsCodeIntoSetTimeAndShowsIt()
        Forms.Start.Show()
        ' Label17's Tag holds "p", which Choice_Click copies into SetTime.Label1 before showing
        ' SetTime.
        Click(Forms.Start.Label17)
        Assert.Equal("p", Forms.SetTime.Label1.Text)
        Assert.True(Forms.SetTime.Visible)
    End Sub

    <Fact>
    Public Sub NewPassSavesMatchingPasswordsAndStartReadsThemBack()
        Forms.Start.Show()
        Click(Forms.Start.Label1)
        Dim newPass = Forms.NewPass
        Assert.True(newPass.Visible)
        newPass.TextBox1.Text = "secret"
        newPass.TextBox2.Text = "secret"
        ' With both entries matching, the click saves Pass, sets test to "Yes", updates Start's
        ' hidden labels and closes NewPass.
        Click(newPass.Label4)
        Assert.True(newPass.IsDisposed)
        Assert.Equal("secret", Mult_I_Ply.My.MySettings.Default.Pass)
        Assert.Equal("Yes", Mult_I_Ply.My.MySettings.Default.test)
        Assert.Equal("Yes", Forms.Start.Label2.Text)
        Assert.Equal("secret", Forms.Start.Label3.Text)
        ' Reopening the closed Start runs Start_Load again, so the labels show the values read
        ' back from the saved settings.
        Forms.Start.Close()
        Forms.Start.Show()
        Assert.Equal("Yes", Forms.Start.Label2.Text)
        Assert.Equal("secret", Forms.Start.Label3.Text)
    End Sub

    <Fact>
    Public Sub SetTimeNotTimedOpensTheChosenFormWithoutTimerOrNothingForAnUnknownCode()
        Dim setTime = Forms.SetTime
        setTime.Show()
        ' The unknown code "x" must open no form and leave SetTime showing.
        setTime.Label1.Text = "x"
        Dim open = Application.OpenForms.Count
        Click(setTime.Label2)
        Assert.Equal(open, Application.OpenForms.Count)
        Assert.True(setTime.Visible)
        setTime.Label1.Text = "4"
        ' Code "4" opens Four with both seconds labels hidden and closes SetTime.
        Click(setTime.Label2)
        Assert.True(Forms.Four.Visible)
        Assert.False(Forms.Four.Label9.Visible)
        Assert.False(Forms.Four.Label11.Visible)
        Assert.True(setTime.IsDisposed)
    End Sub

    <Fact>
    Public Sub Settime2GoOpensTheChosenFormWithTheSeconds()
        Dim settime2 = Forms.settime2
        settime2.Show()
        settime2.Label1.Text = "1"
        settime2.TextBox1.Text = "30"
        ' The seconds go both into the exercise's countdown label and into Done.Label4, ready for
        ' the results.
        Click(settime2.Label2)
        Assert.True(Forms.One.Visible)
        Assert.Equal("30", Forms.One.Label9.Text)
        Assert.Equal("30", Forms.Done.Label4.Text)
        Assert.True(settime2.IsDisposed)
    End Sub

    <Fact>
    Public Sub NewsOpensFromStart()
        Forms.Start.Show()
        Click(Forms.Start.Label18)
        Assert.True(Forms.News.Visible)
    End Sub
End Class
