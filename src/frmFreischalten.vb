Public Class frmFreischalten

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        ' Only the exact licence code is saved; any other entry is refused on the form.
        If TextBox1.Text = Liz Then
            My.Settings.Lizenzcode = TextBox1.Text
            My.Settings.Save()
            Me.Close()
        Else
            LabelX2.Text = "Der eingegebene Lizenzcode ist ungültig."
        End If
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        Me.Close()
    End Sub
End Class
