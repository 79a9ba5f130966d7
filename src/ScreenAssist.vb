Imports Microsoft.VisualBasic.ApplicationServices

Namespace Global.ScreenAssist

    ''' <summary>
    ''' The trial check. ThisIsATrialVersion, AppsWebPage and BuyLink come from AppSettiClass as it
    ''' sets them: this copy is a trial.
    ''' </summary>
    Friend Class ExpiredMilkClass
        Inherits Global.UnitConversionTool.AppSettiClass

        Friend Enum Product
            UnitConversionTool
        End Enum

        Friend AppInfo As AssemblyInfo
        Friend ExpiresOnDate As Boolean
        Friend ExpiryDate As Date
        Friend TrialDays As Integer

        Friend Sub New(ByVal AppInfo As AssemblyInfo, ByVal ThisProduct As Product, ByVal ExpiresOnDate As Boolean, ByVal ExpiryDate As Date, ByVal TrialDays As Integer)
            Me.AppInfo = AppInfo
            Me.ExpiresOnDate = ExpiresOnDate
            Me.ExpiryDate = ExpiryDate
            Me.TrialDays = TrialDays
        End Sub

        ''' <summary>
        ''' True once more than TrialDays days have passed since InstallDate, or, with
        ''' ExpiresOnDate, once ExpiryDate has passed.
        ''' </summary>
        Friend Function IsExpired(ByVal InstallDate As Date) As Boolean
            If Now.Subtract(InstallDate).TotalDays > TrialDays Then Return True
            Return ExpiresOnDate And Now > ExpiryDate
        End Function
    End Class

    ''' <summary>
    ''' Tells, modally, that the trial has ended; its one button closes it.
    ''' </summary>
    Friend Class frmExpiredMilk
        Inherits Form

        Friend Sub Display(ByVal ExpiredMilk As ExpiredMilkClass, ByVal Icon As Icon, ByVal Image As Image)
            Dim lblMessage As New Label
            Dim picImage As New PictureBox
            Dim btnClose As New Button

            Me.Text = ExpiredMilk.AppInfo.Title
            Me.Icon = Icon
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.StartPosition = FormStartPosition.CenterScreen
            Me.ClientSize = New Size(360, 140)

            picImage.Image = Image
            picImage.SizeMode = PictureBoxSizeMode.Zoom
            picImage.SetBounds(12, 12, 64, 64)
            lblMessage.Text = "The trial of " & ExpiredMilk.AppInfo.Title & " has ended." & vbCrLf & "Thank you for trying it."
            lblMessage.SetBounds(88, 12, 260, 64)
            btnClose.Text = "Close"
            btnClose.DialogResult = DialogResult.OK
            btnClose.SetBounds(273, 105, 75, 23)

            Me.Controls.AddRange(New Control() {picImage, lblMessage, btnClose})
            Me.AcceptButton = btnClose
            Me.ShowDialog()
        End Sub
    End Class

    ''' <summary>
    ''' Shows a text read-only and scrollable, with the icon, and the image where one is given.
    ''' </summary>
    Friend Class frmSpecialDialogPlain
        Inherits Form

        Friend Sub Display(ByVal Title As String, ByVal Text As String, ByVal ExpiredMilk As ExpiredMilkClass, ByVal Icon As Icon, ByVal Image As Image)
            Dim txtText As New TextBox
            Me.Text = Title & " - " & ExpiredMilk.AppInfo.Title
            Me.Icon = Icon
            Me.ClientSize = New Size(480, 360)

            txtText.Multiline = True
            txtText.ReadOnly = True
            txtText.ScrollBars = ScrollBars.Vertical
            txtText.BackColor = SystemColors.Window
            txtText.Dock = DockStyle.Fill
            txtText.Text = Text
            Me.Controls.Add(txtText)

            If Image IsNot Nothing Then
                Dim picImage As New PictureBox
                picImage.Image = Image
                picImage.SizeMode = PictureBoxSizeMode.Zoom
                picImage.Height = 64
                picImage.Dock = DockStyle.Top
                Me.Controls.Add(picImage)
            End If

            Me.Show()
        End Sub
    End Class

End Namespace
