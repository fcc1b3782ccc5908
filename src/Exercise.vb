''' <summary>
''' The exercise form that One ... Twelve, RandomNum and ProDay share: twelve questions, each
''' answered in TextBox1 and checked by Label2 or Enter. In timed play Label9 holds the seconds
''' left, as settime2 wrote them, and Timer1 counts them down; untimed play hides Label9 and
''' Label11. The exercise ends in Done after the twelfth answer or when time is up.
''' </summary>
Public Class Exercise

    ''' <summary>The times table asked, 1 to 12; 0 asks two factors drawn from Factors.</summary>
    Protected Table As Integer
    Protected Factors As New Random()

    Private Question, Answer, Score As Integer

    Private Sub Exercise_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Text = Me.GetType().Name
        NextQuestion()
    End Sub

    Private Sub NextQuestion()
        Question += 1
        Dim first As Integer = Table, second As Integer = Question
        If Table = 0 Then
            first = Factors.Next(1, 13)
            second = Factors.Next(1, 13)
        End If
        Answer = first * second
        Label1.Text = first & " x " & second & " ="
        TextBox1.Text = ""
        TextBox1.Focus()
    End Sub

    ''' <summary>A right answer counts; a wrong or empty one doesn't. Then the next question.</summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        If TextBox1.Text.Trim() = CStr(Answer) Then Score += 1
        If Question = 12 Then
            Finish()
        Else
            NextQuestion()
        End If
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            Label2_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Counts the visible seconds label down by one; Val makes empty or non-numeric text 0, so
    ''' time is up at the first tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Not Label9.Visible Then Return
        Label9.Text = CStr(Val(Label9.Text) - 1)
        If Val(Label9.Text) <= 0 Then Finish()
    End Sub

    Private Sub Finish()
        Timer1.Stop()
        Done.Label2.Text = Score & " out of 12"
        Done.Show()
        Me.Close()
    End Sub
End Class
