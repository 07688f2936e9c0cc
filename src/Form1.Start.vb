''' <summary>
''' The start: what the program sets going when its window loads.
''' </summary>
Partial Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FINDCOMM()
    End Sub
End Class
