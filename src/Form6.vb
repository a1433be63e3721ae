''' <summary>
''' First run: the terms of use. Accepting writes Licence.dat in the current folder, where
''' Form1.Inicializar looks for it, and shows the help; Form9's cerrar then opens the main screen
''' and closes Form5 and this form.
''' </summary>
Public Class Form6
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        System.IO.File.WriteAllText(CurDir() & "\Licence.dat", "")
        Form9.Show()
        Me.Hide()
    End Sub
End Class
