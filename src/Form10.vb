Imports System.IO

Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the nineteen product rows from Productos/Producto1.txt through Producto19.txt. These
    ''' paths are resolved against the current working directory (CurDir), which need not be the
    ''' folder of the executable. Windows accepts the "/" separator used in these paths. Each row
    ''' has its own Try, so a failed read on one product does not stop the others. An exception
    ''' raised inside a Catch block does stop them. Nothing is assigned to the return value, so
    ''' callers always get Nothing.
    ''' </summary>
    Public Function Inicializar() As Object
        ' ReadAllLines reads every line of the file into an array before index 0 is taken, so a
        ' long file is read in full even though only one line is used. A line ends at "\r\n", "\n"
        ' or "\r", and the text is not trimmed, so a first line "  Harina " keeps its spaces.
        ' Without a byte-order mark the bytes are decoded as UTF-8, so an accented name saved in
        ' another encoding can show replacement characters.
        Try
            ' Only the first line of the file becomes the name, and later lines are ignored. For
            ' example, a file holding "Harina" then "Azúcar" sets the text to "Harina". An empty
            ' file has zero lines, so index 0 throws and the row goes to the Catch while the file
            ' still exists. A successful read changes only Text. Visible and Enabled keep whatever
            ' state they had before, including a state set by an earlier call.
            Producto1.Text = File.ReadAllLines(CurDir() & "/Productos/Producto1.txt")(0)
        Catch ex As Exception
            ' The exception type is never checked, and only the file's existence picks the branch.
            ' A missing file or folder hides and zeroes the row. Any other failure, such as an
            ' empty, locked or unreadable file, leaves the row shown.
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto1.txt") = False Then
                ' Only the first input is disabled here. CP1_2 and CP1_3 are zeroed and hidden,
                ' but their Enabled state is left as it was.
                CP1_1.Enabled = False
                ' Clearing the text keeps a name read by an earlier call from staying on the
                ' hidden row.
                Producto1.Text = ""
                ' Hiding does not remove the control from the form, so code that reads
                ' Producto1.Text later gets the empty string set just above.
                Producto1.Visible = False
                ' Setting Value throws unless 0 lies within the control's Minimum and Maximum.
                ' That exception would leave this Catch and end the whole method, skipping every
                ' later product. When Value actually changes, the control's ValueChanged event is
                ' raised.
                CP1_1.Value = 0
                ' All three Value resets come before any of the three Visible assignments. If
                ' CP1_2's reset throws, the name is already hidden and CP1_1 is disabled, but
                ' CP1_2 and CP1_3 stay visible with their old values.
                CP1_2.Value = 0
                CP1_3.Value = 0
                ' The inputs are hidden only after all three are zeroed, so any ValueChanged
                ' handler raised by those resets runs while the inputs are still visible.
                CP1_1.Visible = False
                CP1_2.Visible = False
                CP1_3.Visible = False
            Else
                ' The file exists but could not be read, so the row is shown and all three inputs
                ' are enabled. The Producto text is not set here and keeps whatever it held
                ' before.
                Producto1.Visible = True
                ' This branch never assigns Value, so counts already in the three inputs stay as
                ' they were when the row is shown again.
                CP1_1.Enabled = True
                CP1_1.Visible = True
                CP1_2.Enabled = True
                CP1_2.Visible = True
                CP1_3.Enabled = True
                CP1_3.Visible = True
            End If
        End Try
        Try
            ' Rows 2 to 19 repeat row 1 with only the number changed, so a change to the rule has
            ' to be made in all nineteen blocks. In this row the missing-file branch runs its
            ' statements in a different order but reaches the same end state.
            Producto2.Text = File.ReadAllLines(CurDir() & "/Productos/Producto2.txt")(0)
        Catch ex As Exception
            ' The path is built twice in each row, once for the read and once for this check.
            ' Renaming the file means editing both strings. If only the read path changes and the
            ' checked path is absent, every read failure takes the hide branch. The check is a
            ' second disk access after the failed read, so the branch follows the state of the
            ' file at the moment of the check.
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto2.txt") = False Then
                CP2_1.Enabled = False
                Producto2.Text = ""
                Producto2.Visible = False
                CP2_1.Value = 0
                CP2_2.Visible = False
                ' Because this row hides an input before zeroing it, a throw here leaves a
                ' different set of controls shown than in row 1. If CP2_2's reset throws, CP2_2 is
                ' already hidden, while CP2_3 and CP2_1 stay visible.
                CP2_2.Value = 0
                CP2_3.Visible = False
                CP2_3.Value = 0
                CP2_1.Visible = False
            Else
                Producto2.Visible = True
                CP2_1.Enabled = True
                CP2_1.Visible = True
                CP2_2.Enabled = True
                CP2_2.Visible = True
                CP2_3.Enabled = True
                CP2_3.Visible = True
            End If
        End Try
        Try
            Producto3.Text = File.ReadAllLines(CurDir() & "/Productos/Producto3.txt")(0)
        Catch ex As Exception
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto3.txt") = False Then
                CP3_1.Enabled = False
                Producto3.Text = ""
                Producto3.Visible = False
                CP3_1.Value = 0
                CP3_1.Visible = False
                ' Rows 3 to 19 zero and then hide each input in turn. If a reset throws, that
                ' input and the inputs after it stay visible, while the earlier ones are already
                ' hidden. For example, if CP3_2's reset throws, CP3_1 is hidden but CP3_2 and
                ' CP3_3 remain shown.
                CP3_2.Value = 0
                CP3_2.Visible = False
                CP3_3.Value = 0
                CP3_3.Visible = False
            Else
                Producto3.Visible = True
                CP3_1.Enabled = True
                CP3_1.Visible = True
                CP3_2.Enabled = True
                CP3_2.Visible = True
                CP3_3.Enabled = True
                CP3_3.Visible = True
            End If
        End Try
        Try
            ' FileExists returns False when the path names a folder, so a folder named
            ' Producto4.txt takes the hide branch, even though the read also failed on it.
            Producto4.Text = File.ReadAllLines(CurDir() & "/Productos/Producto4.txt")(0)
        Catch ex As Exception
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto4.txt") = False Then
                CP4_1.Enabled = False
                Producto4.Text = ""
                Producto4.Visible = False
                CP4_1.Value = 0
                CP4_1.Visible = False
                CP4_2.Value = 0
                CP4_2.Visible = False
                CP4_3.Value = 0
                CP4_3.Visible = False
            Else
                Producto4.Visible = True
                CP4_1.Enabled = True
                CP4_1.Visible = True
                CP4_2.Enabled = True
                CP4_2.Visible = True
                CP4_3.Enabled = True
                CP4_3.Visible = True
            End If
        End Try

        Try
            ' CurDir is evaluated again for every path. The folder used is therefore the current
            ' directory at the moment each row runs, not the directory at the time the form was
            ' created.
            Producto5.Text = File.ReadAllLines(CurDir() & "/Productos/Producto5.txt")(0)
        Catch ex As Exception
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto5.txt") = False Then
                CP5_1.Enabled = False
                Producto5.Text = ""
                Producto5.Visible = False
                CP5_1.Value = 0
                CP5_1.Visible = False
                CP5_2.Value = 0
                CP5_2.Visible = False
                CP5_3.Value = 0
                CP5_3.Visible = False
            Else
                Producto5.Visible = True
                CP5_1.Enabled = True
                CP5_1.Visible = True
                CP5_2.Enabled = True
                CP5_2.Visible = True
                CP5_3.Enabled = True
                CP5_3.Visible = True
            End If
        End Try
        Try
            ' Rows run in order 1 to 19, and an exception that escapes a Catch ends the method.
            ' For example, if CP6_1's reset throws, rows 7 to 19 keep the names, values and
            ' visibility they had before this call.
            Producto6.Text = File.ReadAllLines(CurDir() & "/Productos/Producto6.txt")(0)
        Catch ex As Exception
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto6.txt") = False Then
                CP6_1.Enabled = False
                Producto6.Text = ""
                Producto6.Visible = False
                CP6_1.Value = 0
                CP6_1.Visible = False
                CP6_2.Value = 0
                CP6_2.Visible = False
                CP6_3.Value = 0
                CP6_3.Visible = False
            Else
                Producto6.Visible = True
                CP6_1.Enabled = True
                CP6_1.Visible = True
                CP6_2.Enabled = True
                CP6_2.Visible = True
                CP6_3.Enabled = True
                CP6_3.Visible = True
            End If
        End Try

        Try
            Producto7.Text = File.ReadAllLines(CurDir() & "/Productos/Producto7.txt")(0)
        Catch ex As Exception
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto7.txt") = False Then
                CP7_1.Enabled = False
                Producto7.Text = ""
                Producto7.Visible = False
                CP7_1.Value = 0
                CP7_1.Visible = False
                CP7_2.Value = 0
                CP7_2.Visible = False
                CP7_3.Value = 0
                CP7_3.Visible = False
            Else
                Producto7.Visible = True
                CP7_1.Enabled = True
                CP7_1.Visible = True
                CP7_2.Enabled = True
                CP7_2.Visible = True
                CP7_3.Enabled = True
                CP7_3.Visible = True
            End If
        End Try
        Try
            ' Text is set only by a successful read. Suppose Producto8.txt held "Harina" on an
            ' earlier call and is then emptied. The read now fails while the file exists, and the
            ' row stays shown with "Harina".
            Producto8.Text = File.ReadAllLines(CurDir() & "/Productos/Producto8.txt")(0)
        Catch ex As Exception
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto8.txt") = False Then
                CP8_1.Enabled = False
                Producto8.Text = ""
                Producto8.Visible = False
                CP8_1.Value = 0
                CP8_1.Visible = False
                CP8_2.Value = 0
                CP8_2.Visible = False
                CP8_3.Value = 0
                CP8_3.Visible = False
            Else
                Producto8.Visible = True
                CP8_1.Enabled = True
                CP8_1.Visible = True
                CP8_2.Enabled = True
                CP8_2.Visible = True
                CP8_3.Enabled = True
                CP8_3.Visible = True
            End If
        End Try
        Try
            ' A row hidden by the missing-file branch is shown again only through the Else branch.
            ' If Producto9.txt is absent on one call and restored with a name before the next, the
            ' next call sets Producto9.Text but leaves Producto9 and all three inputs hidden, and
            ' CP9_1 stays disabled.
            Producto9.Text = File.ReadAllLines(CurDir() & "/Productos/Producto9.txt")(0)
        Catch ex As Exception
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto9.txt") = False Then
                CP9_1.Enabled = False
                Producto9.Text = ""
                Producto9.Visible = False
                CP9_1.Value = 0
                CP9_1.Visible = False
                CP9_2.Value = 0
                CP9_2.Visible = False
                CP9_3.Value = 0
                CP9_3.Visible = False
            Else
                Producto9.Visible = True
                CP9_1.Enabled = True
                CP9_1.Visible = True
                CP9_2.Enabled = True
                CP9_2.Visible = True
                CP9_3.Enabled = True
                CP9_3.Visible = True
            End If
        End Try
        Try
            ' Nothing links a file to its controls except the literal number in the path and in
            ' the control names. Producto10.txt has no zero padding, and the number in the file
            ' name must match the number in Producto10 and CP10_1 to CP10_3.
            Producto10.Text = File.ReadAllLines(CurDir() & "/Productos/Producto10.txt")(0)
        Catch ex As Exception
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto10.txt") = False Then
                CP10_1.Enabled = False
                Producto10.Text = ""
                Producto10.Visible = False
                CP10_1.Value = 0
                CP10_1.Visible = False
                CP10_2.Value = 0
                CP10_2.Visible = False
                CP10_3.Value = 0
                CP10_3.Visible = False
            Else
                Producto10.Visible = True
                CP10_1.Enabled = True
                CP10_1.Visible = True
                CP10_2.Enabled = True
                CP10_2.Visible = True
                CP10_3.Enabled = True
                CP10_3.Visible = True
            End If
        End Try
        Try
            ' A file held open exclusively by another program makes the read throw while the file
            ' still exists. The row is then shown, its three inputs are enabled, and the name from
            ' before stays.
            Producto11.Text = File.ReadAllLines(CurDir() & "/Productos/Producto11.txt")(0)
        Catch ex As Exception
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto11.txt") = False Then
                CP11_1.Enabled = False
                Producto11.Text = ""
                Producto11.Visible = False
                CP11_1.Value = 0
                CP11_1.Visible = False
                CP11_2.Value = 0
                CP11_2.Visible = False
                CP11_3.Value = 0
                CP11_3.Visible = False
            Else
                Producto11.Visible = True
                CP11_1.Enabled = True
                CP11_1.Visible = True
                CP11_2.Enabled = True
                CP11_2.Visible = True
                CP11_3.Enabled = True
                CP11_3.Visible = True
            End If
        End Try
        Try
            ' A zero-byte Producto12.txt gives an empty array, so index 0 throws. FileExists is
            ' True, so the Else branch shows the row with its previous name and enables the
            ' inputs.
            Producto12.Text = File.ReadAllLines(CurDir() & "/Productos/Producto12.txt")(0)
        Catch ex As Exception
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto12.txt") = False Then
                CP12_1.Enabled = False
                Producto12.Text = ""
                Producto12.Visible = False
                CP12_1.Value = 0
                CP12_1.Visible = False
                CP12_2.Value = 0
                CP12_2.Visible = False
                CP12_3.Value = 0
                CP12_3.Visible = False
            Else
                Producto12.Visible = True
                CP12_1.Enabled = True
                CP12_1.Visible = True
                CP12_2.Enabled = True
                CP12_2.Visible = True
                CP12_3.Enabled = True
                CP12_3.Visible = True
            End If
        End Try
        Try
            ' A file holding only a line break is different from an empty file. ReadAllLines
            ' returns one empty line, the read succeeds, and Producto13.Text becomes "", with no
            ' branch run.
            Producto13.Text = File.ReadAllLines(CurDir() & "/Productos/Producto13.txt")(0)
        Catch ex As Exception
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto13.txt") = False Then
                CP13_1.Enabled = False
                Producto13.Text = ""
                Producto13.Visible = False
                CP13_1.Value = 0
                CP13_1.Visible = False
                CP13_2.Value = 0
                CP13_2.Visible = False
                CP13_3.Value = 0
                CP13_3.Visible = False
            Else
                Producto13.Visible = True
                CP13_1.Enabled = True
                CP13_1.Visible = True
                CP13_2.Enabled = True
                CP13_2.Visible = True
                CP13_3.Enabled = True
                CP13_3.Visible = True
            End If
        End Try
        Try
            ' FileExists also returns False when the caller cannot read the folder. A permission
            ' failure on Productos can therefore take the hide branch rather than the Else branch.
            Producto14.Text = File.ReadAllLines(CurDir() & "/Productos/Producto14.txt")(0)
        Catch ex As Exception
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto14.txt") = False Then
                CP14_1.Enabled = False
                Producto14.Text = ""
                Producto14.Visible = False
                CP14_1.Value = 0
                CP14_1.Visible = False
                CP14_2.Value = 0
                CP14_2.Visible = False
                CP14_3.Value = 0
                CP14_3.Visible = False
            Else
                Producto14.Visible = True
                CP14_1.Enabled = True
                CP14_1.Visible = True
                CP14_2.Enabled = True
                CP14_2.Visible = True
                CP14_3.Enabled = True
                CP14_3.Visible = True
            End If
        End Try
        Try
            ' Each branch changes only the name and the three inputs of its own row. Rows depend
            ' on one another only through the shared Productos folder and the order in which they
            ' run.
            Producto15.Text = File.ReadAllLines(CurDir() & "/Productos/Producto15.txt")(0)
        Catch ex As Exception
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto15.txt") = False Then
                CP15_1.Enabled = False
                Producto15.Text = ""
                Producto15.Visible = False
                CP15_1.Value = 0
                CP15_1.Visible = False
                CP15_2.Value = 0
                CP15_2.Visible = False
                CP15_3.Value = 0
                CP15_3.Visible = False
            Else
                Producto15.Visible = True
                CP15_1.Enabled = True
                CP15_1.Visible = True
                CP15_2.Enabled = True
                CP15_2.Visible = True
                CP15_3.Enabled = True
                CP15_3.Visible = True
            End If
        End Try
        Try
            ' Any exception from the read lands in this Catch, including one for a path Windows
            ' rejects. Such a path can come from the current directory. FileExists returns False
            ' for an invalid path, so the row is hidden.
            Producto16.Text = File.ReadAllLines(CurDir() & "/Productos/Producto16.txt")(0)
        Catch ex As Exception
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto16.txt") = False Then
                CP16_1.Enabled = False
                Producto16.Text = ""
                Producto16.Visible = False
                CP16_1.Value = 0
                CP16_1.Visible = False
                CP16_2.Value = 0
                CP16_2.Visible = False
                CP16_3.Value = 0
                CP16_3.Visible = False
            Else
                Producto16.Visible = True
                CP16_1.Enabled = True
                CP16_1.Visible = True
                CP16_2.Enabled = True
                CP16_2.Visible = True
                CP16_3.Enabled = True
                CP16_3.Visible = True
            End If
        End Try
        Try
            Producto17.Text = File.ReadAllLines(CurDir() & "/Productos/Producto17.txt")(0)
        Catch ex As Exception
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto17.txt") = False Then
                CP17_1.Enabled = False
                Producto17.Text = ""
                Producto17.Visible = False
                CP17_1.Value = 0
                CP17_1.Visible = False
                CP17_2.Value = 0
                CP17_2.Visible = False
                CP17_3.Value = 0
                CP17_3.Visible = False
            Else
                Producto17.Visible = True
                CP17_1.Enabled = True
                CP17_1.Visible = True
                CP17_2.Enabled = True
                CP17_2.Visible = True
                CP17_3.Enabled = True
                CP17_3.Visible = True
            End If
        End Try
        Try
            ' The Else branch enables and shows the row but never clears Text or Value. A row that
            ' was hidden and zeroed earlier reappears with an empty name and zero counts.
            Producto18.Text = File.ReadAllLines(CurDir() & "/Productos/Producto18.txt")(0)
        Catch ex As Exception
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto18.txt") = False Then
                CP18_1.Enabled = False
                Producto18.Text = ""
                Producto18.Visible = False
                CP18_1.Value = 0
                CP18_1.Visible = False
                CP18_2.Value = 0
                CP18_2.Visible = False
                CP18_3.Value = 0
                CP18_3.Visible = False
            Else
                Producto18.Visible = True
                CP18_1.Enabled = True
                CP18_1.Visible = True
                CP18_2.Enabled = True
                CP18_2.Visible = True
                CP18_3.Enabled = True
                CP18_3.Visible = True
            End If
        End Try
        Try
            ' This is the last row. After it the function ends, so no file past Producto19.txt is
            ' read, even if one exists in the folder.
            Producto19.Text = File.ReadAllLines(CurDir() & "/Productos/Producto19.txt")(0)
        Catch ex As Exception
            If My.Computer.FileSystem.FileExists(CurDir() & "/Productos/Producto19.txt") = False Then
                CP19_1.Enabled = False
                Producto19.Text = ""
                Producto19.Visible = False
                CP19_1.Value = 0
                CP19_1.Visible = False
                CP19_2.Value = 0
                CP19_2.Visible = False
                CP19_3.Value = 0
                CP19_3.Visible = False
            Else
                Producto19.Visible = True
                CP19_1.Enabled = True
                CP19_1.Visible = True
                CP19_2.Enabled = True
                CP19_2.Visible = True
                CP19_3.Enabled = True
                CP19_3.Visible = True
            End If
        End Try
    End Function
End Class
