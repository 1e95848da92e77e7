''' <summary>
''' Declares a public class with one private method that takes sender and event arguments and has an
''' empty body.
''' </summary>
Public Class Form2

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs)

    End Sub
End Class
