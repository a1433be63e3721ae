''' <summary>
''' Notice that Form2 shows modally after each product it saves.
''' </summary>
Public Class Form3
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
