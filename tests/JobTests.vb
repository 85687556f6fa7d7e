Imports System.Reflection

' One test a job of ../shared/JOBS.md, each through the program's own start and its buttons.
Public Class JobTests

    ''' <summary>
    ''' Checks the start path: the program's own start shows the default MainForm, with its title
    ''' and ribbon, and each of its two buttons opens its dialog modally, owned by the main window.
    ''' </summary>
    <Fact>
    Public Sub StartOpensMainFormWhoseButtonsOpenBothDialogs()
        Ui.Start(Sub(main)
            Assert.Same(Global.Vorleser.My.MyProject.Forms.MainForm, main)
            Assert.Equal("Vorleser", main.Text)
            Assert.True(main.RibbonControl1.Visible)
            OpensModalOver(Of frmShareware)(main, main.ButtonX1)
            OpensModalOver(Of frmCopyright)(main, main.ButtonX2)
        End Sub)
    End Sub

    ' Clicks the button and checks that it opened a T modal over the main window.
    Private Shared Sub OpensModalOver(Of T As Form)(ByVal main As MainForm, ByVal button As Button)
        ' Stays Nothing unless the handler ran, so the final check fails when the click shows no
        ' T.
        Dim dialog As T = Nothing
        ' Registered before the click because ShowDialog blocks PerformClick; the timer ticks
        ' inside the dialog's own modal loop.
        Ui.WhenShown(Of T)(Sub(f)
            dialog = f
            Assert.True(f.Modal)
            Assert.Same(main, f.Owner)
            ' Closing ends ShowDialog, so PerformClick returns and the check below can run.
            f.Close()
        End Sub)
        button.PerformClick()
        Assert.NotNull(dialog)
    End Sub

    <Fact>
    Public Sub AboutBoxShowsVersionsAndLicenceStateAndSwitchesTabs()
        Ui.Start(Sub(main)
            Ui.WhenShown(Of frmCopyright)(Sub(f)
                ' The program's Application.ProductVersion: its assembly's informational version.
                Assert.Equal(GetType(MainForm).Assembly.GetCustomAttribute(Of AssemblyInformationalVersionAttribute)().InformationalVersion, f.LabelX3.Text)
                ' Control.ProductName and ProductVersion come from the assembly's attributes, so
                ' this ties the label to the program's name and version.
                Assert.Equal(main.RibbonControl1.ProductName & " Version: " & main.RibbonControl1.ProductVersion, f.LabelX10.Text)
                Assert.Equal("F R E E W A R E", f.LabelX6.Text)
                ' Visits the tabs in the order 2, 3, 1, ending on the first, so each click must
                ' hide the panel shown before it.
                For Each page In {(f.SuperTabItem2, f.SuperTabControlPanel2), (f.SuperTabItem3, f.SuperTabControlPanel3), (f.SuperTabItem1, f.SuperTabControlPanel1)}
                    ' Finds the header button that SuperTabControl.EndInit named after the tab
                    ' item; Single fails on a missing or doubled header.
                    CType(f.SuperTabControl1.Controls.Find(page.Item1.Name, True).Single(), Button).PerformClick()
                    Assert.True(page.Item2.Visible)
                    Assert.Equal(1, {f.SuperTabControlPanel1, f.SuperTabControlPanel2, f.SuperTabControlPanel3}.Count(Function(p) p.Visible))
                Next
                f.ButtonX1.PerformClick()
                Assert.False(f.Visible)
            End Sub)
            main.ButtonX2.PerformClick()
        End Sub)
    End Sub

    <Fact>
    Public Sub AboutBoxLinksReachProcessStartWithTheirAddress()
        Ui.Start(Sub(main)
            Ui.WhenShown(Of frmCopyright)(Sub(f)
                ' OnLinkClicked is protected, so it is invoked by reflection to raise LinkClicked
                ' as a click would, without mouse coordinates.
                Dim click As MethodInfo = GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic)
                For Each link In {(f.LinkLabel2, "http://www.vendor.example"), (f.LinkLabel1, "mailto:support@vendor.example"), (f.LinkLabel4, "http://www.devcomponents.com")}
                    ' Each link must hand exactly its own address, and nothing more, to
                    ' Process.Start.
                    Assert.Equal({link.Item2}, ProcessLog.Started(Sub() click.Invoke(link.Item1, {New LinkLabelLinkClickedEventArgs(link.Item1.Links(0))})))
                Next
                f.Close()
            End Sub)
            main.ButtonX2.PerformClick()
        End Sub)
    End Sub

    <Fact>
    Public Sub SharewareDialogShowsWarningAndTextAndCancelCloses()
        Ui.Start(Sub(main)
            Ui.WhenShown(Of frmShareware)(Sub(f)
                Assert.True(f.WarningBox1.Visible)
                ' The expected text is what remains after the label's Text setter takes out the b,
                ' i and font tags.
                Assert.Equal("Aktivierung des Audio (WAVE)-Moduls! Diese Modul ist kostenpflichtig und kann für 10,00 Euro erworben werden..", f.WarningBox1.Text)
                Assert.Contains("Lizenzcode", f.LabelX1.Text)
                f.ButtonX1.PerformClick()
                Assert.False(f.Visible)
            End Sub)
            main.ButtonX1.PerformClick()
        End Sub)
    End Sub

    <Fact>
    Public Sub LicenceEntryRefusesWrongAndEmptyCodesAndSavesNothing()
        ' Read before the start, so every check below proves that no refused entry changed the
        ' saved code.
        Dim saved As String = Global.Vorleser.My.Settings.Lizenzcode
        Ui.Start(Sub(main)
            Ui.WhenShown(Of frmShareware)(Sub(shareware)
                ' Nested so it is registered before ButtonX3 opens the entry dialog modally over
                ' the shareware dialog.
                Ui.WhenShown(Of frmFreischalten)(Sub(f)
                    Assert.True(f.Modal)
                    Assert.Same(shareware, f.Owner)
                    ' frmFreischalten saves only text equal to Liz, so both a well-formed wrong
                    ' code and an empty entry must be refused.
                    For Each code In {"ABCD-1234-EFGH", ""}
                        ' Cleared each round, so the message must come from this click.
                        f.LabelX2.Text = ""
                        f.TextBox1.Text = code
                        f.ButtonX1.PerformClick()
                        Assert.True(f.Visible)
                        Assert.Contains("ungültig", f.LabelX2.Text)
                        Assert.Equal(saved, Global.Vorleser.My.Settings.Lizenzcode)
                    Next
                    f.ButtonX2.PerformClick()
                End Sub)
                shareware.ButtonX3.PerformClick()
                Assert.True(shareware.Visible)
                shareware.Close()
            End Sub)
            main.ButtonX1.PerformClick()
            ' The about box still shows the freeware text after the refused entries.
            Ui.WhenShown(Of frmCopyright)(Sub(f)
                Assert.Equal("F R E E W A R E", f.LabelX6.Text)
                f.Close()
            End Sub)
            main.ButtonX2.PerformClick()
        End Sub)
    End Sub

    <Fact>
    Public Sub OrderOpensPayPalFormOwnedByMainFormAndClosesSharewareDialog()
        Ui.Start(Sub(main)
            Dim shareware As frmShareware = Nothing
            Ui.WhenShown(Of frmShareware)(Sub(f)
                shareware = f
                ' Clicked inside the shareware dialog's loop; PerformClick on main returns once
                ' the order step has closed that dialog.
                f.ButtonX2.PerformClick()
            End Sub)
            main.ButtonX1.PerformClick()
            Assert.False(shareware.Visible)
            ' Single fails unless exactly one order form is open; it stays open until Ui.Start
            ' disposes it after the main window closes.
            Dim order As frmPayPal = Application.OpenForms.OfType(Of frmPayPal)().Single()
            Assert.True(order.Visible)
            Assert.False(order.Modal)
            Assert.Same(main, order.Owner)
        End Sub)
    End Sub

    <Fact>
    Public Sub PayPalOrderStartsThePayPalAddressOnlyWhenCheckedAndCloses()
        Ui.Start(Sub(main)
            Ui.WhenShown(Of frmShareware)(Sub(f) f.ButtonX2.PerformClick())
            main.ButtonX1.PerformClick()
            Dim order As frmPayPal = Application.OpenForms.OfType(Of frmPayPal)().Single()
            order.CheckBoxX1.Checked = False
            Assert.Empty(ProcessLog.Started(Sub() order.ButtonX1.PerformClick()))
            order.CheckBoxX1.Checked = True
            ' Checked, it must hand Process.Start exactly one PayPal order address carrying the
            ' item number, the 10.00 amount and the EUR currency.
            Assert.Equal({"https://www.paypal.com/de/xclick/business=orders@reader-shop.example&undefined_quantity=1&item_name=Vorleser - Audio (WAVE)-Modul - Lizenzcode&item_number=VWAV001&amount=10.00&currency_code=EUR"}, ProcessLog.Started(Sub() order.ButtonX1.PerformClick()))
            ' Button4 closes the order form.
            order.Button4.PerformClick()
            Assert.False(order.Visible)
        End Sub)
    End Sub
End Class
