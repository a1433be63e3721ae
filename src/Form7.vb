''' <summary>
''' Confirmation that Form1.Siguiente opens as an MDI child after an invoice. Both buttons give
''' Form1 back; only Confirmar clears the sale for the next customer.
''' </summary>
Public Class Form7
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form1.CP1.Value = 0
        Form1.CP2.Value = 0
        Form1.CP3.Value = 0
        Form1.CP4.Value = 0
        Form1.CP5.Value = 0
        Form1.CP6.Value = 0
        Form1.CP7.Value = 0
        Form1.CP8.Value = 0
        Form1.CP9.Value = 0
        Form1.CP10.Value = 0
        Form1.CP11.Value = 0
        Form1.CP12.Value = 0
        Form1.CP13.Value = 0
        Form1.CP14.Value = 0
        Form1.CP15.Value = 0
        Form1.CP16.Value = 0
        Form1.CP17.Value = 0
        Form1.CP18.Value = 0
        Form1.CP19.Value = 0
        Form1.pagar.Text = "-"
        Form1.Panel.Visible = False
        proximo = False
        Button2_Click(sender, e)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
        Form1.TableLayoutPanel2.Enabled = True
        Form1.Button1.Visible = True
        Form1.Button2.Visible = True
        Form1.MenuStrip1.Enabled = True
        Form1.IsMdiContainer = False
        ventanaproximo = False
        enmenu = False
    End Sub
End Class
