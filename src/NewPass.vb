''' <summary>
''' Sets a new password when Label4 is clicked: if both boxes hold the same text, it goes to Start's
''' Label3 and the saved Pass setting, Start's Label2 becomes "Yes" (also saved as test), and the
''' form closes; a mismatch only shows a message.
''' </summary>
Public Class NewPass

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        If TextBox1.Text = TextBox2.Text Then
            Start.Label3.Text = TextBox1.Text
            My.Settings.Pass = TextBox1.Text
            My.Settings.Save()
            Start.Label2.Text = "Yes"
            My.Settings.test = Start.Label2.Text
            My.Settings.Save()
            Me.Close()
        Else
            MsgBox("Passwords Do Not Match")
        End If

    End Sub

    Private Sub NewPass_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
