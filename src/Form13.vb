''' <summary>
''' Donation window. The key is stored exactly as typed, with no line ending, in the Config.data
''' that Form1_Load compares at the next start; nothing is checked here.
''' </summary>
Public Class Form13
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Then
            MsgBox("Escribe tu clave de donación para activar el programa.", MsgBoxStyle.Exclamation, "Falta la clave")
            Exit Sub
        End If
        Dim AppDir As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
        System.IO.File.WriteAllText(AppDir + "\Zenlafen Software\LanterioCalculator NEO\" & "Config.data", TextBox1.Text)
        MsgBox("Tu clave se ha guardado. Se verificará la próxima vez que inicies el programa.", MsgBoxStyle.Information, "Gracias por colaborar")
        Me.Close()
    End Sub
End Class
