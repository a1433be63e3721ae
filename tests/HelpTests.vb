''' <summary>
''' Opens the help window (Form9) modally from Form1's Ayuda menu through Ui.Inside, clicks each
''' topic button in turn and checks the title and text it fills in. It also checks the alternate
''' title that the last topic shows once activado is set, the reset done by cerrar, and that enmenu
''' is set only while the help is open.
''' </summary>
Public Class HelpTests
    <Fact>
    Sub EachTopicFillsTheHelpAndCloseGreetsAgain()
        Ui.Run(Sub()
                   Dim main = Start()
                   Inside(Of Form9)(AddressOf main.AyudaToolStripMenuItem.PerformClick,
                                    Sub(help)
                                        Assert.True(enmenu)
                                        Dim topics As New List(Of String)
                                        ' The titles are gathered in click order, so a reordered
                                        ' button changes the list compared below.
                                        For Each topic In {help.Button1, help.Button2, help.Button3, help.Button4, help.Button5, help.Button6}
                                            topic.PerformClick()
                                            Assert.NotEmpty(help.Linea2.Text)
                                            topics.Add(help.Titulo.Text)
                                        Next
                                        Assert.Equal({"Primeros Pasos", "Comandos Rápidos", "Accesos Rápidos", "Soporte del programa", "Selección Directa", "Beneficios de la Activación"}, topics)
                                        ' activado is read when Button6 is clicked, so setting it
                                        ' first switches the title to "Programa Activado".
                                        activado = True
                                        help.Button6.PerformClick()
                                        Assert.Equal("Programa Activado", help.Titulo.Text)
                                        help.cerrar.PerformClick()
                                        Assert.Equal({"Hola", ""}, {help.Titulo.Text, help.Linea2.Text})
                                    End Sub)
                   Assert.False(enmenu)
               End Sub)
    End Sub
End Class
