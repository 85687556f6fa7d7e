' Offers a purchase step: when CheckBoxX1 is ticked, ButtonX1 opens a PayPal order page for one
' licence code at 10.00 EUR, and Button4 closes the form.
Imports DevComponents.DotNetBar

Public Class frmPayPal

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        ' When the box is unticked the click does nothing, so no order page is opened.
        If Me.CheckBoxX1.Checked Then
            System.Diagnostics.Process.Start("https://www.paypal.com/de/xclick/business=orders@reader-shop.example&undefined_quantity=1" + "&item_name=Vorleser - Audio (WAVE)-Modul - Lizenzcode&item_number=VWAV001&amount=10.00&currency_code=EUR")
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub frmPayPal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
