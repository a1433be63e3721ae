' Handles the main form's global hotkeys and several of its menu, button and timer events. WndProc
' intercepts WM_HOTKEY, whose WParam carries the hotkey id. Ids 1 to 9 and 0 each copy one fixed
' line of Textos/Textos.txt to the clipboard, and ids 100 to 401 run form actions or change the
' window state. The flags mensaje, activado, enmenu and msgalerta, shared with the rest of the
' form, decide which hotkeys act at a given moment; the menu and button handlers set enmenu to
' True, which blocks ids 100 to 401. Closing the form unregisters all seventeen ids through the
' User32 import.
Imports System.ComponentModel
Imports System.Runtime.InteropServices

Partial Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Win32 message id posted to a window when one of its registered hotkeys is pressed; WndProc
    ''' compares every incoming message against it.
    ''' </summary>
    Public Const WM_HOTKEY As Integer = &H312

    'Requerido por el Diseñador de Windows Forms

    <DllImport("User32.dll")>
    Public Shared Function UnregisterHotKey(
            ByVal hwnd As IntPtr,
            ByVal id As Integer
        ) As Integer
    End Function

    ''' <summary>
    ''' Every message for the form passes through here. Only WM_HOTKEY gets extra handling, and
    ''' every message, hotkey or not, is then forwarded to the base implementation.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As Message)

        If m.Msg = WM_HOTKEY Then

            ' WParam holds the id given when the hotkey was registered, and ToString yields its
            ' decimal form, so id 100 matches the case "100".
            Select Case m.WParam.ToString

                ' Ids 1 to 9 and 0 follow one pattern with a fixed line offset: id n reads array
                ' index n + 2 of Textos.txt, so id 1 reads index 3 (the fourth line) and id 0
                ' reads index 12. Ids 1 to 4 run regardless of activado.
                Case "1"
                    ' mensaje works as a busy flag: while it is True, further presses of this
                    ' group of hotkeys are ignored.
                    If mensaje = False Then
                        mensaje = True
                        Try

                            ' The path is built from CurDir(), the process's current directory,
                            ' not the executable's folder. A file with fewer than four lines makes
                            ' the index throw, and the Catch turns that into MsgError.
                            textotemp = IO.File.ReadAllLines(CurDir() + "/Textos/Textos.txt")(3)
                            ' Blank lines and lines beginning with a space count as unconfigured
                            ' entries and are reported through MsgError instead of being copied.
                            If textotemp = "" Or textotemp.StartsWith(" ") = True Then
                                MsgError()
                                Exit Select
                            End If

                            ' When the clipboard already holds exactly this Unicode text, the
                            ' press ends here, with no sound and no rewrite of the clipboard.
                            If textotemp = Clipboard.GetData(DataFormats.UnicodeText) Then
                                mensaje = False
                                Exit Select
                            End If

                            ' The sound plays in the background so the clipboard write that
                            ' follows is not held up waiting for it.
                            My.Computer.Audio.Play(My.Resources.Notif1, AudioPlayMode.Background)
                            Clipboard.SetText(textotemp)

                            mensaje = False
                            Exit Select

                        Catch ex As Exception
                            ' Any failure, such as a missing file, a file too short for the index
                            ' or a clipboard access error, shows the same message as an empty
                            ' entry.
                            MsgError()

                        End Try

                    End If

                Case "2"

                    If mensaje = False Then
                        mensaje = True
                        Try

                            ' Same steps as id 1, reading index 4, the fifth line.
                            textotemp = IO.File.ReadAllLines(CurDir() + "/Textos/Textos.txt")(4)
                            If textotemp = "" Or textotemp.StartsWith(" ") = True Then
                                MsgError()
                                Exit Select
                            End If

                            If textotemp = Clipboard.GetData(DataFormats.UnicodeText) Then
                                mensaje = False
                                Exit Select
                            End If

                            My.Computer.Audio.Play(My.Resources.Notif1, AudioPlayMode.Background)
                            Clipboard.SetText(textotemp)
                            mensaje = False
                            Exit Select

                        Catch ex As Exception
                            MsgError()

                        End Try

                    End If

                Case "3"
                    If mensaje = False Then
                        mensaje = True
                        Try

                            ' Same steps, reading index 5, the sixth line.
                            textotemp = IO.File.ReadAllLines(CurDir() + "/Textos/Textos.txt")(5)
                            If textotemp = "" Or textotemp.StartsWith(" ") = True Then
                                MsgError()
                                Exit Select
                            End If

                            If textotemp = Clipboard.GetData(DataFormats.UnicodeText) Then
                                mensaje = False
                                Exit Select
                            End If

                            My.Computer.Audio.Play(My.Resources.Notif1, AudioPlayMode.Background)
                            Clipboard.SetText(textotemp)
                            mensaje = False
                            Exit Select

                        Catch ex As Exception
                            MsgError()

                        End Try

                    End If

                Case "4"

                    If mensaje = False Then
                        mensaje = True
                        Try

                            ' Same steps, reading index 6, the seventh line.
                            textotemp = IO.File.ReadAllLines(CurDir() + "/Textos/Textos.txt")(6)
                            If textotemp = "" Or textotemp.StartsWith(" ") = True Then
                                MsgError()
                                Exit Select
                            End If

                            If textotemp = Clipboard.GetData(DataFormats.UnicodeText) Then
                                mensaje = False
                                Exit Select
                            End If

                            My.Computer.Audio.Play(My.Resources.Notif1, AudioPlayMode.Background)
                            Clipboard.SetText(textotemp)
                            mensaje = False
                            Exit Select

                        Catch ex As Exception
                            MsgError()

                        End Try

                    End If

                Case "5"
                    ' From id 5 on, the copy also requires activado; with activado False the press
                    ' is silently ignored.
                    If mensaje = False And activado = True Then
                        mensaje = True
                        Try

                            ' Index 7 is the eighth line, so this hotkey needs a file of at least
                            ' eight lines.
                            textotemp = IO.File.ReadAllLines(CurDir() + "/Textos/Textos.txt")(7)
                            If textotemp = "" Or textotemp.StartsWith(" ") = True Then
                                MsgError()
                                Exit Select
                            End If

                            If textotemp = Clipboard.GetData(DataFormats.UnicodeText) Then
                                mensaje = False
                                Exit Select
                            End If

                            My.Computer.Audio.Play(My.Resources.Notif1, AudioPlayMode.Background)
                            Clipboard.SetText(textotemp)
                            mensaje = False
                            Exit Select

                        Catch ex As Exception
                            MsgError()

                        End Try
                    End If

                Case "6"
                    If mensaje = False And activado = True Then
                        mensaje = True
                        Try

                            ' Index 8, the ninth line.
                            textotemp = IO.File.ReadAllLines(CurDir() + "/Textos/Textos.txt")(8)
                            If textotemp = "" Or textotemp.StartsWith(" ") = True Then
                                MsgError()
                                Exit Select
                            End If

                            If textotemp = Clipboard.GetData(DataFormats.UnicodeText) Then
                                mensaje = False
                                Exit Select
                            End If

                            My.Computer.Audio.Play(My.Resources.Notif1, AudioPlayMode.Background)
                            Clipboard.SetText(textotemp)
                            mensaje = False
                            Exit Select

                        Catch ex As Exception
                            MsgError()

                        End Try
                    End If

                Case "7"
                    If mensaje = False And activado = True Then
                        mensaje = True
                        Try

                            textotemp = IO.File.ReadAllLines(CurDir() + "/Textos/Textos.txt")(9)
                            If textotemp = "" Or textotemp.StartsWith(" ") = True Then
                                MsgError()
                                Exit Select
                            End If

                            If textotemp = Clipboard.GetData(DataFormats.UnicodeText) Then
                                mensaje = False
                                Exit Select
                            End If

                            My.Computer.Audio.Play(My.Resources.Notif1, AudioPlayMode.Background)
                            Clipboard.SetText(textotemp)
                            mensaje = False
                            Exit Select

                        Catch ex As Exception
                            MsgError()

                        End Try
                    End If

                Case "8"
                    If mensaje = False And activado = True Then
                        mensaje = True
                        Try

                            textotemp = IO.File.ReadAllLines(CurDir() + "/Textos/Textos.txt")(10)
                            If textotemp = "" Or textotemp.StartsWith(" ") = True Then
                                MsgError()
                                Exit Select
                            End If

                            If textotemp = Clipboard.GetData(DataFormats.UnicodeText) Then
                                mensaje = False
                                Exit Select
                            End If

                            My.Computer.Audio.Play(My.Resources.Notif1, AudioPlayMode.Background)
                            Clipboard.SetText(textotemp)
                            mensaje = False
                            Exit Select

                        Catch ex As Exception
                            MsgError()

                        End Try
                    End If

                Case "9"
                    If mensaje = False And activado = True Then
                        mensaje = True
                        Try

                            textotemp = IO.File.ReadAllLines(CurDir() + "/Textos/Textos.txt")(11)
                            If textotemp = "" Or textotemp.StartsWith(" ") = True Then
                                MsgError()
                                Exit Select
                            End If

                            If textotemp = Clipboard.GetData(DataFormats.UnicodeText) Then
                                mensaje = False
                                Exit Select
                            End If

                            My.Computer.Audio.Play(My.Resources.Notif1, AudioPlayMode.Background)
                            Clipboard.SetText(textotemp)
                            mensaje = False
                            Exit Select

                        Catch ex As Exception
                            MsgError()

                        End Try
                    End If

                Case "0"
                    If mensaje = False And activado = True Then
                        mensaje = True
                        Try

                            ' Index 12 is the thirteenth line, so id 0 needs a file of at least
                            ' thirteen lines, the longest requirement of the group.
                            textotemp = IO.File.ReadAllLines(CurDir() + "/Textos/Textos.txt")(12)
                            If textotemp = "" Or textotemp.StartsWith(" ") = True Then
                                MsgError()
                                Exit Select
                            End If

                            If textotemp = Clipboard.GetData(DataFormats.UnicodeText) Then
                                mensaje = False
                                Exit Select
                            End If

                            My.Computer.Audio.Play(My.Resources.Notif1, AudioPlayMode.Background)
                            Clipboard.SetText(textotemp)
                            mensaje = False
                            Exit Select

                        Catch ex As Exception
                            MsgError()

                        End Try

                    End If

                ' Ids 100 to 401 drive form actions and do nothing while enmenu is True, which the
                ' menu and button handlers below set.
                Case "100"
                    If enmenu = True Then
                        Exit Select
                    End If
                    PreFacturar()

                Case "200"
                    If enmenu = True Then
                        Exit Select
                    End If
                    Siguiente()

                Case "300"
                    ' The CargarSD hotkeys are also blocked while msgalerta is True. Ids 301 and
                    ' 302 additionally need activado, while 300 does not.
                    If msgalerta = False Then
                        If enmenu = True Then
                            Exit Select
                        End If
                        CargarSD1()
                    End If
                Case "301"
                    If msgalerta = False And activado = True Then
                        If enmenu = True Then
                            Exit Select
                        End If
                        CargarSD2()
                    End If
                Case "302"
                    If msgalerta = False And activado = True Then
                        If enmenu = True Then
                            Exit Select
                        End If
                        CargarSD3()
                    End If
                Case "401" 'Minimizar 
                    If enmenu = True Then
                        Exit Select
                    End If
                    WindowState = FormWindowState.Minimized
                ' Restoring also brings the form forward, gives it focus and recenters it, so it
                ' reappears centered wherever it sat before it was minimized.
                Case "400"  'Restaurar
                    If enmenu = True Then
                        Exit Select
                    End If
                    WindowState = FormWindowState.Normal
                    Me.BringToFront()
                    Me.Focus()
                    CenterToScreen()
            End Select
        End If

        ' Base processing runs for every message, including handled hotkeys. Any exception it
        ' raises ends the call with nothing further done.
        Try
            MyBase.WndProc(m)
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub


    ''' <summary>
    ''' Releases the same seventeen hotkey ids that WndProc handles, against this window's handle.
    ''' The id list here has to stay in step with the Select Case above, or a handled id stays
    ''' registered after the form closes.
    ''' </summary>
    Private Sub Form1_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        UnregisterHotKey(Me.Handle, 1)
        UnregisterHotKey(Me.Handle, 2)
        UnregisterHotKey(Me.Handle, 3)
        UnregisterHotKey(Me.Handle, 4)
        UnregisterHotKey(Me.Handle, 5)
        UnregisterHotKey(Me.Handle, 6)
        UnregisterHotKey(Me.Handle, 7)
        UnregisterHotKey(Me.Handle, 8)
        UnregisterHotKey(Me.Handle, 9)
        UnregisterHotKey(Me.Handle, 0)
        UnregisterHotKey(Me.Handle, 100)
        UnregisterHotKey(Me.Handle, 200)
        UnregisterHotKey(Me.Handle, 300)
        UnregisterHotKey(Me.Handle, 301)
        UnregisterHotKey(Me.Handle, 302)
        UnregisterHotKey(Me.Handle, 400)
        UnregisterHotKey(Me.Handle, 401)
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Setting enmenu before Siguiente stops hotkeys 100 to 401 from acting for as long as
        ' enmenu stays True.
        enmenu = True
        Siguiente()
        Exit Sub
    End Sub


    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

    End Sub


    Private Sub AyudaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AyudaToolStripMenuItem.Click
        enmenu = True
        ' The default Form9 instance is reused, so the text of its cerrar control is set on each
        ' opening before the modal dialog shows.
        Form9.cerrar.Text = "Volver a la pantalla principal"
        Form9.ShowDialog()
        Exit Sub
    End Sub

    Private Sub Personalizacion_Click(sender As Object, e As EventArgs) Handles Utilidades.Click
        ' Making the form an MDI container adds an MdiClient control. Its background is set to the
        ' form's own color so the client area does not show the default MDI color.
        IsMdiContainer = True
        For Each ctrl As Control In Me.Controls
            If TypeOf ctrl Is MdiClient Then
                ctrl.BackColor = Me.BackColor
            End If
        Next
        ' A new Form11 child is created on each click and shown inside this form.
        Dim ver As New Form11
        ver.MdiParent = Me
        ver.Show()
        ' The main controls are hidden so only the child window is visible.
        MenuStrip1.Visible = False
        TableLayoutPanel2.Visible = False
        Button1.Visible = False
        Button2.Visible = False
        ' paneltemp records whether Panel was visible before it is hidden, so that state can be
        ' put back later.
        If Panel.Visible = True Then
            paneltemp = True
        Else : paneltemp = False
        End If
        Panel.Visible = False
        ' While enmenu stays True, hotkeys 100 to 401 are ignored, so they cannot act on the
        ' hidden main controls.
        enmenu = True
        Exit Sub
    End Sub

    Private Sub testmode_Click(sender As Object, e As EventArgs) Handles testmode.Click


    End Sub

    Private Sub CP11_ValueChanged(sender As Object, e As EventArgs) Handles CP11.ValueChanged

    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' The timer disables itself first, so each enabling leads to a single check.
        Timer2.Enabled = False
        If activado = False Then
            Try
                ' ShowDialog throws InvalidOperationException when Form13 is already visible, for
                ' instance after the menu item below opened it with Show. The empty Catch drops
                ' that case and any other error.
                Form13.ShowDialog()
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub ColaboraAZenlafenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ColaboraAZenlafenToolStripMenuItem.Click
        ' Opens the default Form13 instance without blocking the main form, whatever the value of
        ' activado.
        Form13.Show()
    End Sub

    Private Sub MenuStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are disposed only on an explicit Dispose, not during finalization.
            ' Finally makes sure the base form is disposed even if that call throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
