''' <summary>
''' The main menu. The hidden Label2 and Label3 hold My.Settings.test and My.Settings.Pass, which
''' NewPass writes. Each exercise choice carries its selection code in Tag.
''' </summary>
Public Class Start

    Private Sub Start_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label2.Text = My.Settings.test
        Label3.Text = My.Settings.Pass
    End Sub

    Private Sub Choice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click, Label5.Click, Label6.Click, Label7.Click, Label8.Click, Label9.Click, Label10.Click, Label11.Click, Label12.Click, Label13.Click, Label14.Click, Label15.Click, Label16.Click, Label17.Click
        SetTime.Label1.Text = CStr(sender.Tag)
        SetTime.Show()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        NewPass.Show()
    End Sub

    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.Click
        News.Show()
    End Sub
End Class
