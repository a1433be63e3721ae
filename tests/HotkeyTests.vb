''' <summary>
''' Hands Form1 WM_HOTKEY messages through Ui.Hotkey, which calls WndProc directly with the id, and
''' checks what each id does: 0 to 5 for quick commands, 300 to 302 for direct selection, and 400
''' for the window position. It also checks that 100, 200, 300 and 400 do nothing while enmenu is
''' set. Message box captions are read from Seen.
''' </summary>
Public Class HotkeyTests
    <Fact>
    Sub QuickCommandsCopyTheirLineOfTextos()
        Ui.Run(Sub()
                   ' The first three lines are the invoice texts, so id 1 copies the fourth line
                   ' and id 2 meets the empty fifth line.
                   Texts("Factura:", "Gracias.", "Total:", "/me saluda", "", "c", "d", "/me cinco", "", "", "", "", "/me cero")
                   Dim main = Start()
                   Hotkey(1)
                   Assert.Equal("/me saluda", Clipboard.GetText())
                   Hotkey(2)
                   Assert.Equal({"Sin comando rápido asignado."}, Seen)
                   ' Ids 5 and 0 leave the clipboard as it was and show no message, as the two
                   ' asserts below check.
                   Hotkey(5)
                   Hotkey(0)
                   Assert.Equal("/me saluda", Clipboard.GetText())
                   Assert.Single(Seen)
               End Sub)
    End Sub

    <Fact>
    Sub DirectSelectionLoadsItsSavedQuantities()
        Ui.Run(Sub()
                   Product(1, "Pan", "10", "15")
                   Product(2, "Leche", "20", "25")
                   Product(3, "Agua", "5", "8")
                   Dim main = Start()
                   ' Slot 3 is set before loading, to show that a config with two values leaves
                   ' the third quantity alone.
                   main.CP3.Value = 7
                   Hotkey(300)
                   Assert.Equal({"Falta Configuración"}, Seen)
                   Directory.CreateDirectory("Config")
                   ' SD1.config holds 4 and 5 on CR-separated lines, which become the quantities
                   ' of slots 1 and 2.
                   File.WriteAllText("Config/SD1.config", "4" & vbCr & "5" & vbCrLf)
                   File.WriteAllText("Config/SD2.config", "9" & vbCr & "9" & vbCrLf)
                   File.WriteAllText("Config/SD3.config", "8" & vbCr & "8" & vbCrLf)
                   Hotkey(300)
                   Assert.Equal({4D, 5D, 7D}, {main.CP1.Value, main.CP2.Value, main.CP3.Value})
                   ' Ids 301 and 302 change no quantity and show no message, even with SD2 and SD3
                   ' in place.
                   Hotkey(301)
                   Hotkey(302)
                   Assert.Equal({4D, 5D, 7D}, {main.CP1.Value, main.CP2.Value, main.CP3.Value})
                   Assert.Single(Seen)
               End Sub)
    End Sub

    <Fact>
    Sub WindowKeysWorkOnlyOutsideTheMenus()
        Ui.Run(Sub()
                   Dim main = Start()
                   main.Location = New Drawing.Point(0, 0)
                   Hotkey(400)
                   Dim centred = main.Location
                   Assert.NotEqual(New Drawing.Point(0, 0), centred)
                   main.Location = New Drawing.Point(0, 0)
                   ' While enmenu is True, id 400 no longer moves the form. Ids 100 and 300, which
                   ' would otherwise warn about missing Textos or missing config, stay silent.
                   enmenu = True
                   Hotkey(400)
                   Hotkey(100)
                   Hotkey(200)
                   Hotkey(300)
                   Assert.Equal(New Drawing.Point(0, 0), main.Location)
                   Assert.Empty(Seen)
               End Sub)
    End Sub
End Class
