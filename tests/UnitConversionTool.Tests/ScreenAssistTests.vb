''' <summary>
''' The Help menu's windows and the trial check, as Main runs them.
''' </summary>
Public Class ScreenAssistTests
    ''' <summary>
    ''' Display ends with Show, not ShowDialog, so the click returns with the dialog still open and
    ''' listed in Application.OpenForms.
    ''' </summary>
    Private Shared Function Opened(ByVal MenuItem As ToolStripMenuItem) As frmSpecialDialogPlain
        MenuItem.PerformClick()
        Return Application.OpenForms.OfType(Of frmSpecialDialogPlain).Last()
    End Function

    ''' <summary>
    ''' Display adds a single TextBox, the read-only text; closing the dialog before returning keeps
    ''' dialogs from piling up.
    ''' </summary>
    Private Shared Function Shown(ByVal Dialog As Form) As String
        Dim Box = Dialog.Controls.OfType(Of TextBox).Single()
        Assert.True(Box.ReadOnly)
        Dialog.Close()
        Return Box.Text
    End Function

    <Fact>
    Public Sub HelpShowsTheHelpText()
        Ui.Run(
            Sub()
                Dim Dialog = Opened(My.Forms.Main.HelpToolStripMenuItem2)
                ' Display titles the window Title - AppInfo.Title, so the Help dialog's title
                ' starts with Help.
                Assert.StartsWith("Help", Dialog.Text)
                Assert.Equal(My.Resources.Help, Shown(Dialog))
            End Sub)
    End Sub

    <Fact>
    Public Sub ModificationLogShowsTheChanges()
        Ui.Run(Sub() Assert.Equal(My.Resources.Changes, Shown(Opened(My.Forms.Main.ChangesLogToolStripMenuItem))))
    End Sub

    <Fact>
    Public Sub AboutShowsTheTrialText()
        Ui.Run(
            Sub()
                Dim Dialog = Opened(My.Forms.Main.AboutToolStripMenuItem1)
                ' About passes an image, so Display adds a PictureBox; the trial text is shown
                ' because ThisIsATrialVersion holds here.
                Assert.NotNull(Dialog.Controls.OfType(Of PictureBox).Single().Image)
                Assert.Equal(My.Resources.AboutInfo___Trial, Shown(Dialog))
            End Sub)
    End Sub

    <Fact>
    Public Sub PurchaseHandsTheBuyLinkToTheWebPageProcess()
        Ui.Run(
            Sub()
                Try
                    My.Forms.Main.mnuPurchase.PerformClick()
                Catch ex As ComponentModel.Win32Exception
                    ' Mono finds no program here to open a web page with.
                End Try
                ' The link is set before Start, so FileName holds BuyLink even when Start throws.
                Assert.Equal(Definitions.ExpiredMilk.BuyLink, My.Forms.Main.prcWebPage.StartInfo.FileName)
            End Sub)
    End Sub

    <Fact>
    Public Sub AnExpiredTrialShowsTheExpiredWindowAndCloses()
        Ui.Run(
            Sub()
                Dim Saved = {My.Settings.InstallDate, My.Settings.CustomRatio1, My.Settings.CustomRatio2}
                ' An install four days back should make Main find the trial over as it loads; the
                ' settings are kept first and restored after.
                My.Settings.InstallDate = CStr(Now.AddDays(-4))
                Dim Told As String = ""
                ' The expired window is modal, so Show does not return while it is open;
                ' Application.Idle still fires in its message loop, where this handler records the
                ' window's texts and clicks Close, whose OK result ends the dialog.
                Dim CloseIt As EventHandler =
                    Sub(s, e)
                        For Each Expired In Application.OpenForms.OfType(Of frmExpiredMilk).ToList()
                            Told = String.Join(" ", Expired.Controls.Cast(Of Control).Select(Function(c) c.Text))
                            Expired.Controls.OfType(Of Button).Single().PerformClick()
                        Next
                    End Sub
                AddHandler Application.Idle, CloseIt
                ' A new Main rather than the default instance, so the shared Main the other checks
                ' use stays open.
                Dim Started As New Main
                Started.Show()
                RemoveHandler Application.Idle, CloseIt
                Assert.Contains("trial", Told)
                Assert.True(Started.IsDisposed)
                My.Settings.InstallDate = Saved(0)
                My.Settings.CustomRatio1 = Saved(1)
                My.Settings.CustomRatio2 = Saved(2)
                My.Settings.Save()
            End Sub)
    End Sub

    <Fact>
    Public Sub IsExpiredAfterTheTrialDaysOrAPassedFixedDate()
        ' With TrialDays 3 and ExpiresOnDate False, two days since install (2 > 3 is false) is not
        ' expired and four days is, whatever ExpiryDate holds; IsExpired never reads AppInfo.
        Dim Trial As New ExpiredMilkClass(Nothing, ExpiredMilkClass.Product.UnitConversionTool, False, Now.AddDays(-1), 3)
        Assert.False(Trial.IsExpired(Now.AddDays(-2)))
        Assert.True(Trial.IsExpired(Now.AddDays(-4)))
        ' Installed now, zero days have passed, so with ExpiresOnDate True only the date decides:
        ' tomorrow is not expired, yesterday is.
        Dim Dated As New ExpiredMilkClass(Nothing, ExpiredMilkClass.Product.UnitConversionTool, True, Now.AddDays(1), 3)
        Assert.False(Dated.IsExpired(Now))
        Dated = New ExpiredMilkClass(Nothing, ExpiredMilkClass.Product.UnitConversionTool, True, Now.AddDays(-1), 3)
        Assert.True(Dated.IsExpired(Now))
    End Sub
End Class
