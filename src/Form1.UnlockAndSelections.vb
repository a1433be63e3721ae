Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These initializers run when the instance is built, before InitializeComponent in New. They
    ''' capture the size the form has before its designer settings apply, and nothing in this file
    ''' updates them afterwards.
    ''' </summary>
    Public CuRWidth As Integer = Width
    Public CuRHeight As Integer = Height

    ''' <summary>
    ''' InitializeComponent creates every control that Liberar and the loaders touch, so those
    ''' methods can only be called after construction.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Declared as a Function with no return type and no Return, so it yields Nothing and is used
    ''' as a procedure. Nothing in this file disables these controls again, so the unlock is one-way
    ''' here.
    ''' </summary>
    Public Function Liberar()
        ' Timer2 is stopped before the controls are enabled, so its Tick handler does not run
        ' again after the unlock.
        Timer2.Enabled = False
        ' Form2 here is the default instance. Producto1 to Producto6 are left as they are; only 7
        ' to 19 are enabled.
        Form2.Producto7.Enabled = True
        Form2.Producto8.Enabled = True
        Form2.Producto9.Enabled = True
        Form2.Producto10.Enabled = True
        Form2.Producto11.Enabled = True
        Form2.Producto12.Enabled = True
        Form2.Producto13.Enabled = True
        Form2.Producto14.Enabled = True
        Form2.Producto15.Enabled = True
        Form2.Producto16.Enabled = True
        Form2.Producto16.Enabled = True
        Form2.Producto17.Enabled = True
        Form2.Producto18.Enabled = True
        Form2.Producto19.Enabled = True

        ' CP7 to CP19 mirror the Form2 range enabled above.
        CP7.Enabled = True
        CP8.Enabled = True
        CP9.Enabled = True
        CP10.Enabled = True
        CP11.Enabled = True
        CP12.Enabled = True
        CP13.Enabled = True
        CP14.Enabled = True
        CP15.Enabled = True
        CP16.Enabled = True
        CP17.Enabled = True
        CP18.Enabled = True
        CP19.Enabled = True

        ' Sets the flag, then disables and hides the menu item, so the menu path that leads here
        ' cannot be reached again.
        activado = True
        ColaboraAZenlafenToolStripMenuItem.Enabled = False
        ColaboraAZenlafenToolStripMenuItem.Visible = False
    End Function
    ''' <summary>
    ''' Passes _fileleer straight through with no checks. Storing a new reader does not close the
    ''' one held before.
    ''' </summary>
    Public Property fileleer() As StreamReader
        Get
            Return _fileleer
        End Get
        Set(ByVal value As StreamReader)
            _fileleer = value
        End Set
    End Property

    ''' <summary>
    ''' The path is built from FileSystem.CurDir(), which is the process's current working directory
    ''' rather than the executable's folder. If that directory changes, the file is looked up
    ''' somewhere else.
    ''' </summary>
    Public Function CargarSD1()
        If My.Computer.FileSystem.FileExists(FileSystem.CurDir() & "\Config\SD1.config") = True Then
            ' Background mode starts the sound and returns at once, so loading does not wait for
            ' playback.
            My.Computer.Audio.Play(My.Resources.SDSound, AudioPlayMode.Background)
            Try
                ' Each assignment rereads the whole file and takes one line by index. For example,
                ' a file with 5 lines sets CP1 to CP5, then indices 5 to 18 throw and are caught,
                ' so CP6 to CP19 keep their previous values. A line that cannot be converted to
                ' the control's Value type also throws, and the empty Catch leaves only that
                ' control unchanged.
                CP1.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD1.config")(0)
            Catch ex As Exception

            End Try
            Try
                CP2.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD1.config")(1)
            Catch ex As Exception

            End Try
            Try
                CP3.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD1.config")(2)
            Catch ex As Exception

            End Try
            Try
                CP4.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD1.config")(3)
            Catch ex As Exception

            End Try
            Try
                CP5.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD1.config")(4)
            Catch ex As Exception

            End Try

            Try
                CP6.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD1.config")(5)
            Catch ex As Exception

            End Try
            ' CP7 onward are loaded whether or not Liberar has enabled them yet.
            Try
                CP7.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD1.config")(6)
            Catch ex As Exception

            End Try
            Try
                CP8.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD1.config")(7)
            Catch ex As Exception

            End Try

            Try
                CP9.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD1.config")(8)
            Catch ex As Exception

            End Try

            Try
                CP10.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD1.config")(9)
            Catch ex As Exception

            End Try
            Try
                CP11.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD1.config")(10)
            Catch ex As Exception

            End Try
            Try
                CP12.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD1.config")(11)
            Catch ex As Exception

            End Try
            Try
                CP13.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD1.config")(12)
            Catch ex As Exception

            End Try
            Try
                CP14.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD1.config")(13)
            Catch ex As Exception

            End Try
            Try
                CP15.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD1.config")(14)
            Catch ex As Exception

            End Try
            Try
                CP16.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD1.config")(15)
            Catch ex As Exception

            End Try
            Try
                CP17.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD1.config")(16)
            Catch ex As Exception

            End Try
            Try
                CP18.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD1.config")(17)
            Catch ex As Exception

            End Try
            Try
                CP19.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD1.config")(18)
            Catch ex As Exception

            End Try
        Else
            ' msgalerta is True only while the modal box is open and is reset as soon as the user
            ' closes it.
            msgalerta = True
            MsgBox("Para utilizar la Selección Directa, primero debes configurarla desde la opción correspondiente en el menú de Personalización.", MsgBoxStyle.Exclamation, "Falta Configuración")
            msgalerta = False
        End If
    End Function
    ''' <summary>
    ''' Same steps as CargarSD1, but it reads SD2.config and its warning text does not mention the
    ''' Personalización menu.
    ''' </summary>
    Public Function CargarSD2()
        If My.Computer.FileSystem.FileExists(FileSystem.CurDir() & "\Config\SD2.config") = True Then
            My.Computer.Audio.Play(My.Resources.SDSound, AudioPlayMode.Background)
            Try
                ' Same per-line rule as in CargarSD1: a missing line or a value that cannot be
                ' converted is skipped, and that control keeps its current value.
                CP1.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD2.config")(0)
            Catch ex As Exception

            End Try
            Try
                CP2.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD2.config")(1)
            Catch ex As Exception

            End Try
            Try
                CP3.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD2.config")(2)
            Catch ex As Exception

            End Try
            Try
                CP4.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD2.config")(3)
            Catch ex As Exception

            End Try
            Try
                CP5.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD2.config")(4)
            Catch ex As Exception

            End Try

            Try
                CP6.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD2.config")(5)
            Catch ex As Exception

            End Try
            Try
                CP7.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD2.config")(6)
            Catch ex As Exception

            End Try
            Try
                CP8.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD2.config")(7)
            Catch ex As Exception

            End Try

            Try
                CP9.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD2.config")(8)
            Catch ex As Exception

            End Try

            Try
                CP10.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD2.config")(9)
            Catch ex As Exception

            End Try
            Try
                CP11.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD2.config")(10)
            Catch ex As Exception

            End Try
            Try
                CP12.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD2.config")(11)
            Catch ex As Exception

            End Try
            Try
                CP13.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD2.config")(12)
            Catch ex As Exception

            End Try
            Try
                CP14.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD2.config")(13)
            Catch ex As Exception

            End Try
            Try
                CP15.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD2.config")(14)
            Catch ex As Exception

            End Try
            Try
                CP16.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD2.config")(15)
            Catch ex As Exception

            End Try
            Try
                CP17.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD2.config")(16)
            Catch ex As Exception

            End Try
            Try
                CP18.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD2.config")(17)
            Catch ex As Exception

            End Try
            Try
                CP19.Value = IO.File.ReadAllLines(FileSystem.CurDir() & "\Config\SD2.config")(18)
            Catch ex As Exception

            End Try
        Else
            ' As in CargarSD1, the flag brackets only the modal message box.
            msgalerta = True
            MsgBox("Para utilizar la Selección Directa, primero debes configurarla desde la opción correspondiente.", MsgBoxStyle.Exclamation, "Falta Configuración")
            msgalerta = False
        End If
    End Function
End Class
