''' <summary>
''' Drives the product manager (Form2), opened modally from Form1's Menu item through Ui.Inside,
''' which gives message boxes OK and closes the manager with Cancel after the work. Each numbered
''' slot has a name box, a cost PC and a price PV. Button1 saves the slots and Button2 shows each
''' margin. The tests then read the Productos files, the sales screen of Form1 and the captions in
''' Seen. Products are stored one file per slot as name, cost and price lines, and Form1 shows the
''' name with the selling price.
''' </summary>
Public Class ProductTests
    <Fact>
    Sub SavedProductsAppearOnTheSalesScreen()
        Ui.Run(Sub()
                   Dim main = Start()
                   Inside(Of Form2)(AddressOf main.Menu.PerformClick,
                                    Sub(manager)
                                        manager.Producto1.Text = "Pan"
                                        manager.PC1.Value = 10
                                        manager.PV1.Value = 15
                                        manager.Producto2.Text = "Leche"
                                        manager.PC2.Value = 20
                                        manager.PV2.Value = 25
                                        manager.Button1.PerformClick()
                                    End Sub)
                   ' ReadAllLines splits on the CR that joins the three values, giving name, cost
                   ' and price.
                   Assert.Equal({"Pan", "10", "15"}, File.ReadAllLines("Productos/Producto1.txt"))
                   Assert.Equal({"Leche", "20", "25"}, File.ReadAllLines("Productos/Producto2.txt"))
                   ' The PP labels show the selling price (15, 25), not the cost.
                   Assert.Equal({"Pan", "15", "Leche", "25"}, {main.Producto1.Text, main.PP1.Text, main.Producto2.Text, main.PP2.Text})
                   Assert.True(main.Producto2.Visible And main.CP2.Visible And main.CP2.Enabled)
                   ' One "Producto guardado" notice is expected for each saved slot, so two here.
                   Assert.Equal(2, Seen.Where(Function(s) s = "Producto guardado").Count())
                   Assert.False(enmenu)
               End Sub)
    End Sub

    <Fact>
    Sub ManagerShowsWhatWasSavedAndKeepsItsRules()
        Ui.Run(Sub()
                   Product(2, "Leche", "20", "25")
                   Dim main = Start()
                   Inside(Of Form2)(AddressOf main.Menu.PerformClick,
                                    Sub(manager)
                                        ' The manager loads slot 2 from its file, both as text and
                                        ' as numeric value.
                                        Assert.Equal({"Leche", "20", "25"}, {manager.Producto2.Text, manager.PC2.Text, manager.PV2.Text})
                                        Assert.Equal({20D, 25D}, {manager.PC2.Value, manager.PV2.Value})
                                        ' Slot 1 gets a name and cost but keeps a price of 0, and
                                        ' slot 2's name is cleared.
                                        manager.Producto1.Text = "Pan"
                                        manager.PC1.Value = 10
                                        manager.Producto2.Text = ""
                                        manager.Button1.PerformClick()
                                    End Sub)
                   ' The zero price of slot 1 brings the "Precio Incorrecto" notice, and nothing
                   ' is reported saved.
                   Assert.Contains("Precio Incorrecto", Seen)
                   Assert.DoesNotContain("Producto guardado", Seen)
                   ' Slot 1 is not written, and the cleared name removes slot 2's existing file
                   ' and its row on the sales screen.
                   Assert.False(File.Exists("Productos/Producto1.txt") Or File.Exists("Productos/Producto2.txt"))
                   Assert.False(main.Producto2.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub ProfitShowsTheSignAndColourOfEachMargin()
        Ui.Run(Sub()
                   Dim main = Start()
                   Inside(Of Form2)(AddressOf main.Menu.PerformClick,
                                    Sub(manager)
                                        manager.PC1.Value = 10
                                        manager.PV1.Value = 15
                                        manager.PC2.Value = 15
                                        manager.PV2.Value = 10
                                        manager.PC3.Value = 7
                                        manager.PV3.Value = 7
                                        manager.Button2.PerformClick()
                                        ' The margin is price minus cost with the sign in
                                        ' brackets: 15 − 10 gives "[+] 5" in green, and 10 − 15
                                        ' gives "[-] 5" in dark red. A zero margin, 7 − 7, counts
                                        ' as not positive: "[-] 0" in dark red.
                                        Assert.Equal({"[+] 5", "[-] 5", "[-] 0"}, {manager.Rent1.Text, manager.Rent2.Text, manager.Rent3.Text})
                                        Assert.Equal({Drawing.Color.Green, Drawing.Color.DarkRed, Drawing.Color.DarkRed}, {manager.Rent1.ForeColor, manager.Rent2.ForeColor, manager.Rent3.ForeColor})
                                    End Sub)
               End Sub)
    End Sub
End Class
