''' <summary>
''' Routes the user from this form to one of fourteen other forms, picked by the selector held in
''' Label1.Text ("1" to "12", "r" or "p"). Label3 passes that selector on to settime2, which does
''' its own routing. Label2 opens the matching form directly with its Label9 and Label11 hidden.
''' Every target is the project's default form instance, reached by its class name.
''' </summary>
Public Class SetTime

    ''' <summary>
    ''' Copies the selector into settime2.Label1 before this form closes, so that settime2 can later
    ''' open the same target form.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        settime2.Show()
        settime2.Label1.Text = Label1.Text
        Me.Close()
       
    End Sub

    ''' <summary>
    ''' Opens the chosen form and hides its Label9 and Label11. For example, "7" shows Seven, hides
    ''' those two labels and closes this form. A value outside "1"–"12", "r" and "p" matches no
    ''' branch, so nothing opens and this form stays open.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

        ' These are separate If blocks, not ElseIf. At most one can match because Label1.Text
        ' holds a single value.
        If Label1.Text = "4" Then
            Four.Show()
            Four.Label9.Visible = False
            Four.Label11.Visible = False
            Me.Close()
        End If
        If Label1.Text = "1" Then
            One.Show()
            One.Label9.Visible = False
            One.Label11.Visible = False
            Me.Close()
        End If
        If Label1.Text = "2" Then
            Two.Show()
            Two.Label9.Visible = False
            Two.Label11.Visible = False
            Me.Close()
        End If
        If Label1.Text = "3" Then
            Three.Show()
            Three.Label9.Visible = False
            Three.Label11.Visible = False
            Me.Close()
        End If
        If Label1.Text = "5" Then
            Five.Show()
            Five.Label9.Visible = False
            Five.Label11.Visible = False
            Me.Close()
        End If
        If Label1.Text = "6" Then
            Six.Show()
            Six.Label9.Visible = False
            Six.Label11.Visible = False
            Me.Close()
        End If
        If Label1.Text = "7" Then
            Seven.Show()
            Seven.Label9.Visible = False
            Seven.Label11.Visible = False
            Me.Close()
        End If
        If Label1.Text = "8" Then
            Eight.Show()
            Eight.Label9.Visible = False
            Eight.Label11.Visible = False
            Me.Close()
        End If
        If Label1.Text = "9" Then
            Nine.Show()
            Nine.Label9.Visible = False
            Nine.Label11.Visible = False
            Me.Close()
        End If
        If Label1.Text = "10" Then
            Ten.Show()
            Ten.Label9.Visible = False
            Ten.Label11.Visible = False
            Me.Close()
        End If
        If Label1.Text = "11" Then
            Eleven.Show()
            Eleven.Label9.Visible = False
            Eleven.Label11.Visible = False
            Me.Close()
        End If
        If Label1.Text = "12" Then
            Twelve.Show()
            Twelve.Label9.Visible = False
            Twelve.Label11.Visible = False
            Me.Close()
        End If
        ' The letter selectors "r" and "p" follow the same pattern as the numeric ones.
        If Label1.Text = "r" Then
            RandomNum.Show()
            RandomNum.Label9.Visible = False
            RandomNum.Label11.Visible = False
            Me.Close()

        End If
        If Label1.Text = "p" Then
            ProDay.Show()
            ProDay.Label9.Visible = False
            ProDay.Label11.Visible = False
            Me.Close()
        End If


    End Sub

    ''' <summary>
    ''' This handler does no setup, so Label1 must already hold a selector when either click handler
    ''' runs.
    ''' </summary>
    Private Sub SetTime_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
