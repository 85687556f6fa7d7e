''' <summary>
''' Shows an about dialog whose labels are filled on load with the application version, the ribbon
''' control's product name and version read from MainForm, and a freeware notice. The link labels
''' hand addresses to the shell, and the button closes the form.
''' </summary>
Public Class frmCopyright

    Private Sub ButtonX1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Me.Close()
    End Sub

    Private Sub Copyright_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabelX3.Text = Application.ProductVersion
        LabelX10.Text = MainForm.RibbonControl1.ProductName + " Version: " + MainForm.RibbonControl1.ProductVersion
        ' Only when the saved Lizenzcode setting equals Liz does the notice add the audio module
        ' remark.
        If My.Settings.Lizenzcode = Liz Then
            LabelX6.Text = "F R E E W A R E - mit aktiviertem Audio (WAV)-Modul"
        Else
            LabelX6.Text = "F R E E W A R E"
        End If

    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        ' Process.Start passes the address to the shell, which opens it in the default browser.
        System.Diagnostics.Process.Start("http://www.devcomponents.com")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("http://www.vendor.example")
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The mailto address opens the default mail client.
        Process.Start("mailto:support@vendor.example")
    End Sub

End Class
