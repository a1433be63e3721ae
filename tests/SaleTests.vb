''' <summary>
''' Builds invoices from the quantity boxes, the product files and the three lines of
''' Textos/Textos.txt, through Button1 or hotkey 100. The tests check the text put on the clipboard,
''' the pagar label, the Panel and the shared proximo flag. They also check the order in which bad
''' input is refused, and the Form7 confirmation that Button2 or hotkey 200 opens as an MDI child of
''' Form1. Only Form7's Confirmar clears the sale.
''' </summary>
Public Class SaleTests
    <Fact>
    Sub InvoiceGoesToTheClipboardWithItsTotal()
        Ui.Run(Sub()
                   Texts("Factura:", "Gracias.", "Total a pagar:")
                   Product(1, "Pan", "10", "15")
                   Product(2, "Leche", "20", "25")
                   Dim main = Start()
                   main.CP1.Value = 3
                   main.CP2.Value = 2
                   main.Button1.PerformClick()
                   Assert.Equal("Factura: [x3] Pan ($15 c/u) = $45 | [x2] Leche ($25 c/u) = $50 | Total a pagar: $95 <<  Gracias.", Clipboard.GetText())
                   Assert.Equal("$95", main.pagar.Text)
                   ' proximo marks that a next-customer confirmation is due for this invoice.
                   Assert.True(main.Panel.Visible And proximo)
               End Sub)
    End Sub

    <Fact>
    Sub InvoiceIsRefusedUntilTextsQuantityAndPricesAreRight()
        Ui.Run(Sub()
                   Product(1, "Pan", "10", "15")
                   Product(2, "Roto", "10", "x")
                   Dim main = Start()
                   Clipboard.SetText("antes")
                   ' The checks run in this order: no Textos file, then only two lines, then a
                   ' first line starting with a space ("Se necesita atención"), then no quantity
                   ' chosen.
                   Hotkey(100)
                   Texts("Factura:", "Gracias.")
                   Hotkey(100)
                   Texts(" Factura:", "Gracias.", "Total:")
                   Hotkey(100)
                   Texts("Factura:", "Gracias.", "Total:")
                   Hotkey(100)
                   Assert.Equal({"Se necesita Configuración", "Se necesita Configuración", "Se necesita atención", "Se necesita seleccionar una cantidad."}, Seen)
                   main.CP1.Value = 1
                   proximo = True
                   ' Slot 2's price "x" voids the invoice even though only slot 1 has a quantity.
                   ' It also clears proximo, set by hand here, and leaves the clipboard untouched.
                   Hotkey(100)
                   Assert.Equal({"Problema de precio de Venta", " Factura anulada."}, Seen.Skip(4))
                   Assert.False(proximo)
                   Assert.Equal("antes", Clipboard.GetText())
               End Sub)
    End Sub

    <Fact>
    Sub NextCustomerIsConfirmedOncePerInvoice()
        Ui.Run(Sub()
                   Texts("Factura:", "Gracias.", "Total:")
                   Product(1, "Pan", "10", "15")
                   Product(2, "Leche", "20", "25")
                   Dim main = Start()
                   main.CP1.Value = 3
                   main.CP2.Value = 1
                   Hotkey(100)
                   ' While Form7 is open, the sale grid, Button1 and the menu are blocked.
                   main.Button2.PerformClick()
                   Dim confirm = main.MdiChildren.OfType(Of Form7).Single()
                   Assert.False(main.TableLayoutPanel2.Enabled Or main.Button1.Visible Or main.MenuStrip1.Enabled)
                   ' Button2 of Form7 only gives the screen back; quantities stay and proximo
                   ' stays True.
                   confirm.Button2.PerformClick()
                   Assert.Equal(3D, main.CP1.Value)
                   Assert.True(main.TableLayoutPanel2.Enabled And main.Button1.Visible And main.Button2.Visible And main.MenuStrip1.Enabled)
                   ' Because proximo is still True, hotkey 200 opens the confirmation again.
                   Hotkey(200)
                   main.MdiChildren.OfType(Of Form7).Single().Button1.PerformClick()
                   Assert.Equal({0D, 0D}, {main.CP1.Value, main.CP2.Value})
                   Assert.Equal("-", main.pagar.Text)
                   Assert.False(main.Panel.Visible Or main.IsMdiContainer Or enmenu)
                   Assert.True(main.TableLayoutPanel2.Enabled And main.Button1.Visible And main.MenuStrip1.Enabled)
                   ' After Confirmar, proximo is False, so hotkey 200 opens nothing: one
                   ' confirmation per invoice.
                   Hotkey(200)
                   Assert.False(main.IsMdiContainer)
                   Assert.Empty(main.MdiChildren)
               End Sub)
    End Sub
End Class
