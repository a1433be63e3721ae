' Checks for updates on load, after closing and re-enabling the main form. If that form's testmode
' control is enabled, it downloads a zip from the configured update URL, extracts it and compares
' the online version text with the main form's version label. A mismatch writes an updater.ver
' marker, starts NEO_Updater.exe and kills this process. A match initializes the main form and
' closes this dialog. Any exception on that path goes to SinInternet, and every path is built from
' CurDir.
Imports System.Windows.Forms
Imports System.Threading.Thread
Imports System.Data.OleDb
Imports System.IO.Compression

Public Class Form8


    ''' <summary>
    ''' Yes continues offline through the same initialization as a successful check; No ends the
    ''' whole application, not just this dialog.
    ''' </summary>
    Function SinInternet()
        Dim result As MsgBoxResult = MsgBox("No se ha podido establecer conexión al servidor de actualizaciones." & vbCr & "Esto puede deberse a que el acceso a Internet del LanterioCalculator NEO ha sido limitado por un cortafuegos (Firewall) o que no tienes acceso a Internet." & vbCrLf & "      " & vbCr & "¿Quieres iniciar el LanterioCalculator NEO en modo sin conexión?", MsgBoxStyle.YesNo, "No se pudo conectar al servidor.")
        If result = MsgBoxResult.Yes Then
            Form1.Inicializar()
            Me.Close()

        Else
            MsgBox("Verifica tu conexión y el Firewall del LanterioCalculator NEO y vuelve a iniciar el programa.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error de conexión")
            Application.Exit()

        End If
    End Function

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub msgupdate_Click(sender As Object, e As EventArgs) Handles msgupdate.Click

    End Sub

    ''' <summary>
    ''' Async Sub, so each awaited Task.Delay lets the label and GIF repaint without blocking the UI
    ''' thread; exceptions thrown after an await still reach the Catch below.
    ''' </summary>
    Private Async Sub Form8_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            Form1.Close()
        Catch ex As Exception

        End Try

        ' Under Mono the Close() above is ignored while this dialog is modal, and Form1 stays
        ' disabled, so testmode would always read as disabled. Enabling Form1 lets the designer's
        ' testmode setting decide, as it does on Windows with the new Form1 instance.
        Form1.Enabled = True
        If Form1.testmode.Enabled = True Then
            Try
                VersionActual = Form1.veractual.Text
                ' Leftovers from an earlier run are removed first because ExtractToDirectory
                ' throws if a target file already exists.
                If My.Computer.FileSystem.FileExists(CurDir() & "\lastversion.ver") Then
                    Try
                        My.Computer.FileSystem.DeleteFile(CurDir() & "\lastversion.ver")

                    Catch ex As Exception

                    End Try
                End If

                If My.Computer.FileSystem.DirectoryExists(CurDir() & "\CurrentVersion\") Then
                    Try
                        My.Computer.FileSystem.DeleteDirectory(CurDir() & "\CurrentVersion\", FileIO.DeleteDirectoryOption.DeleteAllContents)
                    Catch ex As Exception

                    End Try

                End If


                ' The downloaded file is a zip despite its .ver extension. The version is read
                ' from a fixed path inside the archive, so a different layout throws and is
                ' handled as a connection failure.
                My.Computer.Network.DownloadFile(My.Settings.UpdateUrl, CurDir() & "\lastversion.ver")
                ZipFile.ExtractToDirectory(CurDir() & "\lastversion.ver", CurDir() & "\CurrentVersion\")
                VersionOnline = System.IO.File.ReadAllText(CurDir() & "\CurrentVersion\BC_NEO-main\online_version")
                Await Task.Delay(300)


                Me.msgupdate.Text = "Versión Actual: " & VersionActual & vbCr & "Última versión: " & "[Conectando...]"
                Await Task.Delay(300)

                ' Re-reads the same file that VersionOnline already holds.
                Me.msgupdate.Text = "Versión Actual: " & VersionActual & vbCr & "Última versión: " & System.IO.File.ReadAllText(CurDir() & "\CurrentVersion\BC_NEO-main\online_version")
                Await Task.Delay(500)

                ' Both temporary copies are deleted before comparing, so only the VersionOnline
                ' string remains.
                Try
                    My.Computer.FileSystem.DeleteDirectory(CurDir() & "\CurrentVersion\", FileIO.DeleteDirectoryOption.DeleteAllContents)

                Catch ex As Exception

                End Try

                Try
                    My.Computer.FileSystem.DeleteFile(CurDir() & "\lastversion.ver")
                Catch ex As Exception

                End Try

                Me.Gif.Visible = False

                ' Int converts each string to a number and truncates it, so "3.7" and "3.2" both
                ' become 3 and count as equal. Any difference, older or newer, starts the updater,
                ' and non-numeric text throws into SinInternet.
                If Int(VersionActual) <> Int(VersionOnline) Then
                    Me.Gif.Visible = True
                    Me.msgupdate.Text = "Hay nuevas actualizaciones del LanterioCalculator NEO disponibles." & vbCr & "Espera mientras lo actualizamos a la última versión..."
                    Await Task.Delay(1000)


                    ' A fresh, empty marker file is created for the updater. Kill then ends this
                    ' process at once, without running closing handlers.
                    If My.Computer.FileSystem.FileExists(CurDir() & "\updater.ver") Then My.Computer.FileSystem.DeleteFile(CurDir() & "\updater.ver")
                    System.IO.File.Create(CurDir() & "\updater.ver").Close()


                    Diagnostics.Process.Start(CurDir() & "\NEO_Updater.exe")
                    Diagnostics.Process.GetCurrentProcess.Kill()


                Else
                    Me.Gif.Visible = True
                    Me.Gif.Image = My.Resources.actualizado
                    Await Task.Delay(800)

                    Me.msgupdate.Text = "Inicializando LanterioCalculator™ NEO..."
                    Await Task.Delay(1200)

                    Form1.Inicializar()
                    Me.Close()

                End If


            Catch ex As Exception
                SinInternet()
            End Try
        Else
            ' With testmode disabled there is no network access. This branch closes the dialog
            ' before initializing, the reverse of the order used in the other branches.
            Me.msgupdate.Text = "Inicializando LanterioCalculator™ NEO..."
            Await Task.Delay(10)
            Me.Close()
            Form1.Inicializar()

        End If



    End Sub
End Class
