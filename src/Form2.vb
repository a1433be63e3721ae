' Saves or clears nineteen product rows of the form as separate text files in a Productos folder
' under the current directory when Button1 is clicked. Each row pairs a ProductoN text box with
' PCN and PVN controls and a RentN control, and the rows are handled one after another from 1 to
' 19 with the same logic apart from the index. A named row with both prices non-zero is written to
' ProductoN.txt and Form3 is then shown modally. A named row with a zero price only raises a
' warning. A blank row deletes its file and resets its controls. The handler reports its outcome
' through the shared flags enmenu, cambios and problema, which it sets but does not declare.
Partial Public Class Form2
    Inherits Form

    ''' <summary>
    ''' Every row block runs unconditionally. A zero-price warning in one row does not stop later
    ''' rows from being saved or cleared, so one click can show several message boxes and several
    ''' Form3 dialogs in sequence.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' enmenu is set to False on every click and is not touched again in this handler.
        enmenu = False
        ' cambios is reset here and becomes True as soon as any row is written or cleared. Only a
        ' named row with a zero price leaves it alone, so it stays False only when all nineteen
        ' rows take the warning branch.
        cambios = False
        ' The relative name resolves against the process's current directory, which is the folder
        ' CurDir() returns for the file paths below. The empty Then branch means nothing happens
        ' when the folder already exists.
        If My.Computer.FileSystem.DirectoryExists("Productos") = True Then
        Else
            MsgBox("Carpeta de Productos no encontrada. Se creará con los productos agregados.", MsgBoxStyle.Information)
            ' The folder is created before any row is processed, so the writers below find it in
            ' place.
            My.Computer.FileSystem.CreateDirectory("Productos")
        End If
        'Para esta sección de codigo no adivinare. Simplermente se creará el almacenador, se vacia su contenido, se llena y se cierra.
        'Y para asegurarme que realmente se ha creado un respaldo de datos, en caso de que alguien me lo pregunte, si no existe el archivo, este se creará.
        If Not Producto1.Text = "" And Not Producto1.Text.StartsWith(" ") Then 'No quiero haya problemas al tratar de encontrar una carpeta sin caracteres.
            ' Or evaluates both comparisons, and the row is rejected when either value is 0. For
            ' example, PC1 = 5 with PV1 = 0 shows the warning and neither writes nor deletes
            ' Producto1.txt, so the file keeps its last saved contents.
            If PC1.Value = 0 Or PV1.Value = 0 Then
                ' vbCr + vbCr puts a blank line between the two sentences of the message. The
                ' product name is inserted as typed, including any trailing spaces.
                MsgBox("El precio de Compra o de Venta del Producto: " + Producto1.Text + " no debe ser 0 o estar vacío." + vbCr + vbCr + "Mientras este valor sea incorrecto no podrás facturar.", MsgBoxStyle.Exclamation, "Precio Incorrecto")
                ' Only rows that have a name reach this point, so blank rows leave the flag
                ' unchanged.
                problema = True
            Else
                ' Append is False, so the file is truncated and rewritten on every save rather
                ' than accumulating entries.
                Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(CurDir() + "/Productos/Producto1.txt", False)
                ' The fields are separated by a bare carriage return (vbCr), and WriteLine adds
                ' its own line terminator at the end. With the texts Arroz, 10 and 12, the file
                ' holds Arroz CR 10 CR 12 followed by the terminator. Reading it back depends on
                ' splitting on CR in the order name, PC text, PV text. The saved prices are the
                ' controls' Text, not their Value.
                objWriter.WriteLine(Producto1.Text + vbCr + PC1.Text + vbCr + PV1.Text)
                ' Closing flushes the buffered text to disk before Form3 opens, so the file is
                ' complete while the dialog is up.
                objWriter.Close()
                ' A successful row clears the flag again, so a warning on row 1 followed by a
                ' valid row 2 ends with problema False. After the handler, the flag holds the
                ' outcome of the last named row.
                problema = False
                cambios = True
                ' ShowDialog blocks this handler until Form3 closes, so one dialog appears per
                ' saved row, in row order, before the next row is examined.
                Form3.ShowDialog()
            End If
        Else
            Try
                ' An empty name, or one starting with a space, is treated as a removed product.
                ' The empty Catch swallows any error from the delete, such as the file not
                ' existing because the row was never saved, so the handler continues to the next
                ' row either way.
                My.Computer.FileSystem.DeleteFile(CurDir() + "/Productos/Producto1.txt") 'Al no estar vinculado al marco de datos, existe la posibilidad de que se borre
            Catch
            End Try
            ' The controls are reset whether or not the delete succeeded, so the form shows the
            ' row as cleared. The dash replaces whatever Rent1 displayed before.
            PC1.Value = 0
            PV1.Value = 0
            Rent1.Text = "-"
            ' Clearing a row counts as a change even when no file existed, so a click with any
            ' blank row always leaves cambios True.
            cambios = True
        End If

        ' Rows 2 to 19 repeat the row 1 logic, using <> in place of Not =, which gives the same
        ' result because Not applies after the comparison. A change to the file format, folder or
        ' checks has to be made in all nineteen blocks for them to stay consistent.
        If Producto2.Text <> "" And Not Producto2.Text.StartsWith(" ") Then
            If PC2.Value = 0 Or PV2.Value = 0 Then
                MsgBox("El precio de Compra o de Venta del Producto: " + Producto2.Text + " no debe ser 0 o estar vacío." + vbCr + vbCr + "Mientras este valor sea incorrecto no podrás facturar.", MsgBoxStyle.Exclamation, "Precio Incorrecto")
                problema = True
            Else
                ' Each row owns one file named by its index: row 2 always maps to Producto2.txt. A
                ' product moved to another row is stored under a new file name, and its old file
                ' is removed only when its former row is left blank.
                Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(CurDir() + "/Productos/Producto2.txt", False)
                objWriter.WriteLine(Producto2.Text + vbCr + PC2.Text + vbCr + PV2.Text)
                objWriter.Close()
                problema = False
                cambios = True
                Form3.ShowDialog()
            End If
        Else
            Try
                My.Computer.FileSystem.DeleteFile(CurDir() + "/Productos/Producto2.txt")
            Catch
            End Try
            PC2.Value = 0
            PV2.Value = 0
            Rent2.Text = "-"
            cambios = True
        End If

        ' StartsWith tests only the first character against a space. A name such as " Sal" is
        ' treated as blank and its file is deleted, while a name with trailing spaces is saved
        ' with those spaces.
        If Producto3.Text <> "" And Not Producto3.Text.StartsWith(" ") Then
            If PC3.Value = 0 Or PV3.Value = 0 Then
                MsgBox("El precio de Compra o de Venta del Producto: " + Producto3.Text + " no debe ser 0 o estar vacío." + vbCr + vbCr + "Mientras este valor sea incorrecto no podrás facturar.", MsgBoxStyle.Exclamation, "Precio Incorrecto")
                problema = True
            Else
                Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(CurDir() + "/Productos/Producto3.txt", False)
                objWriter.WriteLine(Producto3.Text + vbCr + PC3.Text + vbCr + PV3.Text)
                objWriter.Close()
                problema = False
                cambios = True
                Form3.ShowDialog()
            End If
        Else
            Try
                My.Computer.FileSystem.DeleteFile(CurDir() + "/Productos/Producto3.txt")
            Catch
            End Try
            PC3.Value = 0
            PV3.Value = 0
            Rent3.Text = "-"
            cambios = True
        End If

        If Producto4.Text <> "" And Not Producto4.Text.StartsWith(" ") Then
            If PC4.Value = 0 Or PV4.Value = 0 Then
                MsgBox("El precio de Compra o de Venta del Producto: " + Producto4.Text + " no debe ser 0 o estar vacío." + vbCr + vbCr + "Mientras este valor sea incorrecto no podrás facturar.", MsgBoxStyle.Exclamation, "Precio Incorrecto")
                problema = True
            Else
                Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(CurDir() + "/Productos/Producto4.txt", False)
                objWriter.WriteLine(Producto4.Text + vbCr + PC4.Text + vbCr + PV4.Text)
                objWriter.Close()
                problema = False
                cambios = True
                Form3.ShowDialog()
            End If
        Else
            Try
                My.Computer.FileSystem.DeleteFile(CurDir() + "/Productos/Producto4.txt")
            Catch
            End Try
            PC4.Value = 0
            PV4.Value = 0
            Rent4.Text = "-"
            cambios = True
        End If

        If Producto5.Text <> "" And Not Producto5.Text.StartsWith(" ") Then
            If PC5.Value = 0 Or PV5.Value = 0 Then
                MsgBox("El precio de Compra o de Venta del Producto: " + Producto5.Text + " no debe ser 0 o estar vacío." + vbCr + vbCr + "Mientras este valor sea incorrecto no podrás facturar.", MsgBoxStyle.Exclamation, "Precio Incorrecto")
                problema = True
            Else
                Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(CurDir() + "/Productos/Producto5.txt", False)
                objWriter.WriteLine(Producto5.Text + vbCr + PC5.Text + vbCr + PV5.Text)
                objWriter.Close()
                problema = False
                cambios = True
                Form3.ShowDialog()
            End If
        Else
            Try
                My.Computer.FileSystem.DeleteFile(CurDir() + "/Productos/Producto5.txt")
            Catch
            End Try
            PC5.Value = 0
            PV5.Value = 0
            Rent5.Text = "-"
            cambios = True
        End If

        If Producto6.Text <> "" And Not Producto6.Text.StartsWith(" ") Then
            If PC6.Value = 0 Or PV6.Value = 0 Then
                MsgBox("El precio de Compra o de Venta del Producto: " + Producto6.Text + " no debe ser 0 o estar vacío." + vbCr + vbCr + "Mientras este valor sea incorrecto no podrás facturar.", MsgBoxStyle.Exclamation, "Precio Incorrecto")
                problema = True
            Else
                Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(CurDir() + "/Productos/Producto6.txt", False)
                objWriter.WriteLine(Producto6.Text + vbCr + PC6.Text + vbCr + PV6.Text)
                objWriter.Close()
                problema = False
                cambios = True
                Form3.ShowDialog()
            End If
        Else
            Try
                My.Computer.FileSystem.DeleteFile(CurDir() + "/Productos/Producto6.txt")
            Catch
            End Try
            PC6.Value = 0
            PV6.Value = 0
            Rent6.Text = "-"
            cambios = True
        End If

        If Producto7.Text <> "" And Not Producto7.Text.StartsWith(" ") Then
            If PC7.Value = 0 Or PV7.Value = 0 Then
                MsgBox("El precio de Compra o de Venta del Producto: " + Producto7.Text + " no debe ser 0 o estar vacío." + vbCr + vbCr + "Mientras este valor sea incorrecto no podrás facturar.", MsgBoxStyle.Exclamation, "Precio Incorrecto")
                problema = True
            Else
                Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(CurDir() + "/Productos/Producto7.txt", False)
                objWriter.WriteLine(Producto7.Text + vbCr + PC7.Text + vbCr + PV7.Text)
                objWriter.Close()
                problema = False
                cambios = True
                Form3.ShowDialog()
            End If
        Else
            Try
                My.Computer.FileSystem.DeleteFile(CurDir() + "/Productos/Producto7.txt")
            Catch
            End Try
            PC7.Value = 0
            PV7.Value = 0
            Rent7.Text = "-"
            cambios = True
        End If

        If Producto8.Text <> "" And Not Producto8.Text.StartsWith(" ") Then
            If PC8.Value = 0 Or PV8.Value = 0 Then
                MsgBox("El precio de Compra o de Venta del Producto: " + Producto8.Text + " no debe ser 0 o estar vacío." + vbCr + vbCr + "Mientras este valor sea incorrecto no podrás facturar.", MsgBoxStyle.Exclamation, "Precio Incorrecto")
                problema = True
            Else
                Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(CurDir() + "/Productos/Producto8.txt", False)
                objWriter.WriteLine(Producto8.Text + vbCr + PC8.Text + vbCr + PV8.Text)
                objWriter.Close()
                problema = False
                cambios = True
                Form3.ShowDialog()
            End If
        Else
            Try
                My.Computer.FileSystem.DeleteFile(CurDir() + "/Productos/Producto8.txt")
            Catch
            End Try
            PC8.Value = 0
            PV8.Value = 0
            Rent8.Text = "-"
            cambios = True
        End If

        If Producto9.Text <> "" And Not Producto9.Text.StartsWith(" ") Then
            ' The check only looks for zero. It does not compare the two prices with each other,
            ' so a PV9 below PC9 is saved like any other non-zero pair.
            If PC9.Value = 0 Or PV9.Value = 0 Then
                MsgBox("El precio de Compra o de Venta del Producto: " + Producto9.Text + " no debe ser 0 o estar vacío." + vbCr + vbCr + "Mientras este valor sea incorrecto no podrás facturar.", MsgBoxStyle.Exclamation, "Precio Incorrecto")
                problema = True
            Else
                Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(CurDir() + "/Productos/Producto9.txt", False)
                objWriter.WriteLine(Producto9.Text + vbCr + PC9.Text + vbCr + PV9.Text)
                objWriter.Close()
                problema = False
                cambios = True
                Form3.ShowDialog()
            End If
        Else
            Try
                My.Computer.FileSystem.DeleteFile(CurDir() + "/Productos/Producto9.txt")
            Catch
            End Try
            PC9.Value = 0
            PV9.Value = 0
            Rent9.Text = "-"
            cambios = True
        End If

        If Producto10.Text <> "" And Not Producto10.Text.StartsWith(" ") Then
            If PC10.Value = 0 Or PV10.Value = 0 Then
                MsgBox("El precio de Compra o de Venta del Producto: " + Producto10.Text + " no debe ser 0 o estar vacío." + vbCr + vbCr + "Mientras este valor sea incorrecto no podrás facturar.", MsgBoxStyle.Exclamation, "Precio Incorrecto")
                problema = True
            Else
                Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(CurDir() + "/Productos/Producto10.txt", False)
                objWriter.WriteLine(Producto10.Text + vbCr + PC10.Text + vbCr + PV10.Text)
                objWriter.Close()
                problema = False
                cambios = True
                Form3.ShowDialog()
            End If
        Else
            Try
                My.Computer.FileSystem.DeleteFile(CurDir() + "/Productos/Producto10.txt")
            Catch
            End Try
            PC10.Value = 0
            PV10.Value = 0
            ' The RentN text is reset only in this branch. The save branch neither writes nor
            ' recomputes it.
            Rent10.Text = "-"
            cambios = True
        End If

        If Producto11.Text <> "" And Not Producto11.Text.StartsWith(" ") Then
            If PC11.Value = 0 Or PV11.Value = 0 Then
                MsgBox("El precio de Compra o de Venta del Producto: " + Producto11.Text + " no debe ser 0 o estar vacío." + vbCr + vbCr + "Mientras este valor sea incorrecto no podrás facturar.", MsgBoxStyle.Exclamation, "Precio Incorrecto")
                problema = True
            Else
                Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(CurDir() + "/Productos/Producto11.txt", False)
                objWriter.WriteLine(Producto11.Text + vbCr + PC11.Text + vbCr + PV11.Text)
                objWriter.Close()
                problema = False
                cambios = True
                Form3.ShowDialog()
            End If
        Else
            Try
                My.Computer.FileSystem.DeleteFile(CurDir() + "/Productos/Producto11.txt")
            Catch
            End Try
            PC11.Value = 0
            PV11.Value = 0
            Rent11.Text = "-"
            cambios = True
        End If

        If Producto12.Text <> "" And Not Producto12.Text.StartsWith(" ") Then
            If PC12.Value = 0 Or PV12.Value = 0 Then
                MsgBox("El precio de Compra o de Venta del Producto: " + Producto12.Text + " no debe ser 0 o estar vacío." + vbCr + vbCr + "Mientras este valor sea incorrecto no podrás facturar.", MsgBoxStyle.Exclamation, "Precio Incorrecto")
                problema = True
            Else
                Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(CurDir() + "/Productos/Producto12.txt", False)
                objWriter.WriteLine(Producto12.Text + vbCr + PC12.Text + vbCr + PV12.Text)
                objWriter.Close()
                problema = False
                cambios = True
                Form3.ShowDialog()
            End If
        Else
            Try
                My.Computer.FileSystem.DeleteFile(CurDir() + "/Productos/Producto12.txt")
            Catch
            End Try
            PC12.Value = 0
            PV12.Value = 0
            Rent12.Text = "-"
            cambios = True
        End If

        If Producto13.Text <> "" And Not Producto13.Text.StartsWith(" ") Then
            If PC13.Value = 0 Or PV13.Value = 0 Then
                MsgBox("El precio de Compra o de Venta del Producto: " + Producto13.Text + " no debe ser 0 o estar vacío." + vbCr + vbCr + "Mientras este valor sea incorrecto no podrás facturar.", MsgBoxStyle.Exclamation, "Precio Incorrecto")
                problema = True
            Else
                Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(CurDir() + "/Productos/Producto13.txt", False)
                objWriter.WriteLine(Producto13.Text + vbCr + PC13.Text + vbCr + PV13.Text)
                objWriter.Close()
                problema = False
                cambios = True
                Form3.ShowDialog()
            End If
        Else
            Try
                My.Computer.FileSystem.DeleteFile(CurDir() + "/Productos/Producto13.txt")
            Catch
            End Try
            PC13.Value = 0
            PV13.Value = 0
            Rent13.Text = "-"
            cambios = True
        End If

        If Producto14.Text <> "" And Not Producto14.Text.StartsWith(" ") Then
            If PC14.Value = 0 Or PV14.Value = 0 Then
                MsgBox("El precio de Compra o de Venta del Producto: " + Producto14.Text + " no debe ser 0 o estar vacío." + vbCr + vbCr + "Mientras este valor sea incorrecto no podrás facturar.", MsgBoxStyle.Exclamation, "Precio Incorrecto")
                problema = True
            Else
                Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(CurDir() + "/Productos/Producto14.txt", False)
                objWriter.WriteLine(Producto14.Text + vbCr + PC14.Text + vbCr + PV14.Text)
                objWriter.Close()
                problema = False
                cambios = True
                Form3.ShowDialog()
            End If
        Else
            Try
                My.Computer.FileSystem.DeleteFile(CurDir() + "/Productos/Producto14.txt")
            Catch
            End Try
            PC14.Value = 0
            PV14.Value = 0
            Rent14.Text = "-"
            cambios = True
        End If

        If Producto15.Text <> "" And Not Producto15.Text.StartsWith(" ") Then
            If PC15.Value = 0 Or PV15.Value = 0 Then
                MsgBox("El precio de Compra o de Venta del Producto: " + Producto15.Text + " no debe ser 0 o estar vacío." + vbCr + vbCr + "Mientras este valor sea incorrecto no podrás facturar.", MsgBoxStyle.Exclamation, "Precio Incorrecto")
                problema = True
            Else
                Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(CurDir() + "/Productos/Producto15.txt", False)
                objWriter.WriteLine(Producto15.Text + vbCr + PC15.Text + vbCr + PV15.Text)
                objWriter.Close()
                problema = False
                cambios = True
                Form3.ShowDialog()
            End If
        Else
            Try
                My.Computer.FileSystem.DeleteFile(CurDir() + "/Productos/Producto15.txt")
            Catch
            End Try
            PC15.Value = 0
            PV15.Value = 0
            Rent15.Text = "-"
            cambios = True
        End If

        If Producto16.Text <> "" And Not Producto16.Text.StartsWith(" ") Then
            If PC16.Value = 0 Or PV16.Value = 0 Then
                MsgBox("El precio de Compra o de Venta del Producto: " + Producto16.Text + " no debe ser 0 o estar vacío." + vbCr + vbCr + "Mientras este valor sea incorrecto no podrás facturar.", MsgBoxStyle.Exclamation, "Precio Incorrecto")
                problema = True
            Else
                Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(CurDir() + "/Productos/Producto16.txt", False)
                objWriter.WriteLine(Producto16.Text + vbCr + PC16.Text + vbCr + PV16.Text)
                objWriter.Close()
                ' In rows 16, 17 and 19, cambios is set before problema. The order has no effect
                ' because neither flag is read between the two assignments.
                cambios = True
                problema = False
                Form3.ShowDialog()
            End If
        Else
            Try
                My.Computer.FileSystem.DeleteFile(CurDir() + "/Productos/Producto16.txt")
            Catch
            End Try
            PC16.Value = 0
            PV16.Value = 0
            Rent16.Text = "-"
            cambios = True
        End If

        If Producto17.Text <> "" And Not Producto17.Text.StartsWith(" ") Then
            If PC17.Value = 0 Or PV17.Value = 0 Then
                MsgBox("El precio de Compra o de Venta del Producto: " + Producto17.Text + " no debe ser 0 o estar vacío." + vbCr + vbCr + "Mientras este valor sea incorrecto no podrás facturar.", MsgBoxStyle.Exclamation, "Precio Incorrecto")
                problema = True
            Else
                Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(CurDir() + "/Productos/Producto17.txt", False)
                objWriter.WriteLine(Producto17.Text + vbCr + PC17.Text + vbCr + PV17.Text)
                objWriter.Close()
                cambios = True
                problema = False
                Form3.ShowDialog()
            End If
        Else
            Try
                My.Computer.FileSystem.DeleteFile(CurDir() + "/Productos/Producto17.txt")
            Catch
            End Try
            PC17.Value = 0
            PV17.Value = 0
            Rent17.Text = "-"
            cambios = True
        End If

        If Producto18.Text <> "" And Not Producto18.Text.StartsWith(" ") Then
            If PC18.Value = 0 Or PV18.Value = 0 Then
                MsgBox("El precio de Compra o de Venta del Producto: " + Producto18.Text + " no debe ser 0 o estar vacío." + vbCr + vbCr + "Mientras este valor sea incorrecto no podrás facturar.", MsgBoxStyle.Exclamation, "Precio Incorrecto")
                problema = True
            Else
                Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(CurDir() + "/Productos/Producto18.txt", False)
                objWriter.WriteLine(Producto18.Text + vbCr + PC18.Text + vbCr + PV18.Text)
                objWriter.Close()
                cambios = True
                Form3.ShowDialog()
                ' In row 18, problema is cleared only after Form3 closes, so while that dialog is
                ' open the flag still holds the value left by an earlier row.
                problema = False
            End If
        Else
            Try
                My.Computer.FileSystem.DeleteFile(CurDir() + "/Productos/Producto18.txt")
            Catch
            End Try
            PC18.Value = 0
            PV18.Value = 0
            Rent18.Text = "-"
            cambios = True
        End If

        If Producto19.Text <> "" And Not Producto19.Text.StartsWith(" ") Then
            If PC19.Value = 0 Or PV19.Value = 0 Then
                MsgBox("El precio de Compra o de Venta del Producto: " + Producto19.Text + " no debe ser 0 o estar vacío." + vbCr + vbCr + "Mientras este valor sea incorrecto no podrás facturar.", MsgBoxStyle.Exclamation, "Precio Incorrecto")
                problema = True
            Else
                Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(CurDir() + "/Productos/Producto19.txt", False)
                objWriter.WriteLine(Producto19.Text + vbCr + PC19.Text + vbCr + PV19.Text)
                objWriter.Close()
                cambios = True
                problema = False
                Form3.ShowDialog()
            End If
        Else
            Try
                My.Computer.FileSystem.DeleteFile(CurDir() + "/Productos/Producto19.txt")
            Catch
            End Try
            PC19.Value = 0
            PV19.Value = 0
            Rent19.Text = "-"
            ' Besides the files, the values left in enmenu, cambios and problema after this last
            ' row are what the handler leaves for other code to read.
            cambios = True
        End If
    End Sub
End Class
