Public Class StartTests
    <Fact>
    Sub StartShowsTheProductsOfTheWorkingFolder()
        Ui.Run(Sub()
                   Product(1, "Pan", "10", "15")
                   Dim main = Start()
                   Assert.Equal("Pan", main.Producto1.Text)
                   Assert.Equal("15", main.PP1.Text)
                   Assert.True(main.Producto1.Visible And main.CP1.Enabled)
                   Assert.False(main.Producto2.Visible Or main.CP2.Visible)
               End Sub)
    End Sub

End Class
