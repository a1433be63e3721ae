' Builds a sales invoice from up to nineteen product rows on the form, each row made of a name
' control (ProductoN), a unit price text (PPN) and a quantity control (CPN). Facturar works in two
' passes. First, for each row whose marker file Productos/ProductoN.txt exists under the current
' directory, it test-multiplies price by quantity, and it raises the row's prN flag with a message
' if the price text cannot be read as a number. Only when no flag is raised does the second pass
' build one text line per row with a non-zero quantity, add up the subtotals, and wrap the result
' in phrases taken from Textos/Textos.txt. The finished text goes to the clipboard and the total
' goes to pagar, while proximo records whether an invoice was produced.
Imports System.IO
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Security.AccessControl

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The function has no As clause and no Return statement, so it yields Nothing, and callers
    ''' learn the outcome only through the form fields and controls it sets: proximo, pagar.Text,
    ''' Panel, the clipboard and the totalN, PrecioN and preciof values. All of this state lives in
    ''' the form, so values from an earlier call stay in place until this function overwrites them.
    ''' </summary>
    Function Facturar() ' esta funcion facturará el contenido que hay en cada Painel.
        ' CurDir() is the process's current working directory, not necessarily the executable's
        ' folder, so the marker files are found relative to wherever the program is running from.
        ' When the file is absent, the row is skipped in this pass and pr1 keeps whatever value it
        ' had from a previous call.
        If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto1.txt") Then
            Try
                ' The flag is cleared before the attempt so that a row whose price has been
                ' corrected since the last call no longer blocks the invoice. Only the Catch below
                ' sets it again.
                pr1 = False

                total1 = PP1.Text * Convert.ToDouble(CP1.Value)
            Catch ex As Exception
                ' Marks this row as blocking, and the combined flag check further down then
                ' cancels the whole invoice.
                pr1 = True
                ' Each bad row shows its own message box, so several bad prices produce several
                ' boxes in row order before the single cancellation notice at the end.
                MsgBox("No se ha podido generar la factura debido a que el valor de venta del Producto: " & vbCr & "-> " & Producto1.Text & vbCr & "Es nulo o no tiene un valor asignado. Por favor, verifica esto para continuar. ", MsgBoxStyle.Critical, "Problema de precio de Venta")


            End Try

        End If


        If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto2.txt") Then  'buscar un archivo que indique que el producto existe, sino es nulo pasará por alto esta funcion y viceversa.
            Try
                pr2 = False

                total2 = PP2.Text * Convert.ToDouble(CP2.Value)

            Catch ex As Exception
                MsgBox("No se ha podido generar la factura debido a que el valor de venta del Producto: " & vbCr & "-> " & Producto2.Text & vbCr & "Es nulo o no tiene un valor asignado. Por favor, verifica esto para continuar. ", MsgBoxStyle.Critical, "Problema de precio de Venta")
                pr2 = True
            End Try


        End If

        If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto3.txt") Then
            Try
                pr3 = False

                total3 = PP3.Text * Convert.ToDouble(CP3.Value)

            Catch ex As Exception
                MsgBox("No se ha podido generar la factura debido a que el valor de venta del Producto: " & vbCr & "-> " & Producto3.Text & vbCr & "Es nulo o no tiene un valor asignado. Por favor, verifica esto para continuar. ", MsgBoxStyle.Critical, "Problema de precio de Venta")
                ' Rows 3, 5, 7, 11, 12, 13 and 14 also set the form's problema field when their
                ' price fails, while the other rows set only their own prN flag.
                problema = True
                pr3 = True
            End Try

        End If
        If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto4.txt") Then
            Try
                pr4 = False

                total4 = PP4.Text * Convert.ToDouble(CP4.Value)

            Catch ex As Exception
                MsgBox("No se ha podido generar la factura debido a que el valor de venta del Producto: " & vbCr & "-> " & Producto4.Text & vbCr & "Es nulo o no tiene un valor asignado. Por favor, verifica esto para continuar. ", MsgBoxStyle.Critical, "Problema de precio de Venta")

                pr4 = True
            End Try

        End If
        If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto5.txt") Then

            Try
                pr5 = False

                total5 = PP5.Text * Convert.ToDouble(CP5.Value)

            Catch ex As Exception
                MsgBox("No se ha podido generar la factura debido a que el valor de venta del Producto: " & vbCr & "-> " & Producto5.Text & vbCr & "Es nulo o no tiene un valor asignado. Por favor, verifica esto para continuar. ", MsgBoxStyle.Critical, "Problema de precio de Venta")
                problema = True
                pr5 = True
            End Try

        End If
        If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto6.txt") Then

            Try
                pr6 = False

                total6 = PP6.Text * Convert.ToDouble(CP6.Value)

            Catch ex As Exception
                MsgBox("No se ha podido generar la factura debido a que el valor de venta del Producto: " & vbCr & "-> " & Producto6.Text & vbCr & "Es nulo o no tiene un valor asignado. Por favor, verifica esto para continuar. ", MsgBoxStyle.Critical, "Problema de precio de Venta")
                pr6 = True
            End Try


        End If
        If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto7.txt") Then
            Try
                pr7 = False

                total7 = PP7.Text * Convert.ToDouble(CP7.Value)

            Catch ex As Exception
                MsgBox("No se ha podido generar la factura debido a que el valor de venta del Producto: " & vbCr & "-> " & Producto7.Text & vbCr & "Es nulo o no tiene un valor asignado. Por favor, verifica esto para continuar. ", MsgBoxStyle.Critical, "Problema de precio de Venta")
                problema = True
                pr7 = True
            End Try


        End If
        If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto8.txt") Then
            Try
                pr8 = False

                total8 = PP8.Text * Convert.ToDouble(CP8.Value)

            Catch ex As Exception
                MsgBox("No se ha podido generar la factura debido a que el valor de venta del Producto: " & vbCr & "-> " & Producto8.Text & vbCr & "Es nulo o no tiene un valor asignado. Por favor, verifica esto para continuar. ", MsgBoxStyle.Critical, "Problema de precio de Venta")
                pr8 = True
            End Try

        End If
        If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto9.txt") Then
            Try
                pr9 = False

                total9 = PP9.Text * Convert.ToDouble(CP9.Value)

            Catch ex As Exception
                MsgBox("No se ha podido generar la factura debido a que el valor de venta del Producto: " & vbCr & "-> " & Producto9.Text & vbCr & "Es nulo o no tiene un valor asignado. Por favor, verifica esto para continuar. ", MsgBoxStyle.Critical, "Problema de precio de Venta")
                pr9 = True
            End Try


        End If
        If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto10.txt") Then
            Try
                pr10 = False

                total10 = PP10.Text * Convert.ToDouble(CP10.Value)

            Catch ex As Exception
                MsgBox("No se ha podido generar la factura debido a que el valor de venta del Producto: " & vbCr & "-> " & Producto10.Text & vbCr & "Es nulo o no tiene un valor asignado. Por favor, verifica esto para continuar. ", MsgBoxStyle.Critical, "Problema de precio de Venta")
                pr10 = True
            End Try


        End If
        If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto11.txt") Then
            Try
                pr11 = False

                total11 = PP11.Text * Convert.ToDouble(CP11.Value)

            Catch ex As Exception
                MsgBox("No se ha podido generar la factura debido a que el valor de venta del Producto: " & vbCr & "-> " & Producto11.Text & vbCr & "Es nulo o no tiene un valor asignado. Por favor, verifica esto para continuar. ", MsgBoxStyle.Critical, "Problema de precio de Venta")
                problema = True
                pr11 = True
            End Try


        End If
        If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto12.txt") Then
            Try
                pr12 = False

                total12 = PP12.Text * Convert.ToDouble(CP12.Value)

            Catch ex As Exception
                MsgBox("No se ha podido generar la factura debido a que el valor de venta del Producto: " & vbCr & "-> " & Producto12.Text & vbCr & "Es nulo o no tiene un valor asignado. Por favor, verifica esto para continuar. ", MsgBoxStyle.Critical, "Problema de precio de Venta")
                problema = True
                pr12 = True
            End Try

        End If
        If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto13.txt") Then
            Try
                pr13 = False
                total13 = PP13.Text * Convert.ToDouble(CP13.Value)
            Catch ex As Exception
                MsgBox("No se ha podido generar la factura debido a que el valor de venta del Producto: " & vbCr & "-> " & Producto13.Text & vbCr & "Es nulo o no tiene un valor asignado. Por favor, verifica esto para continuar. ", MsgBoxStyle.Critical, "Problema de precio de Venta")
                problema = True
                pr13 = True
            End Try
        End If
        If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto14.txt") Then
            Try
                pr14 = False
                total14 = PP14.Text * Convert.ToDouble(CP14.Value)
            Catch ex As Exception
                MsgBox("No se ha podido generar la factura debido a que el valor de venta del Producto: " & vbCr & "-> " & Producto14.Text & vbCr & "Es nulo o no tiene un valor asignado. Por favor, verifica esto para continuar. ", MsgBoxStyle.Critical, "Problema de precio de Venta")
                problema = True
                pr14 = True
            End Try

        End If
        If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto15.txt") Then
            Try
                pr15 = False
                total15 = PP15.Text * Convert.ToDouble(CP15.Value)
            Catch ex As Exception
                MsgBox("No se ha podido generar la factura debido a que el valor de venta del Producto: " & vbCr & "-> " & Producto15.Text & vbCr & "Es nulo o no tiene un valor asignado. Por favor, verifica esto para continuar. ", MsgBoxStyle.Critical, "Problema de precio de Venta")
                pr15 = True
            End Try


        End If
        If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto16.txt") Then

            Try
                pr16 = False
                total16 = PP16.Text * Convert.ToDouble(CP16.Value)
            Catch ex As Exception
                MsgBox("No se ha podido generar la factura debido a que el valor de venta del Producto: " & vbCr & "-> " & Producto16.Text & vbCr & "Es nulo o no tiene un valor asignado. Por favor, verifica esto para continuar. ", MsgBoxStyle.Critical, "Problema de precio de Venta")
                pr16 = True
            End Try


        End If
        If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto17.txt") Then

            Try
                pr17 = False
                total17 = PP17.Text * Convert.ToDouble(CP17.Value)
            Catch ex As Exception
                MsgBox("No se ha podido generar la factura debido a que el valor de venta del Producto: " & vbCr & "-> " & Producto17.Text & vbCr & "Es nulo o no tiene un valor asignado. Por favor, verifica esto para continuar. ", MsgBoxStyle.Critical, "Problema de precio de Venta")
                pr17 = True
            End Try

        End If
        If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto18.txt") Then

            Try
                pr18 = False
                total18 = PP18.Text * Convert.ToDouble(CP18.Value)
            Catch ex As Exception
                MsgBox("No se ha podido generar la factura debido a que el valor de venta del Producto: " & vbCr & "-> " & Producto18.Text & vbCr & "Es nulo o no tiene un valor asignado. Por favor, verifica esto para continuar. ", MsgBoxStyle.Critical, "Problema de precio de Venta")
                pr18 = True
            End Try


        End If
        ' Row 19 is the last of a fixed set of nineteen. A new product row needs its own block in
        ' this pass, a flag in the combined check, a block in the second pass, and a term in both
        ' the sum and the invoice text.
        If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto19.txt") Then
            Try
                pr19 = False
                total19 = PP19.Text * Convert.ToDouble(CP19.Value)
            Catch ex As Exception
                MsgBox("No se ha podido generar la factura debido a que el valor de venta del Producto: " & vbCr & "-> " & Producto19.Text & vbCr & "Es nulo o no tiene un valor asignado. Por favor, verifica esto para continuar. ", MsgBoxStyle.Critical, "Problema de precio de Venta")
                pr19 = True
            End Try

        End If

        ' The invoice goes ahead only when every row's flag is False. A flag left True by an
        ' earlier call for a row whose marker file has since disappeared still blocks the invoice,
        ' because the first pass only clears a flag when that row's file exists.
        If pr1 = False And pr2 = False And pr2 = False And pr3 = False And pr4 = False And pr5 = False And pr6 = False And pr7 = False And pr8 = False And pr9 = False And pr10 = False And pr11 = False And pr12 = False And pr13 = False And pr14 = False And pr15 = False And pr16 = False And pr17 = False And pr18 = False And pr19 = False Then
            ' From here every row is visited whether or not its marker file exists. A row appears
            ' on the invoice only when its quantity is non-zero, so a zero quantity leaves it out
            ' of both the text and the total.
            If CP1.Value <> 0 Then
                ' Builds the row's invoice line. For example, quantity 3, name Pan and price text
                ' 20 give "[x3] Pan ($20 c/u) = $60 | ". The price is echoed exactly as typed,
                ' while the subtotal is a Double turned into text with the current culture's
                ' number formatting. The trailing " | " lets the row lines be joined one after
                ' another without further separators.
                total1 = "[x" & CP1.Value & "] " & Producto1.Text & " ($" & PP1.Text & " c/u)" & " = $" & Convert.ToDouble(CP1.Value) * PP1.Text & " | "
                ' The same subtotal is also kept as a number, because the line in total1 is now
                ' text and cannot take part in the sum.
                Precio1 = Convert.ToDouble(CP1.Value) * PP1.Text
            Else
                ' The quantity is already zero on this branch, and the row contributes an empty
                ' line and a zero subtotal.
                CP1.Value = 0
                ' Clearing the text keeps the first pass's check value, or a line left over from a
                ' previous call, out of the invoice text.
                total1 = ""
                ' Zeroed so that a subtotal from a previous call is not added into preciof.
                Precio1 = 0
            End If

            ' Rows 2 to 19 repeat the pattern of row 1, each with its own quantity, name and price
            ' controls and its own totalN and PrecioN fields.
            If CP2.Value <> 0 Then
                total2 = "[x" & CP2.Value & "] " & Producto2.Text & " ($" & PP2.Text & " c/u)" & " = $" & Convert.ToDouble(CP2.Value) * PP2.Text & " | "
                Precio2 = Convert.ToDouble(CP2.Value) * PP2.Text
            Else
                CP2.Value = 0
                total2 = ""
                Precio2 = 0
            End If
            If CP3.Value <> 0 Then
                total3 = "[x" & CP3.Value & "] " & Producto3.Text & " ($" & PP3.Text & " c/u)" & " = $" & Convert.ToDouble(CP3.Value) * PP3.Text & " | "
                Precio3 = Convert.ToDouble(CP3.Value) * PP3.Text
            Else
                CP3.Value = 0
                total3 = ""
                Precio3 = 0
            End If
            If CP4.Value <> 0 Then
                total4 = "[x" & CP4.Value & "] " & Producto4.Text & " ($" & PP4.Text & " c/u)" & " = $" & Convert.ToDouble(CP4.Value) * PP4.Text & " | "
                Precio4 = Convert.ToDouble(CP4.Value) * PP4.Text
            Else
                CP4.Value = 0
                total4 = ""
                Precio4 = 0
            End If
            If CP5.Value <> 0 Then
                total5 = "[x" & CP5.Value & "] " & Producto5.Text & " ($" & PP5.Text & " c/u)" & " = $" & Convert.ToDouble(CP5.Value) * PP5.Text & " | "
                Precio5 = Convert.ToDouble(CP5.Value) * PP5.Text
            Else
                CP5.Value = 0
                total5 = ""
                Precio5 = 0
            End If
            If CP6.Value <> 0 Then
                total6 = "[x" & CP6.Value & "] " & Producto6.Text & " ($" & PP6.Text & " c/u)" & " = $" & Convert.ToDouble(CP6.Value) * PP6.Text & " | "
                Precio6 = Convert.ToDouble(CP6.Value) * PP6.Text
            Else
                CP6.Value = 0
                total6 = ""
                Precio6 = 0
            End If
            If CP7.Value <> 0 Then
                total7 = "[x" & CP7.Value & "] " & Producto7.Text & " ($" & PP7.Text & " c/u)" & " = $" & Convert.ToDouble(CP7.Value) * PP7.Text & " | "
                Precio7 = Convert.ToDouble(CP7.Value) * PP7.Text
            Else
                CP7.Value = 0
                total7 = ""
                Precio7 = 0
            End If
            If CP8.Value <> 0 Then
                total8 = "[x" & CP8.Value & "] " & Producto8.Text & " ($" & PP8.Text & " c/u)" & " = $" & Convert.ToDouble(CP8.Value) * PP8.Text & " | "
                Precio8 = Convert.ToDouble(CP8.Value) * PP8.Text
            Else
                CP8.Value = 0
                total8 = ""
                Precio8 = 0
            End If
            If CP9.Value <> 0 Then
                total9 = "[x" & CP9.Value & "] " & Producto9.Text & " ($" & PP9.Text & " c/u)" & " = $" & Convert.ToDouble(CP9.Value) * PP9.Text & " | "
                Precio9 = Convert.ToDouble(CP9.Value) * PP9.Text
            Else
                CP9.Value = 0
                total9 = ""
                Precio9 = 0
            End If
            If CP10.Value <> 0 Then
                total10 = "[x" & CP10.Value & "] " & Producto10.Text & " ($" & PP10.Text & " c/u)" & " = $" & Convert.ToDouble(CP10.Value) * PP10.Text & " | "
                Precio10 = Convert.ToDouble(CP10.Value) * PP10.Text
            Else
                CP10.Value = 0
                total10 = ""
                Precio10 = 0
            End If
            If CP11.Value <> 0 Then
                total11 = "[x" & CP11.Value & "] " & Producto11.Text & " ($" & PP11.Text & " c/u)" & " = $" & Convert.ToDouble(CP11.Value) * PP11.Text & " | "
                Precio11 = Convert.ToDouble(CP11.Value) * PP11.Text
            Else
                CP11.Value = 0
                total11 = ""
                Precio11 = 0
            End If
            If CP12.Value <> 0 Then
                total12 = "[x" & CP12.Value & "] " & Producto12.Text & " ($" & PP12.Text & " c/u)" & " = $" & Convert.ToDouble(CP12.Value) * PP12.Text & " | "
                Precio12 = Convert.ToDouble(CP12.Value) * PP12.Text
            Else
                CP12.Value = 0
                total12 = ""
                Precio12 = 0
            End If
            If CP13.Value <> 0 Then
                total13 = "[x" & CP13.Value & "] " & Producto13.Text & " ($" & PP13.Text & " c/u)" & " = $" & Convert.ToDouble(CP13.Value) * PP13.Text & " | "
                Precio13 = Convert.ToDouble(CP13.Value) * PP13.Text
            Else
                CP13.Value = 0
                total13 = ""
                Precio13 = 0
            End If
            If CP14.Value <> 0 Then
                total14 = "[x" & CP14.Value & "] " & Producto14.Text & " ($" & PP14.Text & " c/u)" & " = $" & Convert.ToDouble(CP14.Value) * PP14.Text & " | "
                Precio14 = Convert.ToDouble(CP14.Value) * PP14.Text
            Else
                CP14.Value = 0
                total14 = ""
                Precio14 = 0
            End If
            If CP15.Value <> 0 Then
                total15 = "[x" & CP15.Value & "] " & Producto15.Text & " ($" & PP15.Text & " c/u)" & " = $" & Convert.ToDouble(CP15.Value) * PP15.Text & " | "
                Precio15 = Convert.ToDouble(CP15.Value) * PP15.Text
            Else
                CP15.Value = 0
                total15 = ""
                Precio15 = 0
            End If
            If CP16.Value <> 0 Then
                total16 = "[x" & CP16.Value & "] " & Producto16.Text & " ($" & PP16.Text & " c/u)" & " = $" & Convert.ToDouble(CP16.Value) * PP16.Text & " | "
                Precio16 = Convert.ToDouble(CP16.Value) * PP16.Text
            Else
                CP16.Value = 0
                total16 = ""
                Precio16 = 0
            End If
            If CP17.Value <> 0 Then
                total17 = "[x" & CP17.Value & "] " & Producto17.Text & " ($" & PP17.Text & " c/u)" & " = $" & Convert.ToDouble(CP17.Value) * PP17.Text & " | "
                Precio17 = Convert.ToDouble(CP17.Value) * PP17.Text
            Else
                CP17.Value = 0
                total17 = ""
                Precio17 = 0
            End If
            If CP18.Value <> 0 Then
                total18 = "[x" & CP18.Value & "] " & Producto18.Text & " ($" & PP18.Text & " c/u)" & " = $" & Convert.ToDouble(CP18.Value) * PP18.Text & " | "
                Precio18 = Convert.ToDouble(CP18.Value) * PP18.Text
            Else
                CP18.Value = 0
                total18 = ""
                Precio18 = 0
            End If
            If CP19.Value <> 0 Then
                total19 = "[x" & CP19.Value & "] " & Producto19.Text & " ($" & PP19.Text & " c/u)" & " = $" & Convert.ToDouble(CP19.Value) * PP19.Text & " | "
                Precio19 = Convert.ToDouble(CP19.Value) * PP19.Text
            Else
                CP19.Value = 0
                total19 = ""
                Precio19 = 0
            End If

            ' The grand total covers all nineteen rows, and rows left out contribute 0. For
            ' example, row 1 at 60 and row 4 at 15, with every other quantity zero, give preciof =
            ' 75.
            preciof = Precio1 + Precio2 + Precio3 + Precio4 + Precio5 + Precio6 + Precio7 + Precio8 + Precio9 + Precio10 + Precio11 + Precio12 + Precio13 + Precio14 + Precio15 + Precio16 + Precio17 + Precio18 + Precio19

            ' The invoice text opens with the first line of Textos/Textos.txt, followed by the
            ' product lines in row order, then the file's third line, then " $" with preciof and "
            ' <<  ", and finally the file's second line. The file is read once for each line used,
            ' so it must exist and hold at least three lines. Otherwise the read or the index
            ' throws, and with no handler here the exception leaves Facturar before anything is
            ' shown or copied.
            textoFactura = File.ReadAllLines(CurDir() & "/Textos/Textos.txt")(0) & " " & total1 & total2 & total3 & total4 & total5 & total6 & total7 & total8 & total9 & total10 & total11 & total12 & total13 & total14 & total15 & total16 & total17 & total18 & total19 & File.ReadAllLines(CurDir() & "/Textos/Textos.txt")(2) & " $" & preciof & " <<  " & File.ReadAllLines(CurDir() & "/Textos/Textos.txt")(1)
            ' Shows the grand total on the form, for example "$75" for the sum above.
            pagar.Text = "$" & preciof
            ' Panel is made visible only on this success path, and the cancellation branch leaves
            ' it as it was.
            Panel.Visible = True

            ' Background mode starts the sound and returns at once, so copying to the clipboard
            ' and the rest of the method do not wait for playback to finish.
            My.Computer.Audio.Play(My.Resources.Cash1, AudioPlayMode.Background) 'reproduce un audio 
            ' Puts the whole invoice text on the clipboard, replacing whatever was there, so it
            ' can be pasted elsewhere.
            Clipboard.SetText(textoFactura)
            ' Success is recorded only after the text has been built and copied, so an exception
            ' earlier in this branch leaves proximo at its previous value.
            proximo = True

        Else
            ' Shown once, after any per-row price messages. On this path nothing is computed or
            ' copied, and the clipboard, pagar text and Panel keep their previous state.
            MsgBox(" La factura fue cancelada correctamente. Soluciona los problemas anteriormente mencionados.", MsgBoxStyle.Exclamation, " Factura anulada.")

            ' Records that this attempt produced no invoice, overwriting any True left by an
            ' earlier successful call.
            proximo = False
        End If


    End Function


End Class
