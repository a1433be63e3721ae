' Runs when the main form loads. It recolors the MDI client area, makes sure a per-user config
' file exists, and compares that file's full text against a fixed set of accepted strings. A match
' calls Liberar. Any other content locks products 7 through 19 on both this form and Form2, clears
' their texts and CP values, deletes their saved files and three config files, and sets enmenu and
' activado to False. Form8 is then shown modally in both cases.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Async Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Scans only the form's direct child controls for the MdiClient and gives it the form's
        ' own back color, so that area matches the rest of the form.
        For Each c As Control In Controls
            If TypeOf c Is MdiClient Then
                c.BackColor = Me.BackColor
            End If
        Next
        Me.IsMdiContainer = False

        ' The config file sits in the current user's roaming application-data folder, under a
        ' fixed subfolder. The same path string is rebuilt at each use below.
        Dim AppDir As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
        If My.Computer.FileSystem.FileExists(AppDir + "\Zenlafen Software\LanterioCalculator NEO\" & "Config.data") Then


        Else
            ' On first run this creates the folder, which raises no error if it already exists,
            ' and writes a single dash. The dash matches none of the accepted strings, so a fresh
            ' install takes the locked branch.
            My.Computer.FileSystem.CreateDirectory(AppDir + "\Zenlafen Software\LanterioCalculator NEO\")
            Dim wrc As System.IO.StreamWriter

            ' False means overwrite rather than append. The writer is closed before the read
            ' below, so the file is no longer held open.
            wrc = My.Computer.FileSystem.OpenTextFileWriter(AppDir + "\Zenlafen Software\LanterioCalculator NEO\" & "Config.data", False)
            wrc.Write("-")
            wrc.Close()

        End If

        ' The whole file text is taken as-is. A correct key followed by a line break or a space
        ' would therefore match no Case.
        Dim reader2 As String = My.Computer.FileSystem.ReadAllText(AppDir + "\Zenlafen Software\LanterioCalculator NEO\" & "Config.data")
        tempclave = reader2

        Dim varstring As String
        varstring = tempclave
        ' String cases use the file's Option Compare setting, which is case-sensitive unless Text
        ' comparison is set. Every accepted value leads to the same call.
        Select Case varstring
            Case "LICENSE_KEY_1"
                Liberar()

            Case "LICENSE_KEY_2"
                Liberar()

            Case "LICENSE_KEY_3"
                Liberar()

            Case "LICENSE_KEY_4"
                Liberar()

            Case "LICENSE_KEY_5"
                Liberar()

            ' Anything else takes this branch, including the dash written on first run or an empty
            ' file.
            Case Else
                ' Form2 is reached through its Visual Basic default instance, so these changes
                ' land on that shared instance.
                Form2.Producto7.Enabled = False
                Form2.Producto8.Enabled = False
                Form2.Producto9.Enabled = False
                Form2.Producto10.Enabled = False
                Form2.Producto11.Enabled = False
                Form2.Producto12.Enabled = False
                Form2.Producto13.Enabled = False
                Form2.Producto14.Enabled = False
                Form2.Producto15.Enabled = False
                Form2.Producto16.Enabled = False
                Form2.Producto16.Enabled = False

                Form2.Producto17.Enabled = False
                Form2.Producto18.Enabled = False
                Form2.Producto19.Enabled = False

                Form2.Producto7.Text = ""
                Form2.Producto8.Text = ""
                Form2.Producto9.Text = ""
                Form2.Producto10.Text = ""
                Form2.Producto11.Text = ""
                Form2.Producto12.Text = ""
                Form2.Producto13.Text = ""
                Form2.Producto14.Text = ""
                Form2.Producto15.Text = ""
                Form2.Producto16.Text = ""
                Form2.Producto17.Text = ""
                Form2.Producto18.Text = ""
                Form2.Producto19.Text = ""

                enmenu = False

                ' Each deletion has its own Try, so a missing or locked file is ignored and the
                ' remaining deletions still run. Paths are built from CurDir, so they depend on
                ' the current working directory rather than the executable's folder.
                Try
                    My.Computer.FileSystem.DeleteFile(CurDir() & "/Productos/Producto7.txt")
                Catch ex As Exception

                End Try

                Try
                    My.Computer.FileSystem.DeleteFile(CurDir() & "/Productos/Producto8.txt")
                Catch ex As Exception

                End Try

                Try
                    My.Computer.FileSystem.DeleteFile(CurDir() & "/Productos/Producto9.txt")
                Catch ex As Exception

                End Try

                Try
                    My.Computer.FileSystem.DeleteFile(CurDir() & "/Productos/Producto10.txt")
                Catch ex As Exception

                End Try

                Try
                    My.Computer.FileSystem.DeleteFile(CurDir() & "/Productos/Producto11.txt")
                Catch ex As Exception

                End Try

                Try
                    My.Computer.FileSystem.DeleteFile(CurDir() & "/Productos/Producto12.txt")
                Catch ex As Exception

                End Try

                Try
                    My.Computer.FileSystem.DeleteFile(CurDir() & "/Productos/Producto13.txt")
                Catch ex As Exception

                End Try

                Try
                    My.Computer.FileSystem.DeleteFile(CurDir() & "/Productos/Producto14.txt")
                Catch ex As Exception

                End Try

                Try
                    My.Computer.FileSystem.DeleteFile(CurDir() & "/Productos/Producto15.txt")
                Catch ex As Exception

                End Try

                Try
                    My.Computer.FileSystem.DeleteFile(CurDir() & "/Productos/Producto16.txt")
                Catch ex As Exception

                End Try

                Try
                    My.Computer.FileSystem.DeleteFile(CurDir() & "/Productos/Producto17.txt")
                Catch ex As Exception

                End Try

                Try
                    My.Computer.FileSystem.DeleteFile(CurDir() & "/Productos/Producto18.txt")
                Catch ex As Exception

                End Try

                Try
                    My.Computer.FileSystem.DeleteFile(CurDir() & "/Productos/Producto19.txt")
                Catch ex As Exception

                End Try

                ' Three files under Config are removed in the same way.
                Try
                    My.Computer.FileSystem.DeleteFile(CurDir() & "/Config/SD1.config")
                Catch ex As Exception

                End Try

                Try
                    My.Computer.FileSystem.DeleteFile(CurDir() & "/Config/SD2.config")
                Catch ex As Exception

                End Try

                Try
                    My.Computer.FileSystem.DeleteFile(CurDir() & "/Config/SD3.config")
                Catch ex As Exception

                End Try

                ' The matching products on this form are blanked, and their CP counterparts are
                ' reset to 0 and disabled. After this, no entry for 7 to 19 stays filled or
                ' editable here.
                Producto7.Text = ""
                Producto8.Text = ""
                Producto9.Text = ""
                Producto10.Text = ""
                Producto11.Text = ""
                Producto12.Text = ""
                Producto13.Text = ""
                Producto14.Text = ""
                Producto15.Text = ""
                Producto16.Text = ""
                Producto17.Text = ""
                Producto18.Text = ""
                Producto19.Text = ""

                CP7.Value = 0
                CP8.Value = 0
                CP9.Value = 0
                CP10.Value = 0
                CP11.Value = 0
                CP12.Value = 0
                CP13.Value = 0
                CP14.Value = 0
                CP15.Value = 0
                CP16.Value = 0
                CP17.Value = 0
                CP18.Value = 0
                CP19.Value = 0

                CP7.Enabled = False
                CP8.Enabled = False
                CP9.Enabled = False
                CP10.Enabled = False
                CP11.Enabled = False
                CP12.Enabled = False
                CP13.Enabled = False
                CP14.Enabled = False
                CP15.Enabled = False
                CP16.Enabled = False
                CP17.Enabled = False
                CP18.Enabled = False
                CP19.Enabled = False

                activado = False
        End Select


        ' This runs after both outcomes of the check. ShowDialog holds this handler until Form8
        ' closes, and any exception it raises is discarded.
        Try
            Form8.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
End Class
