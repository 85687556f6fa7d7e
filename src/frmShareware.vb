' Shareware prompt that either closes, opens the unlock dialog modally over itself, or hands off
' to the payment form.
Imports DevComponents.DotNetBar
Public Class frmShareware

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Me.Close()
    End Sub

    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        frmFreischalten.ShowDialog(Me)
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        ' The payment form is owned by MainForm, not this form, so it stays open after Me.Close
        ' closes this prompt.
        frmPayPal.Show(MainForm)
        Me.Close()
    End Sub

    Private Sub frmShareware_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
