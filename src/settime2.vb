''' <summary>
''' Takes the text typed in TextBox1 and delivers it to Done.Label4 and to the Label9 of the form
''' chosen by Label1.Text. SetTime fills Label1 with the selector before showing this form. The
''' selectors ("1"–"12", "r", "p") map to the same target forms that SetTime uses.
''' </summary>
Public Class settime2

  
    ''' <summary>
    ''' Typing has no effect until Label2 is clicked.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Shows the matching form and puts the typed text in its Label9. For example, Label1 "10" with
    ''' "abc" typed shows Ten with Label9 reading "abc". An empty text box copies an empty string.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        ' This runs before any selector check, so Done.Label4 gets the text even when no branch
        ' matches and this form stays open.
        Done.Label4.Text = TextBox1.Text
        ' Only Label9's text is set here. Unlike SetTime's Label2 handler, the visibility of
        ' Label9 and Label11 is left unchanged.
        If Label1.Text = "4" Then
            Four.Show()
            Four.Label9.Text = TextBox1.Text
            Me.Close()

        End If
        If Label1.Text = "1" Then
            One.Show()
            One.Label9.Text = TextBox1.Text
            Me.Close()
        End If
        If Label1.Text = "2" Then
            Two.Show()
            Two.Label9.Text = TextBox1.Text
            Me.Close()
        End If
        If Label1.Text = "3" Then
            Three.Show()
            Three.Label9.Text = TextBox1.Text
            Me.Close()
        End If
        If Label1.Text = "5" Then
            Five.Show()
            Five.Label9.Text = TextBox1.Text
            Me.Close()
        End If
        If Label1.Text = "6" Then
            Six.Show()
            Six.Label9.Text = TextBox1.Text
            Me.Close()
        End If
        If Label1.Text = "7" Then
            Seven.Show()
            Seven.Label9.Text = TextBox1.Text
            Me.Close()
        End If
        If Label1.Text = "8" Then
            Eight.Show()
            Eight.Label9.Text = TextBox1.Text
            Me.Close()
        End If
        If Label1.Text = "9" Then
            Nine.Show()
            Nine.Label9.Text = TextBox1.Text
            Me.Close()
        End If
        If Label1.Text = "10" Then
            Ten.Show()
            Ten.Label9.Text = TextBox1.Text
            Me.Close()
        End If
        If Label1.Text = "11" Then
            Eleven.Show()
            Eleven.Label9.Text = TextBox1.Text
            Me.Close()
        End If
        If Label1.Text = "12" Then
            Twelve.Show()
            Twelve.Label9.Text = TextBox1.Text
            Me.Close()
        End If
        If Label1.Text = "r" Then
            RandomNum.Show()
            RandomNum.Label9.Text = TextBox1.Text
            Me.Close()
        End If
        If Label1.Text = "p" Then
            ProDay.Show()
            ProDay.Label9.Text = TextBox1.Text
            Me.Close()
        End If

       

    End Sub

    ''' <summary>
    ''' No initialisation is done here, so Label1 depends entirely on the value SetTime copies in.
    ''' </summary>
    Private Sub settime2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
