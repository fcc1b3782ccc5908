' The fourteen exercise forms that SetTime and settime2 open, each a default instance over the
' shared Exercise form.

Public Class One
    Inherits Exercise
    Public Sub New()
        Table = 1
    End Sub
End Class

Public Class Two
    Inherits Exercise
    Public Sub New()
        Table = 2
    End Sub
End Class

Public Class Three
    Inherits Exercise
    Public Sub New()
        Table = 3
    End Sub
End Class

Public Class Four
    Inherits Exercise
    Public Sub New()
        Table = 4
    End Sub
End Class

Public Class Five
    Inherits Exercise
    Public Sub New()
        Table = 5
    End Sub
End Class

Public Class Six
    Inherits Exercise
    Public Sub New()
        Table = 6
    End Sub
End Class

Public Class Seven
    Inherits Exercise
    Public Sub New()
        Table = 7
    End Sub
End Class

Public Class Eight
    Inherits Exercise
    Public Sub New()
        Table = 8
    End Sub
End Class

Public Class Nine
    Inherits Exercise
    Public Sub New()
        Table = 9
    End Sub
End Class

Public Class Ten
    Inherits Exercise
    Public Sub New()
        Table = 10
    End Sub
End Class

Public Class Eleven
    Inherits Exercise
    Public Sub New()
        Table = 11
    End Sub
End Class

Public Class Twelve
    Inherits Exercise
    Public Sub New()
        Table = 12
    End Sub
End Class

''' <summary>Two random factors from 1 to 12 for each question.</summary>
Public Class RandomNum
    Inherits Exercise
End Class

''' <summary>
''' The practice of the day: its factors come from a generator seeded with today's date, so the
''' questions stay the same all day and change the next day.
''' </summary>
Public Class ProDay
    Inherits Exercise
    Public Sub New()
        Factors = New Random(CInt(Date.Today.ToOADate()))
    End Sub
End Class
