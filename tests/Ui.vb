''' <summary>
''' Drives the program's forms as a user would: a click runs the control's own Click handlers, and
''' every test closes what it left open.
''' </summary>
Public MustInherit Class Ui
    Implements IDisposable

    ''' <summary>The program's default form instances of this thread, as its own code reaches them.</summary>
    Friend Shared ReadOnly Property Forms() As Mult_I_Ply.My.MyProject.MyForms
        Get
            Return Mult_I_Ply.My.MyProject.Forms
        End Get
    End Property

    Protected Shared Sub Click(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>Answers the twelve questions of an open exercise form; returns the questions.</summary>
    Protected Shared Function Play(ByVal exercise As Mult_I_Ply.Exercise, ByVal answer As Func(Of Integer, Integer, String)) As List(Of String)
        Dim asked As New List(Of String)
        For i As Integer = 1 To 12
            asked.Add(exercise.Label1.Text)
            Dim factors = exercise.Label1.Text.Split({" x ", " ="}, StringSplitOptions.RemoveEmptyEntries)
            exercise.TextBox1.Text = answer(CInt(factors(0)), CInt(factors(1)))
            Click(exercise.Label2)
        Next
        Return asked
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
    End Sub
End Class
