''' <summary>
''' Utilities menu that Form1 shows as an MDI child. It closes itself before the editor it opens
''' is shown; Form4_Load and Form10_Load give Form1 its controls back.
''' </summary>
Public Class Form11
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
        Form4.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Button4.Visible = True
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
        Form10.Show()
    End Sub
End Class
