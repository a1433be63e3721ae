''' <summary>
''' Colour helper of Form4: the chosen colour is written as {RRGGBB}, the form the game chat
''' reads, and copied to the clipboard to be pasted into the texts.
''' </summary>
Public Class Form12
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            Codigo.Text = "{" & ColorDialog1.Color.R.ToString("X2") & ColorDialog1.Color.G.ToString("X2") & ColorDialog1.Color.B.ToString("X2") & "}"
            Clipboard.SetText(Codigo.Text)
        End If
    End Sub
End Class
