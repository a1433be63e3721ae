' When the form closes, the values of three groups of 19 controls are written to the files
' SD1.config, SD2.config and SD3.config in a Config folder under the current directory. Each group
' has its own Try block, so a failed write shows an error box and the remaining groups are still
' saved. After the saves, a notice appears when activado is False, and enmenu is reset.
Imports System.ComponentModel

Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    Private Sub Form10_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        If My.Computer.FileSystem.DirectoryExists("\Config\") Then
        Else
            ' The folder is created relative to the current directory, which is also the base that
            ' CurDir() gives the writers below.
            My.Computer.FileSystem.CreateDirectory("Config")
        End If
        Try
            Dim archivo As System.IO.StreamWriter
            ' False means overwrite, so each close replaces the whole file with the current
            ' values.
            archivo = My.Computer.FileSystem.OpenTextFileWriter(CurDir() & "\Config\SD1.config", False)
            ' The 19 values are joined with a bare carriage return, and WriteLine adds the line
            ' terminator only after the last one. Values 5, 0 and 3 in the first three controls
            ' give "5", vbCr, "0", vbCr, "3" and so on, which a reader must split on vbCr.
            archivo.WriteLine(CP1_1.Value & vbCr & CP2_1.Value & vbCr & CP3_1.Value & vbCr & CP4_1.Value & vbCr & CP5_1.Value & vbCr & CP6_1.Value & vbCr & CP7_1.Value & vbCr & CP8_1.Value & vbCr & CP9_1.Value & vbCr & CP10_1.Value & vbCr & CP11_1.Value & vbCr & CP12_1.Value & vbCr & CP13_1.Value & vbCr & CP14_1.Value & vbCr & CP15_1.Value & vbCr & CP16_1.Value & vbCr & CP17_1.Value & vbCr & CP18_1.Value & vbCr & CP19_1.Value)
            archivo.Close()

        Catch ex As Exception
            MsgBox("No se pudo Guardar la Info de la SD 1", MsgBoxStyle.Critical, "Error de grabacion")
        End Try
        Try
            Dim archivo As System.IO.StreamWriter
            archivo = My.Computer.FileSystem.OpenTextFileWriter(CurDir() & "\Config\SD2.config", False)
            archivo.WriteLine(CP1_2.Value & vbCr & CP2_2.Value & vbCr & CP3_2.Value & vbCr & CP4_2.Value & vbCr & CP5_2.Value & vbCr & CP6_2.Value & vbCr & CP7_2.Value & vbCr & CP8_2.Value & vbCr & CP9_2.Value & vbCr & CP10_2.Value & vbCr & CP11_2.Value & vbCr & CP12_2.Value & vbCr & CP13_2.Value & vbCr & CP14_2.Value & vbCr & CP15_2.Value & vbCr & CP16_2.Value & vbCr & CP17_2.Value & vbCr & CP18_2.Value & vbCr & CP19_2.Value)
            archivo.Close()
        Catch ex As Exception
            MsgBox("No se pudo Guardar la Info de la SD 2", MsgBoxStyle.Critical, "Error de grabacion")
        End Try
        Try
            Dim archivo As System.IO.StreamWriter
            archivo = My.Computer.FileSystem.OpenTextFileWriter(CurDir() & "\Config\SD3.config", False)
            archivo.WriteLine(CP1_3.Value & vbCr & CP2_3.Value & vbCr & CP3_3.Value & vbCr & CP4_3.Value & vbCr & CP5_3.Value & vbCr & CP6_3.Value & vbCr & CP7_3.Value & vbCr & CP8_3.Value & vbCr & CP9_3.Value & vbCr & CP10_3.Value & vbCr & CP11_3.Value & vbCr & CP12_3.Value & vbCr & CP13_3.Value & vbCr & CP14_3.Value & vbCr & CP15_3.Value & vbCr & CP16_3.Value & vbCr & CP17_3.Value & vbCr & CP18_3.Value & vbCr & CP19_3.Value)
            archivo.Close()
        Catch ex As Exception
            MsgBox("No se pudo Guardar la Info de la SD 3", MsgBoxStyle.Critical, "Error de grabacion")
        End Try
        ' The notice depends only on activado, and all three files have already been written by
        ' this point.
        If activado = False Then
            MsgBox("Recuerda que si activas el LanterioCalculator NEO con tu clave de donación, podrás recordar esta configuración permanentemente aunque cierres el programa." &
                   vbCr & vbCr & "Mientras el programa no esté activado, la selección directa solo será de memoria temporal (Una vez que cierres el programa se perderá.) y solo podrás utilizar 1 de las 3 selecciones disponibles", MsgBoxStyle.Exclamation, "Información guardada temporalmente")
        End If
        ' This is cleared on every close, whether or not the saves succeeded.
        enmenu = False
    End Sub
End Class
