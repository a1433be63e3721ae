' Loads up to nineteen product slots on the main form from text files and sets up the form's
' global hotkeys at startup. Inicializar brings the form forward and clears the clipboard. When
' Licence.dat exists, it registers Alt+digit, Ctrl+F, Ctrl+S, Ctrl+Shift+1 to 3 and Ctrl+Up/Down,
' then calls VerificarProductos; otherwise it opens Form5 and closes this form. VerificarProductos
' runs again each time the menu has shown Form2 modally, so slot visibility always follows the
' files on disk at that moment. MsgError tells the user that a key has no quick command assigned
' and clears the mensaje flag.
Imports System.IO
Imports System.Runtime.InteropServices

Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Win32 RegisterHotKey. The modifiers used below are MOD_ALT, MOD_CONTROL and MOD_SHIFT, OR-ed
    ''' together for a combination such as Ctrl+Shift. A zero return means the combination was not
    ''' registered, for example because another window already holds it. Windows then posts
    ''' WM_HOTKEY to hwnd with the given id.
    ''' </summary>
    <DllImport("User32.dll")>
    Public Shared Function RegisterHotKey(ByVal hwnd As IntPtr, ByVal id As Integer, ByVal fsModifiers As Integer, ByVal vk As Integer) As Integer
    End Function

    ''' <summary>
    ''' Refreshes slots 1 to 19 in order from ProductoN.txt, each in its own Try, so an unreadable
    ''' file affects only its own slot and never stops the rest. Only line index 0 (into ProductoN)
    ''' and line index 2 (into PPN) are read; line index 1 is never used here. Read errors are
    ''' swallowed, and visibility is decided in each Finally from file existence alone. No value is
    ''' returned.
    ''' </summary>
    Function VerificarProductos()
        Try
            ' Paths resolve against CurDir(), the process's current directory, which need not be
            ' the executable's folder. The file is read twice, once per line. For example, lines
            ' "Cafe", "x", "1500" give Producto1 = "Cafe" and PP1 = "1500". With only two lines,
            ' Producto1 is set and then index 2 throws, so PP1 keeps its previous text. An empty
            ' file leaves both texts unchanged, yet the slot is still shown because the file
            ' exists.
            Producto1.Text = File.ReadAllLines(CurDir() & "/Productos/Producto1.txt")(0)
            PP1.Text = File.ReadAllLines(CurDir() & "/Productos/Producto1.txt")(2)

        Catch ex As Exception
        Finally
            ' With no file, the slot is hidden and its quantity is forced to 0, so a hidden slot
            ' never keeps a count from an earlier load. With a file, read or not, the slot is
            ' shown, so a product saved in Form2 appears when the products are loaded again.
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto1.txt") = False Then
                CP1.Enabled = False
                Producto1.Text = ""
                Producto1.Visible = False
                CP1.Value = 0
                CP1.Visible = False
                PP1.Visible = False
            Else
                Producto1.Visible = True
                CP1.Enabled = True
                CP1.Visible = True
                PP1.Visible = True
            End If
        End Try
        ' Slots 2 to 19 repeat slot 1 exactly, with only the number in the file name and in the
        ' ProductoN, PPN and CPN control names changing. Any change to the file layout or
        ' visibility rules has to be made in every block.
        Try
            Producto2.Text = File.ReadAllLines(CurDir() & "/Productos/Producto2.txt")(0)
            PP2.Text = File.ReadAllLines(CurDir() & "/Productos/Producto2.txt")(2)

        Catch ex As Exception
        Finally
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto2.txt") = False Then
                CP2.Enabled = False
                Producto2.Text = ""
                Producto2.Visible = False
                CP2.Value = 0
                CP2.Visible = False
                PP2.Visible = False
            Else
                Producto2.Visible = True
                CP2.Enabled = True
                CP2.Visible = True
                PP2.Visible = True
            End If
        End Try
        Try
            Producto3.Text = File.ReadAllLines(CurDir() & "/Productos/Producto3.txt")(0)
            PP3.Text = File.ReadAllLines(CurDir() & "/Productos/Producto3.txt")(2)

        Catch ex As Exception
        Finally
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto3.txt") = False Then
                CP3.Enabled = False
                Producto3.Text = ""
                Producto3.Visible = False
                CP3.Value = 0
                CP3.Visible = False
                PP3.Visible = False
            Else
                Producto3.Visible = True
                CP3.Enabled = True
                CP3.Visible = True
                PP3.Visible = True
            End If
        End Try
        Try
            Producto4.Text = File.ReadAllLines(CurDir() & "/Productos/Producto4.txt")(0)
            PP4.Text = File.ReadAllLines(CurDir() & "/Productos/Producto4.txt")(2)
        Catch ex As Exception
        Finally
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto4.txt") = False Then
                CP4.Enabled = False
                Producto4.Text = ""
                Producto4.Visible = False
                CP4.Value = 0
                CP4.Visible = False
                PP4.Visible = False
            Else
                Producto4.Visible = True
                CP4.Enabled = True
                CP4.Visible = True
                PP4.Visible = True
            End If
        End Try
        Try
            Producto5.Text = File.ReadAllLines(CurDir() & "/Productos/Producto5.txt")(0)
            PP5.Text = File.ReadAllLines(CurDir() & "/Productos/Producto5.txt")(2)
        Catch ex As Exception
        Finally
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto5.txt") = False Then
                CP5.Enabled = False
                Producto5.Text = ""
                Producto5.Visible = False
                CP5.Value = 0
                CP5.Visible = False
                PP5.Visible = False
            Else
                Producto5.Visible = True
                CP5.Enabled = True
                CP5.Visible = True
                PP5.Visible = True
            End If
        End Try
        Try
            Producto6.Text = File.ReadAllLines(CurDir() & "/Productos/Producto6.txt")(0)
            PP6.Text = File.ReadAllLines(CurDir() & "/Productos/Producto6.txt")(2)
        Catch ex As Exception
        Finally
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto6.txt") = False Then
                CP6.Enabled = False
                Producto6.Text = ""
                Producto6.Visible = False
                CP6.Value = 0
                CP6.Visible = False
                PP6.Visible = False
            Else
                Producto6.Visible = True
                CP6.Enabled = True
                CP6.Visible = True
                PP6.Visible = True
            End If
        End Try
        Try
            Producto7.Text = File.ReadAllLines(CurDir() & "/Productos/Producto7.txt")(0)
            PP7.Text = File.ReadAllLines(CurDir() & "/Productos/Producto7.txt")(2)
        Catch ex As Exception
        Finally
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto7.txt") = False Then
                CP7.Enabled = False
                Producto7.Text = ""
                Producto7.Visible = False
                CP7.Value = 0
                CP7.Visible = False
                PP7.Visible = False
            Else
                Producto7.Visible = True
                CP7.Enabled = True
                CP7.Visible = True
                PP7.Visible = True
            End If
        End Try
        ' As in every slot, a file that exists but cannot be read is still treated as present: the
        ' slot is shown and enabled with whatever text its controls already held.
        Try
            Producto8.Text = File.ReadAllLines(CurDir() & "/Productos/Producto8.txt")(0)
            PP8.Text = File.ReadAllLines(CurDir() & "/Productos/Producto8.txt")(2)
        Catch ex As Exception
        Finally
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto8.txt") = False Then
                CP8.Enabled = False
                Producto8.Text = ""
                Producto8.Visible = False
                CP8.Value = 0
                CP8.Visible = False
                PP8.Visible = False
            Else
                Producto8.Visible = True
                CP8.Enabled = True
                CP8.Visible = True
                PP8.Visible = True
            End If
        End Try
        Try
            Producto9.Text = File.ReadAllLines(CurDir() & "/Productos/Producto9.txt")(0)
            PP9.Text = File.ReadAllLines(CurDir() & "/Productos/Producto9.txt")(2)
        Catch ex As Exception
        Finally
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto9.txt") = False Then
                CP9.Enabled = False
                Producto9.Text = ""
                Producto9.Visible = False
                CP9.Value = 0
                CP9.Visible = False
                PP9.Visible = False
            Else
                Producto9.Visible = True
                CP9.Enabled = True
                CP9.Visible = True
                PP9.Visible = True
            End If
        End Try
        Try
            Producto10.Text = File.ReadAllLines(CurDir() & "/Productos/Producto10.txt")(0)
            PP10.Text = File.ReadAllLines(CurDir() & "/Productos/Producto10.txt")(2)
        Catch ex As Exception
        Finally
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto10.txt") = False Then
                CP10.Enabled = False
                Producto10.Text = ""
                Producto10.Visible = False
                CP10.Value = 0
                CP10.Visible = False
                PP10.Visible = False
            Else
                Producto10.Visible = True
                CP10.Enabled = True
                CP10.Visible = True
                PP10.Visible = True
            End If
        End Try
        Try
            Producto11.Text = File.ReadAllLines(CurDir() & "/Productos/Producto11.txt")(0)
            PP11.Text = File.ReadAllLines(CurDir() & "/Productos/Producto11.txt")(2)
        Catch ex As Exception
        Finally
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto11.txt") = False Then
                CP11.Enabled = False
                Producto11.Text = ""
                Producto11.Visible = False
                CP11.Value = 0
                CP11.Visible = False
                PP11.Visible = False
            Else
                Producto11.Visible = True
                CP11.Enabled = True
                CP11.Visible = True
                PP11.Visible = True
            End If
        End Try
        Try
            Producto12.Text = File.ReadAllLines(CurDir() & "/Productos/Producto12.txt")(0)
            PP12.Text = File.ReadAllLines(CurDir() & "/Productos/Producto12.txt")(2)
        Catch ex As Exception
        Finally
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto12.txt") = False Then
                CP12.Enabled = False
                Producto12.Text = ""
                Producto12.Visible = False
                CP12.Value = 0
                CP12.Visible = False
                PP12.Visible = False
            Else
                Producto12.Visible = True
                CP12.Enabled = True
                CP12.Visible = True
                PP12.Visible = True
            End If
        End Try
        Try
            Producto13.Text = File.ReadAllLines(CurDir() & "/Productos/Producto13.txt")(0)
            PP13.Text = File.ReadAllLines(CurDir() & "/Productos/Producto13.txt")(2)
        Catch ex As Exception
        Finally
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto13.txt") = False Then
                CP13.Enabled = False
                Producto13.Text = ""
                Producto13.Visible = False
                CP13.Value = 0
                CP13.Visible = False
                PP13.Visible = False
            Else
                Producto13.Visible = True
                CP13.Enabled = True
                CP13.Visible = True
                PP13.Visible = True
            End If
        End Try
        Try
            Producto14.Text = File.ReadAllLines(CurDir() & "/Productos/Producto14.txt")(0)
            PP14.Text = File.ReadAllLines(CurDir() & "/Productos/Producto14.txt")(2)
        Catch ex As Exception
        Finally
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto14.txt") = False Then
                CP14.Enabled = False
                Producto14.Text = ""
                Producto14.Visible = False
                CP14.Value = 0
                CP14.Visible = False
                PP14.Visible = False
            Else
                Producto14.Visible = True
                CP14.Enabled = True
                CP14.Visible = True
                PP14.Visible = True
            End If
        End Try
        Try
            Producto15.Text = File.ReadAllLines(CurDir() & "/Productos/Producto15.txt")(0)
            PP15.Text = File.ReadAllLines(CurDir() & "/Productos/Producto15.txt")(2)

        Catch ex As Exception
        Finally
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto15.txt") = False Then
                CP15.Enabled = False
                Producto15.Text = ""
                Producto15.Visible = False
                CP15.Value = 0
                CP15.Visible = False
                PP15.Visible = False
            Else
                Producto15.Visible = True
                CP15.Enabled = True
                CP15.Visible = True
                PP15.Visible = True
            End If
        End Try
        Try
            Producto16.Text = File.ReadAllLines(CurDir() & "/Productos/Producto16.txt")(0)
            PP16.Text = File.ReadAllLines(CurDir() & "/Productos/Producto16.txt")(2)

        Catch ex As Exception
        Finally
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto16.txt") = False Then
                CP16.Enabled = False
                Producto16.Text = ""
                Producto16.Visible = False
                CP16.Value = 0
                CP16.Visible = False
                PP16.Visible = False
            Else
                Producto16.Visible = True
                CP16.Enabled = True
                CP16.Visible = True
                PP16.Visible = True
            End If
        End Try
        Try
            Producto17.Text = File.ReadAllLines(CurDir() & "/Productos/Producto17.txt")(0)
            PP17.Text = File.ReadAllLines(CurDir() & "/Productos/Producto17.txt")(2)

        Catch ex As Exception
        Finally
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto17.txt") = False Then
                CP17.Enabled = False
                Producto17.Text = ""
                Producto17.Visible = False
                CP17.Value = 0
                CP17.Visible = False
                PP17.Visible = False
            Else
                Producto17.Visible = True
                CP17.Enabled = True
                CP17.Visible = True
                PP17.Visible = True
            End If
        End Try
        Try
            Producto18.Text = File.ReadAllLines(CurDir() & "/Productos/Producto18.txt")(0)
            PP18.Text = File.ReadAllLines(CurDir() & "/Productos/Producto18.txt")(2)

        Catch ex As Exception
        Finally
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto18.txt") = False Then
                CP18.Enabled = False
                Producto18.Text = ""
                Producto18.Visible = False
                CP18.Value = 0
                CP18.Visible = False
                PP18.Visible = False
            Else
                Producto18.Visible = True
                CP18.Enabled = True
                CP18.Visible = True
                PP18.Visible = True
            End If
        End Try
        ' Producto19.txt is the highest file name read; a Producto20.txt in the folder would be
        ' ignored by this method.
        Try
            Producto19.Text = File.ReadAllLines(CurDir() & "/Productos/Producto19.txt")(0)
            PP19.Text = File.ReadAllLines(CurDir() & "/Productos/Producto19.txt")(2)

        Catch ex As Exception
        Finally
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto19.txt") = False Then
                CP19.Enabled = False
                Producto19.Text = ""
                Producto19.Visible = False
                CP19.Value = 0
                CP19.Visible = False
                PP19.Visible = False
            Else
                Producto19.Visible = True
                CP19.Enabled = True
                CP19.Visible = True
                PP19.Visible = True
            End If
        End Try
    End Function
    ''' <summary>
    ''' Runs on Menu.Click, whatever the handler's name suggests. enmenu is set to True before the
    ''' dialog opens and is not reset anywhere in this method.
    ''' </summary>
    Private Sub GestorDePToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Menu.Click
        enmenu = True
        ' ShowDialog blocks until Form2 closes. The sales screen then reloads what was saved, and
        ' Focus and TopMost only take effect after that.
        Form2.ShowDialog()
        ' Reloading here picks up products added or deleted in Form2. A deleted file hides its
        ' slot and zeros its count on this call, so a stale quantity cannot stay behind for a
        ' product that no longer exists.
        VerificarProductos()
        Form2.Focus()
        Form2.TopMost = True
    End Sub
    ''' <summary>
    ''' Startup routine. The first block ignores its own errors, so a failure while showing the form
    ''' or scrolling still lets the clipboard clear and the licence check below run. No value is
    ''' returned.
    ''' </summary>
    Function Inicializar()
        Try
            Form8.TopMost = True
            Me.Show()
            BringToFront()
            ' Puts the product panel back at its top scroll position, so the first slots are in
            ' view when the form appears.
            TableLayoutPanel2.VerticalScroll.Value = 0
        Catch ex As Exception
        End Try
        ' The clipboard is emptied on every start, on both the licensed and the unlicensed path.
        Clipboard.Clear()

        ' Only the presence of Licence.dat is tested; its content is not read here. Presence leads
        ' to hotkeys plus product loading, and absence leads to Form5.
        If My.Computer.FileSystem.FileExists(CurDir() & "/Licence.dat") Then
            ' For digits and capital letters, Asc gives the same number as the Win32 virtual-key
            ' code. For example, Asc("1") = 49 = 0x31, the code of the 1 key. Each id equals its
            ' digit, and return values are ignored, so a combination already held elsewhere fails
            ' without notice.
            RegisterHotKey(Me.Handle, 1, MOD_ALT, Asc("1"))
            RegisterHotKey(Me.Handle, 2, MOD_ALT, Asc("2"))
            RegisterHotKey(Me.Handle, 3, MOD_ALT, Asc("3"))
            RegisterHotKey(Me.Handle, 4, MOD_ALT, Asc("4"))
            RegisterHotKey(Me.Handle, 5, MOD_ALT, Asc("5"))
            RegisterHotKey(Me.Handle, 6, MOD_ALT, Asc("6"))
            RegisterHotKey(Me.Handle, 7, MOD_ALT, Asc("7"))
            RegisterHotKey(Me.Handle, 8, MOD_ALT, Asc("8"))
            RegisterHotKey(Me.Handle, 9, MOD_ALT, Asc("9"))
            ' Alt+0 takes id 0, which keeps the rule that id equals digit for all ten Alt
            ' combinations.
            RegisterHotKey(Me.Handle, 0, MOD_ALT, Asc("0"))

            ' Asc("F") = 70 = 0x46 is the F key's code. Ids 100 and 200 sit well apart from the
            ' digit ids 0 to 9, so a WM_HOTKEY id alone tells which combination fired.
            RegisterHotKey(Me.Handle, 100, MOD_CONTROL, Asc("F"))
            RegisterHotKey(Me.Handle, 200, MOD_CONTROL, Asc("S"))

            ' Both modifiers must be held for these to fire. Ids 300, 301 and 302 map to digits 1,
            ' 2 and 3 in that order, so digit = id − 299.
            RegisterHotKey(Me.Handle, 300, MOD_CONTROL Or MOD_SHIFT, Asc("1"))
            RegisterHotKey(Me.Handle, 301, MOD_CONTROL Or MOD_SHIFT, Asc("2"))
            RegisterHotKey(Me.Handle, 302, MOD_CONTROL Or MOD_SHIFT, Asc("3"))

            ' Ctrl+Up is id 400 and Ctrl+Down is id 401.
            RegisterHotKey(Me.Handle, 400, MOD_CONTROL, Keys.Up)
            ' Keys values equal the Win32 virtual-key codes, so Keys.Up (38) and Keys.Down (40)
            ' can be passed directly without conversion.
            RegisterHotKey(Me.Handle, 401, MOD_CONTROL, Keys.Down)

            ' Products load only on the licensed path and only after every hotkey registration has
            ' been attempted.
            VerificarProductos()
        Else
            ' On this path VerificarProductos is never called. Form5 is shown and Form9's cerrar
            ' text is set before this form is asked to close.
            Form5.Show()
            Form9.cerrar.Text = "Comencemos..."
            Me.Close()
            TableLayoutPanel2.VerticalScroll.Value = 0
        End If
    End Function
    Private Sub ActualizarInformaciónToolStripMenuItem_Click(sender As Object, e As EventArgs)
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The click only delegates to PreFacturar; nothing else happens in this handler.
        PreFacturar()
    End Sub
    ''' <summary>
    ''' MsgBox is modal, so mensaje becomes False only after the user dismisses the box that reports
    ''' no quick command assigned to the pressed key. No value is returned.
    ''' </summary>
    Function MsgError()
        MsgBox("No se ha encontrado ningún comando rápido asignado a esta tecla, puedes configurarlo desde el menú de Personalización.", 262144, "Sin comando rápido asignado.")
        mensaje = False
    End Function
End Class
