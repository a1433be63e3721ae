Imports System.ComponentModel
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    Private Sub Button2_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
    End Sub

    ''' <summary>
    ''' Empty, so a change to PV1, including the assignment in Form2_Load, never refreshes Rent1;
    ''' the Rent labels change only when Button2 is clicked.
    ''' </summary>
    Private Sub PV1_ValueChanged(sender As Object, e As EventArgs) Handles PV1.ValueChanged
    End Sub

    ''' <summary>
    ''' Runs the same comparison for products 1 to 19, each block touching only its own PCn, PVn and
    ''' Rentn controls, so one block can be edited without affecting the others. The number shown is
    ''' always the non-negative gap between the two values; the sign is carried only by the "[+] "
    ''' or "[-] " prefix and the colour.
    ''' </summary>
    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        ' Strict greater-than: when PV equals PC the Else branch runs, so a zero gap is shown as
        ' "[-] 0" in dark red.
        If PV1.Value > PC1.Value Then
            ' Multiplying by -1 turns PC - PV into PV - PC, which is positive in this branch; with
            ' PC 10 and PV 15 this gives (10 - 15) * -1 = 5 and the label reads "[+] 5".
            Rent1.Text = "[+] " & (PC1.Value - PV1.Value) * -1
            Rent1.ForeColor = Color.Green
        Else
            ' Subtraction binds tighter than &, so the whole difference is concatenated: PC 15 and
            ' PV 10 give "[-] 5". The Decimal becomes text using the current culture's decimal
            ' separator.
            Rent1.Text = "[-] " & PC1.Value - PV1.Value
            Rent1.ForeColor = Color.DarkRed
        End If

        'Producto 2
        If PV2.Value > PC2.Value Then
            ' Same rule as product 1, applied to PC2, PV2 and Rent2; a zero gap again lands in the
            ' "[-]" branch.
            Rent2.Text = "[+] " & (PC2.Value - PV2.Value) * -1
            Rent2.ForeColor = Color.Green
        Else
            Rent2.Text = "[-] " & PC2.Value - PV2.Value
            Rent2.ForeColor = Color.DarkRed
        End If

        'Producto 3
        If PV3.Value > PC3.Value Then
            Rent3.Text = "[+] " & (PC3.Value - PV3.Value) * -1
            Rent3.ForeColor = Color.Green
        Else
            Rent3.Text = "[-] " & PC3.Value - PV3.Value
            Rent3.ForeColor = Color.DarkRed
        End If

        'Producto 4
        If PV4.Value > PC4.Value Then
            Rent4.Text = "[+] " & (PC4.Value - PV4.Value) * -1
            Rent4.ForeColor = Color.Green
        Else
            Rent4.Text = "[-] " & PC4.Value - PV4.Value
            Rent4.ForeColor = Color.DarkRed
        End If

        'Producto 5
        If PV5.Value > PC5.Value Then
            Rent5.Text = "[+] " & (PC5.Value - PV5.Value) * -1
            Rent5.ForeColor = Color.Green
        Else
            Rent5.Text = "[-] " & PC5.Value - PV5.Value
            Rent5.ForeColor = Color.DarkRed
        End If
        'Producto 6
        If PV6.Value > PC6.Value Then
            Rent6.Text = "[+] " & (PC6.Value - PV6.Value) * -1
            Rent6.ForeColor = Color.Green
        Else
            Rent6.Text = "[-] " & PC6.Value - PV6.Value
            Rent6.ForeColor = Color.DarkRed
        End If
        'Producto 7
        If PV7.Value > PC7.Value Then
            Rent7.Text = "[+] " & (PC7.Value - PV7.Value) * -1
            Rent7.ForeColor = Color.Green
        Else
            Rent7.Text = "[-] " & PC7.Value - PV7.Value
            Rent7.ForeColor = Color.DarkRed
        End If
        'Producto 8
        If PV8.Value > PC8.Value Then
            Rent8.Text = "[+] " & (PC8.Value - PV8.Value) * -1
            Rent8.ForeColor = Color.Green
        Else
            Rent8.Text = "[-] " & PC8.Value - PV8.Value
            Rent8.ForeColor = Color.DarkRed
        End If
        'Producto 9
        If PV9.Value > PC9.Value Then
            Rent9.Text = "[+] " & (PC9.Value - PV9.Value) * -1
            Rent9.ForeColor = Color.Green
        Else
            Rent9.Text = "[-] " & PC9.Value - PV9.Value
            Rent9.ForeColor = Color.DarkRed
        End If
        'Producto 10
        If PV10.Value > PC10.Value Then
            Rent10.Text = "[+] " & (PC10.Value - PV10.Value) * -1
            Rent10.ForeColor = Color.Green
        Else
            Rent10.Text = "[-] " & PC10.Value - PV10.Value
            Rent10.ForeColor = Color.DarkRed
        End If
        'Producto 11
        If PV11.Value > PC11.Value Then
            Rent11.Text = "[+] " & (PC11.Value - PV11.Value) * -1
            Rent11.ForeColor = Color.Green
        Else
            Rent11.Text = "[-] " & PC11.Value - PV11.Value
            Rent11.ForeColor = Color.DarkRed
        End If
        'Producto 12
        If PV12.Value > PC12.Value Then
            Rent12.Text = "[+] " & (PC12.Value - PV12.Value) * -1
            Rent12.ForeColor = Color.Green
        Else
            Rent12.Text = "[-] " & PC12.Value - PV12.Value
            Rent12.ForeColor = Color.DarkRed
        End If
        'Producto 13
        If PV13.Value > PC13.Value Then
            Rent13.Text = "[+] " & (PC13.Value - PV13.Value) * -1
            Rent13.ForeColor = Color.Green
        Else
            Rent13.Text = "[-] " & PC13.Value - PV13.Value
            Rent13.ForeColor = Color.DarkRed
        End If
        'Producto 14
        If PV14.Value > PC14.Value Then
            Rent14.Text = "[+] " & (PC14.Value - PV14.Value) * -1
            Rent14.ForeColor = Color.Green
        Else
            Rent14.Text = "[-] " & PC14.Value - PV14.Value
            Rent14.ForeColor = Color.DarkRed
        End If
        'Producto 15
        If PV15.Value > PC15.Value Then
            Rent15.Text = "[+] " & (PC15.Value - PV15.Value) * -1
            Rent15.ForeColor = Color.Green
        Else
            Rent15.Text = "[-] " & PC15.Value - PV15.Value
            Rent15.ForeColor = Color.DarkRed
        End If
        'Producto 16
        If PV16.Value > PC16.Value Then
            Rent16.Text = "[+] " & (PC16.Value - PV16.Value) * -1
            Rent16.ForeColor = Color.Green
        Else
            Rent16.Text = "[-] " & PC16.Value - PV16.Value
            Rent16.ForeColor = Color.DarkRed
        End If
        'Producto 17
        If PV17.Value > PC17.Value Then
            Rent17.Text = "[+] " & (PC17.Value - PV17.Value) * -1
            Rent17.ForeColor = Color.Green
        Else
            Rent17.Text = "[-] " & PC17.Value - PV17.Value
            Rent17.ForeColor = Color.DarkRed
        End If
        'Producto 18
        If PV18.Value > PC18.Value Then
            Rent18.Text = "[+] " & (PC18.Value - PV18.Value) * -1
            Rent18.ForeColor = Color.Green
        Else
            Rent18.Text = "[-] " & PC18.Value - PV18.Value
            Rent18.ForeColor = Color.DarkRed
        End If
        'Producto 19
        If PV19.Value > PC19.Value Then
            ' Last product block; nothing after it totals or compares products, so each Rent label
            ' depends only on its own pair of values.
            Rent19.Text = "[+] " & (PC19.Value - PV19.Value) * -1
            Rent19.ForeColor = Color.Green
        Else
            Rent19.Text = "[-] " & PC19.Value - PV19.Value
            Rent19.ForeColor = Color.DarkRed
        End If

    End Sub

    ''' <summary>
    ''' Each product has its own Try block, so a missing or malformed file leaves only that
    ''' product's controls at their designer values, and loading carries on with the next product.
    ''' Inside a block the three assignments run in order and stop at the first exception: a file
    ''' with a name but an unreadable second line sets ProductoN.Text and leaves PCN and PVN
    ''' unchanged.
    ''' </summary>
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Productos
        'Producto 1
        Try
            ' ReadAllLines is called afresh for each field, so every product file is opened three
            ' times. A file with fewer than three lines throws IndexOutOfRangeException at the
            ' first missing index, which the empty Catch discards. The path is built from
            ' CurDir(), so it depends on the process's working directory at load time rather than
            ' on the executable's folder.
            Producto1.Text = IO.File.ReadAllLines(CurDir() & "/Productos/Producto1.txt")(0)
            ' The price line is converted to Decimal as Value is set. Under Mono a NumericUpDown's
            ' first Text is shown but never reaches Value, which the save and profit buttons read.
            PC1.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto1.txt")(1)
            ' The implicit String-to-Decimal conversion throws on text that is not a number.
            ' Setting Value outside the control's Minimum to Maximum range throws
            ' ArgumentOutOfRangeException. Either way PV1 keeps its previous value and the error
            ' is dropped.
            PV1.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto1.txt")(2)
        Catch ex As Exception
        End Try

        'Producto 2
        Try
            ' Products 2 to 19 repeat the product 1 pattern with their own file name and controls;
            ' a line-count or format problem in one file affects only its own block.
            Producto2.Text = IO.File.ReadAllLines(CurDir() & "/Productos/Producto2.txt")(0)
            PC2.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto2.txt")(1)
            PV2.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto2.txt")(2)
        Catch ex As Exception
        End Try

        'Producto 3
        Try
            Producto3.Text = IO.File.ReadAllLines(CurDir() & "/Productos/Producto3.txt")(0)
            PC3.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto3.txt")(1)
            PV3.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto3.txt")(2)
        Catch ex As Exception
        End Try
        'Producto 4
        Try
            Producto4.Text = IO.File.ReadAllLines(CurDir() & "/Productos/Producto4.txt")(0)
            PC4.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto4.txt")(1)
            PV4.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto4.txt")(2)
        Catch ex As Exception
        End Try
        'Producto 5
        Try
            Producto5.Text = IO.File.ReadAllLines(CurDir() & "/Productos/Producto5.txt")(0)
            PC5.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto5.txt")(1)
            PV5.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto5.txt")(2)
        Catch ex As Exception
        End Try
        'Producto 6
        Try
            Producto6.Text = IO.File.ReadAllLines(CurDir() & "/Productos/Producto6.txt")(0)
            PC6.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto6.txt")(1)
            PV6.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto6.txt")(2)
        Catch ex As Exception
        End Try
        'Producto 7
        Try
            Producto7.Text = IO.File.ReadAllLines(CurDir() & "/Productos/Producto7.txt")(0)
            PC7.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto7.txt")(1)
            PV7.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto7.txt")(2)
        Catch ex As Exception
        End Try
        'Producto 8
        Try
            Producto8.Text = IO.File.ReadAllLines(CurDir() & "/Productos/Producto8.txt")(0)
            PC8.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto8.txt")(1)
            PV8.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto8.txt")(2)
        Catch ex As Exception
        End Try
        'Producto 9
        Try
            Producto9.Text = IO.File.ReadAllLines(CurDir() & "/Productos/Producto9.txt")(0)
            PC9.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto9.txt")(1)
            PV9.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto9.txt")(2)
        Catch ex As Exception
        End Try
        'Producto 10
        Try
            Producto10.Text = IO.File.ReadAllLines(CurDir() & "/Productos/Producto10.txt")(0)
            PC10.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto10.txt")(1)
            PV10.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto10.txt")(2)
        Catch ex As Exception
        End Try
        'Producto 11
        Try
            Producto11.Text = IO.File.ReadAllLines(CurDir() & "/Productos/Producto11.txt")(0)
            PC11.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto11.txt")(1)
            PV11.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto11.txt")(2)
        Catch ex As Exception
        End Try
        'Producto 12
        Try
            Producto12.Text = IO.File.ReadAllLines(CurDir() & "/Productos/Producto12.txt")(0)
            PC12.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto12.txt")(1)
            PV12.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto12.txt")(2)
        Catch ex As Exception
        End Try
        'Producto 13
        Try
            Producto13.Text = IO.File.ReadAllLines(CurDir() & "/Productos/Producto13.txt")(0)
            PC13.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto13.txt")(1)
            PV13.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto13.txt")(2)
        Catch ex As Exception
        End Try

        'Producto 14
        Try
            Producto14.Text = IO.File.ReadAllLines(CurDir() & "/Productos/Producto14.txt")(0)
            PC14.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto14.txt")(1)
            PV14.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto14.txt")(2)
        Catch ex As Exception
        End Try

        'Producto 15

        Try
            Producto15.Text = IO.File.ReadAllLines(CurDir() & "/Productos/Producto15.txt")(0)
            PC15.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto15.txt")(1)
            PV15.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto15.txt")(2)
        Catch ex As Exception
        End Try


        'Producto 16

        Try
            Producto16.Text = IO.File.ReadAllLines(CurDir() & "/Productos/Producto16.txt")(0)
            PC16.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto16.txt")(1)
            PV16.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto16.txt")(2)
        Catch ex As Exception
        End Try


        'Producto 17
        Try
            Producto17.Text = IO.File.ReadAllLines(CurDir() & "/Productos/Producto17.txt")(0)
            PC17.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto17.txt")(1)
            PV17.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto17.txt")(2)
        Catch ex As Exception
        End Try

        'Producto 18
        Try
            Producto18.Text = IO.File.ReadAllLines(CurDir() & "/Productos/Producto18.txt")(0)
            PC18.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto18.txt")(1)
            PV18.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto18.txt")(2)
        Catch ex As Exception
        End Try

        'Producto 19
        Try
            ' Final block; Load then ends without running the comparison, so the Rent labels keep
            ' their designer text until Button2 is clicked.
            Producto19.Text = IO.File.ReadAllLines(CurDir() & "/Productos/Producto19.txt")(0)
            PC19.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto19.txt")(1)
            PV19.Value = IO.File.ReadAllLines(CurDir() & "/Productos/Producto19.txt")(2)
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Empty, so changes to PC1 likewise leave Rent1 untouched.
    ''' </summary>
    Private Sub PC1_ValueChanged(sender As Object, e As EventArgs) Handles PC1.ValueChanged
    End Sub

    ''' <summary>
    ''' Empty, so typing into PV1 has no visible effect until Button2 is clicked.
    ''' </summary>
    Private Sub PV1_TextChanged(sender As Object, e As EventArgs) Handles PV1.TextChanged
    End Sub

    ''' <summary>
    ''' Runs on every close of this form and leaves e.Cancel as it is, so this handler never stops
    ''' the close.
    ''' </summary>
    Private Sub Form2_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        ' Clears enmenu unconditionally, whether the form was closed by the user or by code.
        enmenu = False
    End Sub
End Class
