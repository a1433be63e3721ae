' Loads saved quantities into the controls CP1 to CP19, opens a Form7 child window for the next
' step, and checks the invoice texts and quantities before invoicing. CargarSD3 copies SD3.config,
' under the current directory, into the controls line by line. Siguiente turns the form into an
' MDI container and disables the main controls while Form7 is shown. PreFacturar validates
' Textos.txt and requires a non-zero quantity before calling Facturar. The form fields msgalerta,
' ventanaalerta, proximo and ventanaproximo record when a warning or the child window is open.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Function CargarSD3()
        ' The path is built from CurDir, so it follows the process's current directory rather than
        ' the executable's folder.
        If My.Computer.FileSystem.FileExists(CurDir() + "\Config\SD3.config") Then
            ' Background mode returns at once, so the values load while the sound plays.
            My.Computer.Audio.Play(My.Resources.SDSound, AudioPlayMode.Background)
            ' Each assignment has its own Try, so a file with fewer than nineteen lines, or a line
            ' the control rejects, skips only that control and leaves its value unchanged.
            ' Zero-based line i goes to CP(i+1), so line index 4 fills CP5. The whole file is read
            ' again for every control.
            Try
                ' The text line is converted to the type of Value on assignment. Text that fails
                ' to convert throws, and the empty Catch swallows it.
                CP1.Value = File.ReadAllLines(CurDir() + "\Config\SD3.config")(0)
            Catch ex As Exception
            End Try
            Try
                CP2.Value = File.ReadAllLines(CurDir() + "\Config\SD3.config")(1)
            Catch ex As Exception
            End Try
            Try
                CP3.Value = File.ReadAllLines(CurDir() + "\Config\SD3.config")(2)
            Catch ex As Exception
            End Try
            Try
                CP4.Value = File.ReadAllLines(CurDir() + "\Config\SD3.config")(3)
            Catch ex As Exception
            End Try
            Try
                CP5.Value = File.ReadAllLines(CurDir() + "\Config\SD3.config")(4)
            Catch ex As Exception
            End Try
            Try
                CP6.Value = File.ReadAllLines(CurDir() + "\Config\SD3.config")(5)
            Catch ex As Exception
            End Try
            Try
                CP7.Value = File.ReadAllLines(CurDir() + "\Config\SD3.config")(6)
            Catch ex As Exception
            End Try
            Try
                CP8.Value = File.ReadAllLines(CurDir() + "\Config\SD3.config")(7)
            Catch ex As Exception
            End Try
            Try
                CP9.Value = File.ReadAllLines(CurDir() + "\Config\SD3.config")(8)
            Catch ex As Exception
            End Try
            Try
                CP10.Value = File.ReadAllLines(CurDir() + "\Config\SD3.config")(9)
            Catch ex As Exception
            End Try
            Try
                CP11.Value = File.ReadAllLines(CurDir() + "\Config\SD3.config")(10)
            Catch ex As Exception
            End Try
            Try
                CP12.Value = File.ReadAllLines(CurDir() + "\Config\SD3.config")(11)
            Catch ex As Exception
            End Try
            Try
                CP13.Value = File.ReadAllLines(CurDir() + "\Config\SD3.config")(12)
            Catch ex As Exception
            End Try
            Try
                CP14.Value = File.ReadAllLines(CurDir() + "\Config\SD3.config")(13)
            Catch ex As Exception
            End Try
            Try
                CP15.Value = File.ReadAllLines(CurDir() + "\Config\SD3.config")(14)
            Catch ex As Exception
            End Try
            Try
                CP16.Value = File.ReadAllLines(CurDir() + "\Config\SD3.config")(15)
            Catch ex As Exception
            End Try
            Try
                CP17.Value = File.ReadAllLines(CurDir() + "\Config\SD3.config")(16)
            Catch ex As Exception
            End Try
            Try
                CP18.Value = File.ReadAllLines(CurDir() + "\Config\SD3.config")(17)
            Catch ex As Exception
            End Try
            Try
                CP19.Value = File.ReadAllLines(CurDir() + "\Config\SD3.config")(18)
            Catch ex As Exception
            End Try
        Else
            ' msgalerta stays True only while this modal warning is open. It is cleared as soon as
            ' the user closes it.
            msgalerta = True
            MsgBox("Para utilizar la Selección Directa, primero debes configurarla desde la opción correspondiente.", MsgBoxStyle.Exclamation, "Falta Configuración")
            msgalerta = False
        End If
    End Function

    Public Function Siguiente()
        ' Form7 opens only when proximo is set and ventanaproximo shows no child already open.
        ' Setting ventanaproximo at once blocks a second Form7.
        If proximo = True And ventanaproximo = False Then
            ventanaproximo = True
            enmenu = True
            ' Turning on IsMdiContainer adds an MdiClient control with its own background. The
            ' loop repaints it in the form's colour so the form keeps its look.
            IsMdiContainer = True
            For Each ctl As Control In Me.Controls
                If TypeOf ctl Is MdiClient Then
                    ctl.BackColor = Me.BackColor
                End If
            Next
            Dim nF As New Form7
            nF.MdiParent = Me
            nF.Show()
            ' Disabling the layout, buttons and menu stops the selection from changing while Form7
            ' is open.
            TableLayoutPanel2.Enabled = False
            Button2.Visible = False
            Button1.Visible = False
            MenuStrip1.Enabled = False
        End If
    End Function

    Public Function PreFacturar()
        ' The relative "Textos" path resolves against the current directory, the same folder the
        ' file path uses. A file with fewer than three lines counts as missing.
        If My.Computer.FileSystem.DirectoryExists("Textos") And My.Computer.FileSystem.FileExists(CurDir() + "/Textos/Textos.txt") = True AndAlso File.ReadAllLines(CurDir() + "/Textos/Textos.txt").Length >= 3 Then
            ' The first three lines are the header, the footer and the payment text, in that
            ' order.
            textotemp = File.ReadAllLines(CurDir() + "/Textos/Textos.txt")(0)
            ' Each text is read with a fresh ReadAllLines call on the same file.
            textotemp2 = File.ReadAllLines(CurDir() + "/Textos/Textos.txt")(1)
            textotemp3 = File.ReadAllLines(CurDir() + "/Textos/Textos.txt")(2)
            ' All three texts must be non-empty and must not start with a space. For example, "
            ' Gracias" as the footer is rejected, and no invoice is made.
            If textotemp = "" Or textotemp.StartsWith(" ") = True Or textotemp2 = "" Or textotemp2.StartsWith(" ") = True Or textotemp3 = "" Or textotemp3.StartsWith(" ") = True Then
                MsgBox("El texto del comienzo / final de la factura o del detalle del pago total contiene caracteres inválidos, por favor verifica que no comiencen con un espacio o que los mismos no estén en blanco." + vbCr + "Una vez solucionado esto, intenta de nuevo facturar.", MsgBoxStyle.Exclamation, "Se necesita atención")
            Else
                ' Invoicing goes ahead if any control is non-zero. For example, only CP19 at 2
                ' still calls Facturar.
                If CP1.Value <> 0 Or CP2.Value <> 0 Or CP3.Value <> 0 Or CP4.Value <> 0 Or CP5.Value <> 0 Or CP6.Value <> 0 Or CP7.Value <> 0 Or CP8.Value <> 0 Or CP9.Value <> 0 Or CP10.Value <> 0 Or CP11.Value <> 0 Or CP12.Value <> 0 Or CP13.Value <> 0 Or CP14.Value <> 0 Or CP15.Value <> 0 Or CP16.Value <> 0 Or CP17.Value <> 0 Or CP17.Value <> 0 Or CP18.Value <> 0 Or CP19.Value <> 0 Then
                    Facturar()
                Else
                    ' ventanaalerta stops a second copy of this warning from stacking while the
                    ' first is still open.
                    If ventanaalerta = False Then
                        ventanaalerta = True
                        MsgBox("Para generar una Factura, por favor selecciona al menos 1 unidad de algún producto de la lista.", MsgBoxStyle.Exclamation, "Se necesita seleccionar una cantidad.")
                        ventanaalerta = False
                    End If
                End If
            End If
        Else
            ' This message also appears when the folder exists but Textos.txt has fewer than three
            ' lines.
            MsgBox("No se ha podido encontrar el Directorio o el archivo de Texto con la informacíón para generar Factura, por favor, vé a Personalización y escribe los textos que quieras utilizar.", MsgBoxStyle.Exclamation, "Se necesita Configuración")
        End If
    End Function

End Class
