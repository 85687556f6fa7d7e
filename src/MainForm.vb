''' <summary>
''' Main window whose two buttons open the shareware dialog and the about box, each modal over it.
''' </summary>
Public Class MainForm

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        frmShareware.ShowDialog(Me)
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        frmCopyright.ShowDialog(Me)
    End Sub
End Class
