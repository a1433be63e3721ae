''' <summary>
''' Tests the utilities menu by simulating clicks inside Ui.Run. Each test starts the main form,
''' opens the utilities child through OpenUtilities, and then clicks one of its buttons. The test
''' checks that the editor it opens replaces the menu and brings back the main screen. It also
''' checks that closing the editor saves values to files, and that reopening the editor reads them
''' back.
''' </summary>
Public Class UtilityTests
    ''' <summary>
    ''' Fails unless the click hides the main controls. Single also throws unless exactly one Form11
    ''' MDI child is open.
    ''' </summary>
    Private Shared Function OpenUtilities(main As Form1) As Form11
        main.Utilidades.PerformClick()
        Assert.False(main.TableLayoutPanel2.Visible Or main.MenuStrip1.Visible Or main.Button1.Visible)
        Return main.MdiChildren.OfType(Of Form11).Single()
    End Function

    Private Shared Sub AssertScreenBack(main As Form1)
        Assert.True(main.TableLayoutPanel2.Visible And main.MenuStrip1.Visible And main.Button1.Visible And main.Button2.Visible)
        Assert.False(main.IsMdiContainer)
    End Sub

    <Fact>
    Sub TextsEditorSavesWhatItReadsBack()
        Ui.Run(Sub()
                   Dim main = Start()
                   Dim menu = OpenUtilities(main)
                   menu.Button1.PerformClick()
                   Dim editor = Forms.Form4
                   ' Opening the editor must dispose the menu.
                   Assert.True(editor.Visible And menu.IsDisposed)
                   AssertScreenBack(main)
                   editor.ComienzoFactura.Text = "Factura:"
                   editor.ComandoRapido1.Text = "/me saluda"
                   editor.Close()
                   ' The file is written on close. Index 3 is the fourth line, which holds the
                   ' first quick command.
                   Assert.Equal("/me saluda", File.ReadAllLines("Textos/Textos.txt")(3))
                   Assert.False(enmenu)
                   ' Reopening the editor must show the texts that were saved.
                   OpenUtilities(main).Button1.PerformClick()
                   Assert.Equal({"Factura:", "/me saluda"}, {Forms.Form4.ComienzoFactura.Text, Forms.Form4.ComandoRapido1.Text})
               End Sub)
    End Sub

    <Fact>
    Sub DirectSelectionEditorSavesTheThreeSets()
        Ui.Run(Sub()
                   Product(1, "Pan", "10", "15")
                   Dim main = Start()
                   Dim menu = OpenUtilities(main)
                   ' Button4 stays hidden until Button2 is clicked.
                   Assert.False(menu.Button4.Visible)
                   menu.Button2.PerformClick()
                   menu.Button4.PerformClick()
                   Dim editor = Forms.Form10
                   Assert.True(editor.Visible And editor.Producto1.Visible)
                   ' Only one product is seeded, so only the first product's controls are shown.
                   Assert.False(editor.Producto2.Visible Or editor.CP2_1.Visible)
                   AssertScreenBack(main)
                   editor.CP1_1.Value = 4
                   editor.CP1_3.Value = 6
                   editor.Close()
                   Assert.Equal({"Información guardada temporalmente"}, Seen)
                   ' Each set goes to its own config file. CP1_2 was never set, so 0 is saved.
                   Assert.Equal({"4", "0", "6"}, {"SD1", "SD2", "SD3"}.Select(Function(n) File.ReadAllLines("Config/" & n & ".config")(0)))
                   Hotkey(300)
                   ' After Hotkey(300), the main form's CP1 must hold the value 4 from the first
                   ' set.
                   Assert.Equal(4D, main.CP1.Value)
                   menu = OpenUtilities(main)
                   menu.Button2.PerformClick()
                   menu.Button4.PerformClick()
                   Assert.Equal(6D, Forms.Form10.CP1_3.Value)
               End Sub)
    End Sub

    <Fact>
    Sub ColourHelperCopiesTheChosenCode()
        Ui.Run(Sub()
                   Dim main = Start()
                   OpenUtilities(main).Button1.PerformClick()
                   Forms.Form4.AgregarColorToolStripMenuItem.PerformClick()
                   Dim helper = Forms.Form12
                   ' RGB 255, 128, 0 is FF, 80, 00 in hex, which gives the code {FF8000}.
                   helper.ColorDialog1.Color = Drawing.Color.FromArgb(255, 128, 0)
                   helper.Button1.PerformClick()
                   Assert.Equal("{FF8000}", Clipboard.GetText())
                   Assert.Equal("{FF8000}", helper.Codigo.Text)
               End Sub)
    End Sub
End Class
