' Saves thirteen text boxes to Textos/Textos.txt under the current directory when the form closes,
' one value per line, and fills them back from that file by line index when it loads. The order of
' values in the write must match the indices used in the load. Loading also restores Form1's
' toolbar, menu and panel visibility and resets two Form11 buttons.
Imports System.IO
Imports Microsoft.VisualBasic.ApplicationServices
Public Class Form4

    Private Sub ComienzoFactura_TextChanged(sender As Object, e As EventArgs) Handles ComienzoFactura.TextChanged

    End Sub

    Private Sub Form4_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing


        ' "Textos" is relative, so it resolves against the same current directory that CurDir()
        ' gives for the file path below.
        If My.Computer.FileSystem.DirectoryExists("Textos") Then

        Else
            My.Computer.FileSystem.CreateDirectory("Textos")
        End If

        Dim myWrite As System.IO.StreamWriter
        ' False overwrites the file, so each close replaces all saved values.
        myWrite = My.Computer.FileSystem.OpenTextFileWriter(CurDir() & "/Textos/Textos.txt", False) 'le decimos el path de donde vamos a guardar

        ' ReadAllLines treats a lone vbCr as a line break, so each field becomes one line, read
        ' back as index 0 to 12. A field holding its own line break would shift every later index
        ' by one.
        myWrite.WriteLine(ComienzoFactura.Text & vbCr & TerminarFactura.Text & vbCr & PagoTotal.Text & vbCr & ComandoRapido1.Text & vbCr & ComandoRapido2.Text & vbCr & ComandoRapido3.Text & vbCr & ComandoRapido4.Text & vbCr & ComandoRapido5.Text & vbCr & ComandoRapido6.Text & vbCr & ComandoRapido7.Text & vbCr & ComandoRapido8.Text & vbCr & ComandoRapido9.Text & vbCr & ComandoRapido10.Text)


        myWrite.Close()
    End Sub

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Returns Form1 to its normal layout while this form is open.
        Form1.IsMdiContainer = False
        Form1.TableLayoutPanel2.Visible = True
        Form1.Button1.Visible = True
        Form1.Button2.Visible = True
        Form1.MenuStrip1.Visible = True

        ' The shared paneltemp flag decides whether Form1's Panel is shown.
        If paneltemp = True Then
            Form1.Panel.Visible = True
        Else
            Form1.Panel.Visible = False
        End If


        ' Each field is read in its own Try, so a missing file or a file with fewer lines only
        ' leaves the affected boxes unchanged. For example, a file with 5 lines fills indices 0 to
        ' 4 and leaves the last eight boxes as they were.
        Try


            ComienzoFactura.Text = System.IO.File.ReadAllLines(CurDir() & "/Textos/Textos.txt")(0)
        Catch ex As Exception
        End Try

        Try


            TerminarFactura.Text = System.IO.File.ReadAllLines(CurDir() & "/Textos/Textos.txt")(1)
        Catch ex As Exception
        End Try

        Try
            PagoTotal.Text = System.IO.File.ReadAllLines(CurDir() & "/Textos/Textos.txt")(2)
        Catch ex As Exception
        End Try

        Try


            ComandoRapido1.Text = System.IO.File.ReadAllLines(CurDir() & "/Textos/Textos.txt")(3)
        Catch ex As Exception
        End Try

        Try
            ComandoRapido2.Text = System.IO.File.ReadAllLines(CurDir() & "/Textos/Textos.txt")(4)
        Catch ex As Exception
        End Try

        Try
            ComandoRapido3.Text = System.IO.File.ReadAllLines(CurDir() & "/Textos/Textos.txt")(5)
        Catch ex As Exception

        End Try

        Try
            ComandoRapido4.Text = System.IO.File.ReadAllLines(CurDir() & "/Textos/Textos.txt")(6)

        Catch ex As Exception

        End Try

        Try
            ComandoRapido5.Text = System.IO.File.ReadAllLines(CurDir() & "/Textos/Textos.txt")(7)

        Catch ex As Exception

        End Try

        Try
            ComandoRapido6.Text = System.IO.File.ReadAllLines(CurDir() & "/Textos/Textos.txt")(8)

        Catch ex As Exception

        End Try

        Try
            ComandoRapido7.Text = System.IO.File.ReadAllLines(CurDir() & "/Textos/Textos.txt")(9)

        Catch ex As Exception

        End Try

        Try
            ComandoRapido8.Text = System.IO.File.ReadAllLines(CurDir() & "/Textos/Textos.txt")(10)

        Catch ex As Exception

        End Try

        Try
            ComandoRapido9.Text = System.IO.File.ReadAllLines(CurDir() & "/Textos/Textos.txt")(11)

        Catch ex As Exception

        End Try


        Try
            ComandoRapido10.Text = System.IO.File.ReadAllLines(CurDir() & "/Textos/Textos.txt")(12)

        Catch ex As Exception

        End Try

        ' Re-enables both Form11 buttons and resets their captions. Any error here is ignored.
        Try


            Form11.Button2.Enabled = True
            Form11.Button2.Text = "Acciones Rápidas"

            Form11.Button1.Enabled = True
            Form11.Button1.Text = "Textos y Comandos Rápidos"

        Catch ex As Exception
        End Try
    End Sub

    Private Sub TerminarFactura_TextChanged(sender As Object, e As EventArgs) Handles TerminarFactura.TextChanged

    End Sub

    Private Sub AgregarColorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AgregarColorToolStripMenuItem.Click
        ' Shows Form12, then brings it in front of other windows and gives it focus.
        Form12.Show()
        Form12.BringToFront()
        Form12.Focus()
    End Sub

    Private Sub Form4_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Clears the shared enmenu flag whenever this form closes.
        enmenu = False
    End Sub
End Class
