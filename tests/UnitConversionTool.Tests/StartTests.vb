''' <summary>
''' Checks what Main shows once loaded as a fresh install, and how the Settings dialog's tab ticks
''' reach the tab strip and My.Settings. Both checks use the single Main that Ui starts once per
''' process, so the second puts the Time tab back before it ends.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartShowsEveryTabWithItsFactsAsATrial()
        Ui.Run(
            Sub()
                Dim Main = My.Forms.Main
                ' Twelve pages in this order, with volume split over four of them.
                Assert.Equal({"Length", "Mass and Weight", "Volume (liquid)", "Volume (dry)", "Volume (imperial)", "Volume (other)", "Temperature", "Computer", "Time", "Velocity", "Area", "Custom"},
                             Main.TabFactsMain.TabPages.Cast(Of TabPage).Select(Function(t) t.Text).ToArray())
                For Each Facts In {Main.txtFactsLength, Main.txtFactsWeight, Main.txtFactsVolume_lq, Main.txtFactsVolume_dry, Main.txtFactsVolume_im, Main.txtFactsVolume_cu, Main.txtFactsTemperature, Main.txtFactsComputer, Main.txtFactsTime, Main.txtFactsVelocity, Main.txtFactsArea, Main.txtFactsCustom}
                    Assert.NotEqual("", Facts.Text)
                    Assert.True(Facts.ReadOnly)
                Next
                Assert.True(Main.lblTrial.Visible)
                Assert.True(Main.mnuPurchase.Available)
                ' Ui starts every run with a new settings folder, so Load has just written
                ' InstallDate and AppVersion.
                Assert.InRange(CDate(My.Settings.InstallDate), Now.AddMinutes(-10), Now)
                Assert.Equal(GetType(Main).Assembly.GetName().Version.ToString(), My.Settings.AppVersion)
            End Sub)
    End Sub

    <Fact>
    Public Sub SettingsHidesAnUntickedTabAndCancelChangesNothing()
        Ui.Run(
            Sub()
                Dim Tabs = My.Forms.Main.TabFactsMain.TabPages
                Ui.TypeInto(My.Forms.Main.txtCustValue1, "1")
                My.Forms.Main.SettingsToolStripMenuItem.PerformClick()
                Dim Dialog = My.Forms.Settings
                Assert.True(Dialog.cbTime.Checked)
                Dialog.cbTime.Checked = False
                Dialog.btnSave.PerformClick()
                ' Save takes the unticked page off the strip at once and stores vtabTime, which
                ' Reload reads back as False.
                Assert.DoesNotContain(My.Forms.Main.tabTime, Tabs.Cast(Of TabPage))
                My.Settings.Reload()
                Assert.False(My.Settings.vtabTime)

                My.Forms.Main.SettingsToolStripMenuItem.PerformClick()
                Dialog = My.Forms.Settings
                Assert.False(Dialog.cbTime.Checked)
                Dialog.cbTime.Checked = True
                ' Cancel leaves vtabTime False and does not bring the page back, so the strip
                ' keeps eleven of its twelve pages.
                Dialog.btnCancel.PerformClick()
                Assert.False(My.Settings.vtabTime)
                Assert.Equal(11, Tabs.Count)

                ' Restores the setting and rebuilds the strip through RefreshTabList so tabTime is
                ' present again for later checks.
                My.Settings.vtabTime = True
                My.Forms.Main.RefreshTabList()
            End Sub)
    End Sub
End Class
