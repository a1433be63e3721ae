''' <summary>
''' Checks the donation key window (Form13) and what the program does at start when no working key
''' is held. Each test runs on the UI thread through Ui.Run, starts Form1 with Ui.Start, reads the
''' stored key through Ui.KeyFile and the captions of modal windows through Seen. A restart is made
''' by dropping the default Form1 and Form2 so that the next Start builds and loads them anew.
''' </summary>
Public Class DonationTests
    <Fact>
    Sub MadeUpKeyIsStoredAsTypedAndStillLocksTheNextStart()
        Ui.Run(Sub()
                   Dim main = Start()
                   main.ColaboraAZenlafenToolStripMenuItem.PerformClick()
                   Dim window = Forms.Form13
                   window.Button1.PerformClick()
                   ' An empty box is refused with the "Falta la clave" notice, and the file keeps
                   ' the "-" that start wrote.
                   Assert.Equal({"Falta la clave"}, Seen)
                   Assert.Equal("-", File.ReadAllText(KeyFile()))
                   window.TextBox1.Text = "CLAVE-INVENTADA-123"
                   window.Button1.PerformClick()
                   Assert.Equal("CLAVE-INVENTADA-123", File.ReadAllText(KeyFile()))
                   Assert.True(window.IsDisposed)
                   ' Without this, Start would hand back the same loaded forms and the start
                   ' checks would not run again.
                   Forms.Form1 = Nothing
                   Forms.Form2 = Nothing
                   main = Start()
                   ' The typed key is stored as it is, yet after the restart slots 7 and 19 stay
                   ' locked and activado stays False.
                   Assert.False(main.CP7.Enabled Or main.CP19.Enabled Or Forms.Form2.Producto7.Enabled Or activado)
                   ' Form13 windows are cancelled and all others get OK, so the wait of up to 10
                   ' seconds for "Colabora :)" can't stall on another modal.
                   Answers(Function(f) If(TypeOf f Is Form13, DialogResult.Cancel, DialogResult.OK))
                   WaitFor(Function() Seen.Contains("Colabora :)"), 10)
               End Sub)
    End Sub

    <Fact>
    Sub WithoutAKeyTheExtraSlotsAreLockedAndCleared()
        Ui.Run(Sub()
                   Product(1, "Pan", "10", "15")
                   Product(7, "Extra", "10", "15")
                   Directory.CreateDirectory("Config")
                   File.WriteAllText("Config/SD1.config", "1")
                   Forms.Form2.Producto7.Text = "Extra"
                   Dim main = Start()
                   Assert.Equal("-", File.ReadAllText(KeyFile()))
                   Assert.True(File.Exists("Productos/Producto1.txt"))
                   ' With no key, start deletes the slot 7 product file and Config/SD1.config but
                   ' keeps slot 1's file.
                   Assert.False(File.Exists("Productos/Producto7.txt") Or File.Exists("Config/SD1.config"))
                   Assert.False(main.CP7.Enabled Or main.CP13.Enabled Or main.CP19.Enabled Or activado)
                   Assert.False(Forms.Form2.Producto7.Enabled Or Forms.Form2.Producto19.Enabled)
                   Assert.Equal({"", ""}, {Forms.Form2.Producto7.Text, main.Producto7.Text})
                   Assert.True(main.CP1.Enabled)
               End Sub)
    End Sub
End Class
