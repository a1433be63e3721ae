''' <summary>
''' First run: the welcome that Form1.Inicializar shows when the current folder has no
''' Licence.dat. Its button goes on to the terms of use.
''' </summary>
Public Class Form5
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form6.Show()
        Me.Hide()
    End Sub
End Class
