''' <summary>
''' Shows in-app help: each topic button makes the title label and the three body labels visible,
''' then fills them with fixed Spanish text, replacing whatever the previous topic wrote. The close
''' button returns to Form1, tries to close Form5 and Form6, closes this form, resets the labels to
''' the greeting text and clears the shared enmenu flag. The activation button reads the shared
''' activado flag to choose between a benefits text and a thank-you text.
''' </summary>
Public Class Form9
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Visibility is switched on before any text is set, so the labels show even if they were
        ' hidden before the click.
        Titulo.Visible = True
        Linea1.Visible = True
        Linea2.Visible = True
        Linea3.Visible = True

        Titulo.Text = "Primeros Pasos"
        ' Chr(13) is a bare carriage return with no line feed, and most texts in this form break
        ' their lines this way.
        Linea1.Text = "Te damos la bienvenida al LanterioCalculator™ NEO." & Chr(13) & "El programa que te ayudará a rolear el Badulaque de la manera más rápida y facil posible."

        Linea2.Text = "Para comenzar, agrega los Productos que quieras vender en el menú de: 'Gestionar Productos.'" & Chr(13) & "Una vez hayas agregado los productos que desees vender, presiona en Guardar, y los mismos aparecerán en la pantalla de Venta para que puedan ser facturados con el precio que le hayas asignado."

        Linea3.Text = "Cuando ya tengas seleccionados todos los productos que el cliente solicitó, presiona en 'Facturar', " & Chr(13) & "y la Factura se copiará de manera automática en el portapapeles, para que puedas pegarla en el chat del juego (CTRL + V) y así rolear dicha Factura. " & Chr(13) & "Cuando estes listo para el próximo cliente presiona en 'Siguiente Cliente.' y confirma la selección en la pantalla que te aparecerá."
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Titulo.Visible = True
        Linea1.Visible = True
        Linea2.Visible = True
        Linea3.Visible = True

        Titulo.Text = "Comandos Rápidos"
        Linea1.Text = "Una de las características principales del LanterioCalculator™ NEO son los Comandos rápidos."

        Linea2.Text = "Los mismos te permiten acceder rapidamente a un texto que tu quieras utilizar de manera frecuente." & Chr(13) & "Utilizar los comandos rápidos es muy sencillo!" & Chr(13) & Chr(13) & "Primero debes ir al menú de 'Personalizar' y ahí elegirás el comando rápido que corresponda a un número. Por ejemplo, el comando rápido 1, se utiliza con la combinación de Teclas: 'ALT + 1' y así con cada uno."

        ' The text describes ten slots, keys 1 through 9 plus 0 on the top number row, which
        ' matches the ten-command figure in the activation text.
        Linea3.Text = "Puedes guardar hasta 10 comandos rápidos de tu elección, desde el número 1" & Chr(13) & " hasta el número 0 de tu teclado numérico superior." & Chr(13) & Chr(13) & "Te recomendamos y recordamos que probablemente debes incluir al comienzo de cada comando rápido" & Chr(13) & "el '/me' o '/do' para que puedas realizar el roleo de manera correcta y no haya errores de OOC cuando copies el mensaje."
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Titulo.Visible = True
        Linea1.Visible = True
        Linea2.Visible = True
        Linea3.Visible = True

        Titulo.Text = "Accesos Rápidos"
        Linea1.Text = "Así como existen los comandos rápidos, tambien hay Accesos Rápidos que te permiten realizar acciones rapidamente para evitar moviendo el mouse y cambiando de pantalla todo el tiempo."

        ' The trailing and leading runs of spaces are part of the strings and reach the label
        ' unchanged, so editing them shifts how the lines sit in the label.
        Dim es1 As String = "Los accesos rápidos actuales son los siguientes:               "
        Dim es2 As String = Chr(13) & Chr(13) & "-> CTRL + F:    Facturar   "
        Dim es3 As String = Chr(13) & "       -> CTRL + S:    Siguiente Cliente         "
        Dim es5 As String = Chr(13) & Chr(13) & "        -> CTRL + FLECHA ARRIBA:    Trae al Frente al LanterioCalculator            "
        Dim es4 As String = Chr(13) & "   -> CTRL + FLECHA ABAJO:    Minimiza el LanterioCalculator                           "

        Dim es6 As String = "   Podrían incluirse nuevos Accesos rápidos en el futuro."

        ' The parts join in the order es1, es2, es3, es5, es4, so the CTRL + up-arrow line appears
        ' before the CTRL + down-arrow line despite the variable numbering.
        Linea2.Text = es1 + es2 + es3 + es5 + es4

        Linea3.Text = es6
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Titulo.Visible = True
        Linea1.Visible = True
        Linea2.Visible = True
        Linea3.Visible = True

        Titulo.Text = "Soporte del programa"
        Linea1.Text = "¿Encontraste una falla en el programa, quieres sugerir algo, o simplemente necesitas ayuda adicional?"

        Dim pe1 As String = "Brisa Software te intentará ayudar." & Chr(13) & Chr(13) & "Busca en Discord a: SoporteBrisa#0001 y adjunta toda la información que puedas sobre el problema que esté sucediendo o lo que creas conveniente decir."
        Dim pe2 As String = "Si te gusto este Software, sería de verdad una gran ayuda si puedes ayudar al creador del mismo con una pequeña donación vía PayPal, de la cantidad que tu quieras. De verdad, todo aporte ayuda." & Chr(13) & Chr(13) & "Debes enviarla a: Lucía Fernández, cuyo mail de Paypal es: donaciones@brisa-software.example"

        ' The support text fills Linea2 and the donation text fills Linea3, replacing any earlier
        ' topic.
        Linea2.Text = pe1
        Linea3.Text = pe2
    End Sub

    Private Sub cerrar_Click(sender As Object, e As EventArgs) Handles cerrar.Click
        ' Each empty Catch swallows any exception from showing or closing the other forms, so a
        ' failure there still lets the rest of the close sequence run.
        Try
            Form1.Show()
        Catch
        End Try
        Try
            Form5.Close()
        Catch
        End Try
        Try
            Form6.Close()
        Catch
        End Try
        ' Closing does not leave the handler, so the statements below still run on this instance
        ' after Close.
        Me.Close()
        Form1.BringToFront()
        Form1.Focus()
        ' Resetting to the greeting clears the two lower labels, but the Visible settings made by
        ' the topic buttons are left as they are.
        Titulo.Text = "Hola"
        Linea1.Text = "Selecciona una categoría desde los botones de la izquierda para obtener ayuda sobre el tema que necesites."
        Linea2.Text = ""
        Linea3.Text = ""

        ' enmenu is shared state outside this class and is set to False only here, on leaving
        ' help.
        enmenu = False
    End Sub

    Private Sub TableLayoutPanel2_Paint(sender As Object, e As PaintEventArgs) Handles TableLayoutPanel2.Paint

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Titulo.Visible = True
        Linea1.Visible = True
        Linea2.Visible = True
        Linea3.Visible = True

        Titulo.Text = "Selección Directa"
        Linea1.Text = "Con esta función podrás establecer de manera automática la facturación de los Productos que tu desees con solo tocar una tecla."
        Linea2.Text = "Por ejemplo, si se suelen vender frecuentemente 10 Gaseosas y 10 Pollos Fritos, puedes establecer estos productos" & Chr(13) & " en 10 unidades, para que al tocar la combinación de teclas correspondiente, se seleccionen los mismos sin tener que ir agregando uno por uno al listado."
        Linea3.Text = "La combinación de teclas para usarla es:                                       " & Chr(13) & Chr(13) & " CTRL + SHIFT + 1:    Selección Directa 1                                         " & Chr(13) & " CTRL + SHIFT + 2:    Selección Directa 2                                           " & Chr(13) & " CTRL + SHIFT + 3:    Selección Directa 3                       "
    End Sub

    Private Sub TableLayoutPanel1_Paint(sender As Object, e As PaintEventArgs) Handles TableLayoutPanel1.Paint
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' When activado is False the benefits and donation request are shown; otherwise a short
        ' thank-you replaces them.
        If activado = False Then
            Titulo.Visible = True
            Linea1.Visible = True
            Linea2.Visible = True
            Linea3.Visible = True

            Titulo.Text = "Beneficios de la Activación"
            Linea1.Text = "Dado que se debe valorar el esfuerzo realizado, sería genial si me puedes colaborar con una pequeña donación :)" & Chr(13) & "   "

            ' Unlike most texts here, these lines end with Chr(13) plus vbLf, a full carriage
            ' return and line feed pair; + and & both concatenate here because every operand is a
            ' string.
            Linea2.Text = "   " + Chr(13) & vbLf + "         Activar el programa te permitirá:                                           " + Chr(13) + vbLf + "        -> Utilizar 3 Selecciones directas de productos en vez de solo 1 y guardar su información permanentemente.                                      " + Chr(13) + vbLf + "        -> Utilizar hasta 10 comandos rápidos en vez de solo 4.             " + Chr(13) + vbLf + "        -> Acceder al Historial de Transacciones realizadas.                                                   " + Chr(13) + vbLf + "        -> Utilizar todos los campos de Productos disponibles en vez de solo 6.                                     "
            Linea3.Text = "Todo aporte de verdad suma, con unos centavos ya es suficiente para que tengas acceso total al programa, es simplemente una muestra de agradecimiento por el esfuerzo realizado." + Chr(13)
        Else
            ' This branch sets no Visible property, so the labels keep whatever visibility an
            ' earlier click gave them, and the two lower labels are emptied.
            Titulo.Text = "Programa Activado"
            Linea1.Text = "Muchas Gracias por tu colaboración :D"
            Linea2.Text = ""
            Linea3.Text = ""


        End If
    End Sub
End Class
