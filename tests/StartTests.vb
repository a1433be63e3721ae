''' <summary>
''' Checks the ways the program starts: showing the saved products, the update check of Form8
''' against the local server that Ui.Serve starts, the offline prompt when no server answers, and
''' the first-run chain from Form5 through Form6 and Form9 to the main screen. Tests that need the
''' update check show Forms.Form1 directly instead of calling Ui.Start, which switches the check
''' off.
''' </summary>
Public Class StartTests
    <Fact>
    Sub StartShowsTheProductsOfTheWorkingFolder()
        Ui.Run(Sub()
                   Product(1, "Pan", "10", "15")
                   Dim main = Start()
                   Assert.Equal("Pan", main.Producto1.Text)
                   Assert.Equal("15", main.PP1.Text)
                   Assert.True(main.Producto1.Visible And main.CP1.Enabled)
                   ' A slot with no product file keeps its name and quantity hidden.
                   Assert.False(main.Producto2.Visible Or main.CP2.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub UpdateCheckShowsBothVersionsThenStarts()
        Ui.Run(Sub()
                   Product(1, "Pan", "10", "15")
                   File.WriteAllText("Licence.dat", "")
                   ' The server answers every request with a zip whose online_version holds "1.9".
                   ObdaTro.My.MySettings.Default("UpdateUrl") = Serve("1.9")
                   Dim shown As New List(Of String)
                   Dim splash = Forms.Form8
                   ' The label text is recorded on each change, because it may be replaced before
                   ' the test can read it.
                   AddHandler splash.msgupdate.TextChanged, Sub() shown.Add(splash.msgupdate.Text)
                   Forms.Form1.Show()
                   ' The current version and the published one are shown on two lines joined by
                   ' CR, and the main screen still loads afterwards.
                   Assert.Contains("Versión Actual: 1.31" & vbCr & "Última versión: 1.9", shown)
                   Assert.Equal("Pan", Forms.Form1.Producto1.Text)
               End Sub)
    End Sub

    <Fact>
    Sub WithoutTheServerTheProgramOffersToStartOffline()
        Ui.Run(Sub()
                   Product(1, "Pan", "10", "15")
                   File.WriteAllText("Licence.dat", "")
                   ' No server is started, so the URL that Ui.Reset sets fails. Answering Yes to
                   ' the connection message starts the program without the update.
                   Answers(Function(f) If(f.Text = "No se pudo conectar al servidor.", DialogResult.Yes, DialogResult.None))
                   Forms.Form1.Show()
                   Assert.Contains("No se pudo conectar al servidor.", Seen)
                   Assert.Equal("Pan", Forms.Form1.Producto1.Text)
               End Sub)
    End Sub

    <Fact>
    Sub FirstRunEndsOnTheMainScreen()
        Ui.Run(Sub()
                   ' With no Licence.dat, start shows the welcome, and Form9's cerrar reads
                   ' "Comencemos..." for this first run.
                   Dim first = Start(licence:=False)
                   Dim welcome = Forms.Form5
                   Assert.True(welcome.Visible)
                   Assert.Equal("Comencemos...", Forms.Form9.cerrar.Text)
                   welcome.Button1.PerformClick()
                   Dim terms = Forms.Form6
                   Assert.True(terms.Visible)
                   terms.Button1.PerformClick()
                   Assert.True(File.Exists("Licence.dat"))
                   Dim help = Forms.Form9
                   Assert.True(help.Visible)
                   ' The product is written only now, so slot 1 showing "Pan" later proves the
                   ' main screen is loaded after cerrar.
                   Product(1, "Pan", "10", "15")
                   Answers(Function(f) If(f.Text = "No se pudo conectar al servidor.", DialogResult.Yes, DialogResult.None))
                   help.cerrar.PerformClick()
                   ' The first Form1 is closed too, and Forms.Form1 then gives a new default
                   ' instance, which runs the update check that is answered above.
                   Assert.True(welcome.IsDisposed And terms.IsDisposed And first.IsDisposed)
                   Assert.True(Forms.Form1.Visible)
                   Assert.Equal("Pan", Forms.Form1.Producto1.Text)
               End Sub)
    End Sub
End Class
