''' <summary>
''' Plays exercise forms as a user would, through SetTime for untimed play and settime2 for timed
''' play. The tests check the questions asked, the score that Done shows, and how timed play ends
''' when its seconds run out. Each test reaches the program's default form instances, and Ui.Dispose
''' closes whatever is left open.
''' </summary>
Public Class ExerciseTests
    Inherits Ui

    ''' <summary>
    ''' Writes the selection code into SetTime.Label1 and clicks SetTime.Label2, which the tests
    ''' expect to open the matching exercise without a timer. Single fails unless exactly one
    ''' exercise form is open.
    ''' </summary>
    Private Shared Function OpenUntimed(ByVal code As String) As Mult_I_Ply.Exercise
        Forms.SetTime.Label1.Text = code
        Click(Forms.SetTime.Label2)
        Return Application.OpenForms.OfType(Of Mult_I_Ply.Exercise)().Single()
    End Function

    <Fact>
    Public Sub TableFourAsksItsTwelveProductsAndTwelveRightAnswersScoreTwelve()
        Dim four = OpenUntimed("4")
        ' Play parses both factors out of each question text, so answering a*b makes every answer
        ' right.
        Dim asked = Play(four, Function(a, b) CStr(a * b))
        Assert.Equal(Enumerable.Range(1, 12).Select(Function(i) "4 x " & i & " ="), asked)
        Assert.True(four.IsDisposed)
        Assert.True(Forms.Done.Visible)
        Assert.Equal("12 out of 12", Forms.Done.Label2.Text)
        Assert.Equal("", Forms.Done.Label4.Text)
    End Sub

    <Fact>
    Public Sub WrongAndEmptyAnswersCountAsWrong()
        Dim count = 0
        ' The first answer is wrong because 4 x 1 is not 5, the second is empty, and the other ten
        ' are right, which leaves 10 out of 12.
        Play(OpenUntimed("4"), Function(a, b)
                                   count += 1
                                   Return If(count = 1, "5", If(count = 2, "", CStr(a * b)))
                               End Function)
        Assert.Equal("10 out of 12", Forms.Done.Label2.Text)
    End Sub

    <Fact>
    Public Sub RandomNumAsksFactorsFromOneToTwelveAndCountsRightAnswers()
        Dim factors As New List(Of Integer)
        Play(OpenUntimed("r"), Function(a, b)
                                   factors.AddRange({a, b})
                                   Return CStr(a * b)
                               End Function)
        Assert.All(factors, Sub(f) Assert.InRange(f, 1, 12))
        Assert.Equal("12 out of 12", Forms.Done.Label2.Text)
    End Sub

    <Fact>
    Public Sub ProDayAsksTheSameQuestionsTwiceOnOneDay()
        ' Empty answers are enough here, because only the asked questions are compared. Both runs
        ' use generators seeded with the same date.
        Dim first = Play(OpenUntimed("p"), Function(a, b) "")
        Dim second = Play(OpenUntimed("p"), Function(a, b) "")
        Assert.Equal(first, second)
    End Sub

    <Fact>
    Public Sub TimedPlayEndsInDoneWhenTheSecondsRunOut()
        Forms.settime2.Label1.Text = "1"
        Forms.settime2.TextBox1.Text = "2"
        Click(Forms.settime2.Label2)
        ' Keeps this instance so the checks below look at the form that ran, not at what the
        ' default-instance property gives after the form closes.
        Dim one = Forms.One
        Dim limit = Date.Now.AddSeconds(10)
        ' DoEvents lets Timer1 tick on this thread. The ten-second limit ends the wait if the form
        ' never closes.
        While Not one.IsDisposed AndAlso Date.Now < limit
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        ' Starting from "2", two ticks reach "0", and Finish closes the form.
        Assert.Equal("0", one.Label9.Text)
        Assert.True(one.IsDisposed)
        Assert.True(Forms.Done.Visible)
        Assert.Equal("2", Forms.Done.Label4.Text)
    End Sub
End Class
