''' <summary>
''' The results form. The exercise form writes the score, right answers out of twelve, into Label2;
''' Label4 holds the seconds that settime2 gave for timed play and stays empty after untimed play.
''' </summary>
Public Class Done

End Class
