' Fills a grid of 57 CP controls from three line-based config files and, on load, switches Form11
' and Form1 into the layout for this view. Row n of controls (CPn_1, CPn_2, CPn_3) takes line n-1
' of SD1, SD2 and SD3, so each file holds one column of 19 values. Form10_Load runs Inicializar
' first, then Cargar, then adjusts the other forms' buttons, menu and panels. Every read and every
' cross-form change sits in a Try with an empty Catch, so a failure leaves earlier state in place
' and shows no message.
Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared without As, this Function is typed Object and never sets a result, so callers get
    ''' Nothing. Each assignment calls ReadAllLines again and indexes one line, so each file is read
    ''' 19 times per call, and a change to a file between reads would be seen by later rows.
    ''' </summary>
    Public Function Cargar()
        Try
            ' CurDir() is the process's current working directory at call time, not necessarily
            ' the executable's folder, so the Config folder is looked up relative to it. The line
            ' string reaches Value through implicit conversion. If the file is missing or the
            ' conversion fails, the Catch swallows the error and CP1_1 keeps its prior value.
            CP1_1.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD1.config")(0)
        Catch ex As Exception
        End Try
        Try
            ' Each Try covers one control, so a failure here does not stop the reads that follow.
            CP1_2.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD2.config")(0)
        Catch ex As Exception
        End Try
        Try
            CP1_3.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD3.config")(0)
        Catch ex As Exception
        End Try
        Try
            ' Index 1 is the second line of SD1. Row n always uses index n-1, and the _1/_2/_3
            ' suffix picks SD1/SD2/SD3.
            CP2_1.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD1.config")(1)
        Catch ex As Exception
        End Try
        Try
            CP2_2.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD2.config")(1)
        Catch ex As Exception
        End Try
        Try
            CP2_3.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD3.config")(1)
        Catch ex As Exception
        End Try
        Try
            CP3_1.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD1.config")(2)
        Catch ex As Exception
        End Try
        Try
            CP3_2.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD2.config")(2)
        Catch ex As Exception
        End Try
        Try
            CP3_3.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD3.config")(2)
        Catch ex As Exception
        End Try
        Try
            CP4_1.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD1.config")(3)
        Catch ex As Exception
        End Try
        Try
            CP4_2.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD2.config")(3)
        Catch ex As Exception
        End Try
        Try
            CP4_3.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD3.config")(3)
        Catch ex As Exception
        End Try
        Try
            CP5_1.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD1.config")(4)
        Catch ex As Exception
        End Try
        Try
            CP5_2.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD2.config")(4)
        Catch ex As Exception
        End Try
        Try
            CP5_3.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD3.config")(4)
        Catch ex As Exception
        End Try
        Try
            CP6_1.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD1.config")(5)
        Catch ex As Exception
        End Try
        Try
            CP6_2.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD2.config")(5)
        Catch ex As Exception
        End Try
        Try
            CP6_3.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD3.config")(5)
        Catch ex As Exception
        End Try
        Try
            CP7_1.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD1.config")(6)
        Catch ex As Exception
        End Try
        Try
            ' Example: if SD2.config has only 5 lines (indices 0 to 4), index 6 throws
            ' IndexOutOfRangeException. CP7_2 then keeps whatever it held, while CP7_1 and CP7_3
            ' still load from their own files.
            CP7_2.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD2.config")(6)
        Catch ex As Exception
        End Try
        Try
            CP7_3.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD3.config")(6)
        Catch ex As Exception
        End Try
        Try
            CP8_1.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD1.config")(7)
        Catch ex As Exception
        End Try
        Try
            CP8_2.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD2.config")(7)
        Catch ex As Exception
        End Try
        Try
            CP8_3.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD3.config")(7)
        Catch ex As Exception
        End Try
        Try
            CP9_1.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD1.config")(8)
        Catch ex As Exception
        End Try
        Try
            CP9_2.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD2.config")(8)
        Catch ex As Exception
        End Try
        Try
            CP9_3.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD3.config")(8)
        Catch ex As Exception
        End Try
        Try
            CP10_1.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD1.config")(9)
        Catch ex As Exception
        End Try
        Try
            CP10_2.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD2.config")(9)
        Catch ex As Exception
        End Try
        Try
            CP10_3.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD3.config")(9)
        Catch ex As Exception
        End Try
        Try
            CP11_1.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD1.config")(10)
        Catch ex As Exception
        End Try
        Try
            CP11_2.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD2.config")(10)
        Catch ex As Exception
        End Try
        Try
            CP11_3.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD3.config")(10)
        Catch ex As Exception
        End Try
        Try
            CP12_1.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD1.config")(11)
        Catch ex As Exception
        End Try
        Try
            CP12_2.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD2.config")(11)
        Catch ex As Exception
        End Try
        Try
            CP12_3.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD3.config")(11)
        Catch ex As Exception
        End Try
        Try
            CP13_1.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD1.config")(12)
        Catch ex As Exception
        End Try
        Try
            CP13_2.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD2.config")(12)
        Catch ex As Exception
        End Try
        Try
            CP13_3.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD3.config")(12)
        Catch ex As Exception
        End Try
        Try
            CP14_1.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD1.config")(13)
        Catch ex As Exception
        End Try
        Try
            CP14_2.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD2.config")(13)
        Catch ex As Exception
        End Try
        Try
            CP14_3.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD3.config")(13)
        Catch ex As Exception
        End Try
        Try
            CP15_1.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD1.config")(14)
        Catch ex As Exception
        End Try
        Try
            CP15_2.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD2.config")(14)
        Catch ex As Exception
        End Try
        Try
            CP15_3.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD3.config")(14)
        Catch ex As Exception
        End Try
        Try
            CP16_1.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD1.config")(15)
        Catch ex As Exception
        End Try
        Try
            CP16_2.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD2.config")(15)
        Catch ex As Exception
        End Try
        Try
            CP16_3.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD3.config")(15)
        Catch ex As Exception
        End Try
        Try
            CP17_1.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD1.config")(16)
        Catch ex As Exception
        End Try
        Try
            CP17_2.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD2.config")(16)
        Catch ex As Exception
        End Try
        Try
            CP17_3.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD3.config")(16)
        Catch ex As Exception
        End Try
        Try
            CP18_1.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD1.config")(17)
        Catch ex As Exception
        End Try
        Try
            CP18_2.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD2.config")(17)
        Catch ex As Exception
        End Try
        Try
            CP18_3.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD3.config")(17)
        Catch ex As Exception
        End Try
        Try
            CP19_1.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD1.config")(18)
        Catch ex As Exception
        End Try
        Try
            CP19_2.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD2.config")(18)
        Catch ex As Exception
        End Try
        Try
            ' Index 18 is the 19th line and the last one read. Any lines after it in any of the
            ' three files are ignored.
            CP19_3.Value = System.IO.File.ReadAllLines(CurDir() & "\Config\SD3.config")(18)
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Handles Paint for TableLayoutPanel2 without adding any drawing.
    ''' </summary>
    Private Sub TableLayoutPanel2_Paint(sender As Object, e As PaintEventArgs) Handles TableLayoutPanel2.Paint

    End Sub
    ''' <summary>
    ''' Runs when the form first loads. Cargar comes after Inicializar, so any value read from the
    ''' files replaces whatever the controls held after initialization.
    ''' </summary>
    Private Sub Form10_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
        Cargar()
        Try
            ' My.Forms.Form11 is the project's default instance of Form11, created on first access
            ' if none exists. These lines therefore change that instance, not any separately
            ' created Form11.
            My.Forms.Form11.Button2.Enabled = True
            ' Button4 gets this view's label and, at the next lines, a dark gray back color of
            ' (24,24,24). Button1 and Button2 are enabled.
            My.Forms.Form11.Button4.Text = "Selección Directa"
            My.Forms.Form11.Button1.Enabled = True
            My.Forms.Form11.Button1.Text = "Textos y Comandos Rápidos"
            My.Forms.Form11.Button4.BackColor = Color.FromArgb(24, 24, 24)
            ' Form1 stops being an MDI container and shows its table, buttons and menu strip. If
            ' any earlier statement in this Try throws, these and all later steps are skipped
            ' silently.
            My.Forms.Form1.IsMdiContainer = False
            My.Forms.Form1.TableLayoutPanel2.Visible = True
            My.Forms.Form1.Button1.Visible = True
            My.Forms.Form1.Button2.Visible = True
            My.Forms.Form1.MenuStrip1.Visible = True
            ' paneltemp is declared outside this file. True shows Form1.Panel, and False hides it.
            If paneltemp = True Then
                My.Forms.Form1.Panel.Visible = True
            Else
                My.Forms.Form1.Panel.Visible = False
            End If

        Catch ex As Exception
        End Try
    End Sub
End Class
