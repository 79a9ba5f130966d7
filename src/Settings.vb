''' <summary>
''' A dialog that shows a set of stored yes/no settings as check boxes and writes them back. On
''' load, each box takes its stored value. Save copies every box back, records the application
''' version, persists the settings and then asks Main to refresh its tab list. Cancel closes without
''' writing, so unsaved edits are lost.
''' </summary>
Public Class Settings
    Private Sub LoadSettings()
        cbLength.Checked = My.Settings.vtabLength
        cbMass.Checked = My.Settings.vtabWeight
        cbVolume_lq.Checked = My.Settings.vtabVolume_lq
        cbVolume_dry.Checked = My.Settings.vtabVolume_dry
        cbVolume_im.Checked = My.Settings.vtabVolume_im
        cbVolume_cu.Checked = My.Settings.vtabVolume_cu
        cbTemperature.Checked = My.Settings.vtabTemperature
        cbComputer.Checked = My.Settings.vtabComputer
        cbTime.Checked = My.Settings.vtabTime
        cbVelocity.Checked = My.Settings.vtabVelocity
        cbArea.Checked = My.Settings.vtabArea
        cbCustom.Checked = My.Settings.vtabCustom
    End Sub

    Private Sub SaveSettings()
        My.Settings.vtabLength = cbLength.Checked
        ' The cbMass box is stored under vtabWeight, not under a setting named for mass.
        My.Settings.vtabWeight = cbMass.Checked
        My.Settings.vtabVolume_lq = cbVolume_lq.Checked
        My.Settings.vtabVolume_dry = cbVolume_dry.Checked
        My.Settings.vtabVolume_im = cbVolume_im.Checked
        My.Settings.vtabVolume_cu = cbVolume_cu.Checked
        My.Settings.vtabTemperature = cbTemperature.Checked
        My.Settings.vtabComputer = cbComputer.Checked
        My.Settings.vtabTime = cbTime.Checked
        My.Settings.vtabVelocity = cbVelocity.Checked
        My.Settings.vtabArea = cbArea.Checked
        My.Settings.vtabCustom = cbCustom.Checked

        ' The running assembly version is written again on every save, next to the choices.
        My.Settings.AppVersion = My.Application.Info.Version.ToString
        My.Settings.Save()

        ' This is called last, only after the new values are assigned and saved.
        Main.RefreshTabList()
    End Sub

    Private Sub Settings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadSettings()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Saving runs before Close, while the form's check boxes can still be read.
        SaveSettings()
        Me.Close()
    End Sub
End Class
