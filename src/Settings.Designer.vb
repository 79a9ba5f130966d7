<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Settings
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Settings))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cbArea = New System.Windows.Forms.CheckBox()
        Me.cbVelocity = New System.Windows.Forms.CheckBox()
        Me.cbVolume_cu = New System.Windows.Forms.CheckBox()
        Me.cbVolume_im = New System.Windows.Forms.CheckBox()
        Me.cbVolume_dry = New System.Windows.Forms.CheckBox()
        Me.cbCustom = New System.Windows.Forms.CheckBox()
        Me.cbTemperature = New System.Windows.Forms.CheckBox()
        Me.cbVolume_lq = New System.Windows.Forms.CheckBox()
        Me.cbTime = New System.Windows.Forms.CheckBox()
        Me.cbMass = New System.Windows.Forms.CheckBox()
        Me.cbComputer = New System.Windows.Forms.CheckBox()
        Me.cbLength = New System.Windows.Forms.CheckBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cbArea)
        Me.GroupBox1.Controls.Add(Me.cbVelocity)
        Me.GroupBox1.Controls.Add(Me.cbVolume_cu)
        Me.GroupBox1.Controls.Add(Me.cbVolume_im)
        Me.GroupBox1.Controls.Add(Me.cbVolume_dry)
        Me.GroupBox1.Controls.Add(Me.cbCustom)
        Me.GroupBox1.Controls.Add(Me.cbTemperature)
        Me.GroupBox1.Controls.Add(Me.cbVolume_lq)
        Me.GroupBox1.Controls.Add(Me.cbTime)
        Me.GroupBox1.Controls.Add(Me.cbMass)
        Me.GroupBox1.Controls.Add(Me.cbComputer)
        Me.GroupBox1.Controls.Add(Me.cbLength)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(156, 300)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Display Tabs"
        '
        'cbArea
        '
        Me.cbArea.AutoSize = True
        Me.cbArea.Location = New System.Drawing.Point(6, 249)
        Me.cbArea.Name = "cbArea"
        Me.cbArea.Size = New System.Drawing.Size(48, 17)
        Me.cbArea.TabIndex = 11
        Me.cbArea.Text = "Area"
        Me.cbArea.UseVisualStyleBackColor = True
        '
        'cbVelocity
        '
        Me.cbVelocity.AutoSize = True
        Me.cbVelocity.Location = New System.Drawing.Point(6, 226)
        Me.cbVelocity.Name = "cbVelocity"
        Me.cbVelocity.Size = New System.Drawing.Size(63, 17)
        Me.cbVelocity.TabIndex = 10
        Me.cbVelocity.Text = "Velocity"
        Me.cbVelocity.UseVisualStyleBackColor = True
        '
        'cbVolume_cu
        '
        Me.cbVolume_cu.AutoSize = True
        Me.cbVolume_cu.Location = New System.Drawing.Point(6, 134)
        Me.cbVolume_cu.Name = "cbVolume_cu"
        Me.cbVolume_cu.Size = New System.Drawing.Size(100, 17)
        Me.cbVolume_cu.TabIndex = 5
        Me.cbVolume_cu.Text = "Volume (cubed)"
        Me.cbVolume_cu.UseVisualStyleBackColor = True
        '
        'cbVolume_im
        '
        Me.cbVolume_im.AutoSize = True
        Me.cbVolume_im.Location = New System.Drawing.Point(6, 111)
        Me.cbVolume_im.Name = "cbVolume_im"
        Me.cbVolume_im.Size = New System.Drawing.Size(105, 17)
        Me.cbVolume_im.TabIndex = 4
        Me.cbVolume_im.Text = "Volume (imperial)"
        Me.cbVolume_im.UseVisualStyleBackColor = True
        '
        'cbVolume_dry
        '
        Me.cbVolume_dry.AutoSize = True
        Me.cbVolume_dry.Location = New System.Drawing.Point(6, 88)
        Me.cbVolume_dry.Name = "cbVolume_dry"
        Me.cbVolume_dry.Size = New System.Drawing.Size(84, 17)
        Me.cbVolume_dry.TabIndex = 3
        Me.cbVolume_dry.Text = "Volume (dry)"
        Me.cbVolume_dry.UseVisualStyleBackColor = True
        '
        'cbCustom
        '
        Me.cbCustom.AutoSize = True
        Me.cbCustom.Location = New System.Drawing.Point(6, 272)
        Me.cbCustom.Name = "cbCustom"
        Me.cbCustom.Size = New System.Drawing.Size(61, 17)
        Me.cbCustom.TabIndex = 9
        Me.cbCustom.Text = "Custom"
        Me.cbCustom.UseVisualStyleBackColor = True
        '
        'cbTemperature
        '
        Me.cbTemperature.AutoSize = True
        Me.cbTemperature.Location = New System.Drawing.Point(6, 157)
        Me.cbTemperature.Name = "cbTemperature"
        Me.cbTemperature.Size = New System.Drawing.Size(86, 17)
        Me.cbTemperature.TabIndex = 6
        Me.cbTemperature.Text = "Temperature"
        Me.cbTemperature.UseVisualStyleBackColor = True
        '
        'cbVolume_lq
        '
        Me.cbVolume_lq.AutoSize = True
        Me.cbVolume_lq.Location = New System.Drawing.Point(6, 65)
        Me.cbVolume_lq.Name = "cbVolume_lq"
        Me.cbVolume_lq.Size = New System.Drawing.Size(94, 17)
        Me.cbVolume_lq.TabIndex = 2
        Me.cbVolume_lq.Text = "Volume (liquid)"
        Me.cbVolume_lq.UseVisualStyleBackColor = True
        '
        'cbTime
        '
        Me.cbTime.AutoSize = True
        Me.cbTime.Location = New System.Drawing.Point(6, 203)
        Me.cbTime.Name = "cbTime"
        Me.cbTime.Size = New System.Drawing.Size(49, 17)
        Me.cbTime.TabIndex = 8
        Me.cbTime.Text = "Time"
        Me.cbTime.UseVisualStyleBackColor = True
        '
        'cbMass
        '
        Me.cbMass.AutoSize = True
        Me.cbMass.Location = New System.Drawing.Point(6, 42)
        Me.cbMass.Name = "cbMass"
        Me.cbMass.Size = New System.Drawing.Size(109, 17)
        Me.cbMass.TabIndex = 1
        Me.cbMass.Text = "Mass and Weight"
        Me.cbMass.UseVisualStyleBackColor = True
        '
        'cbComputer
        '
        Me.cbComputer.AutoSize = True
        Me.cbComputer.Location = New System.Drawing.Point(6, 180)
        Me.cbComputer.Name = "cbComputer"
        Me.cbComputer.Size = New System.Drawing.Size(71, 17)
        Me.cbComputer.TabIndex = 7
        Me.cbComputer.Text = "Computer"
        Me.cbComputer.UseVisualStyleBackColor = True
        '
        'cbLength
        '
        Me.cbLength.AutoSize = True
        Me.cbLength.Location = New System.Drawing.Point(6, 19)
        Me.cbLength.Name = "cbLength"
        Me.cbLength.Size = New System.Drawing.Size(59, 17)
        Me.cbLength.TabIndex = 0
        Me.cbLength.Text = "Length"
        Me.cbLength.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnSave.Location = New System.Drawing.Point(93, 318)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(12, 318)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 0
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'Settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(182, 353)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Settings"
        Me.Text = "Settings"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cbTemperature As System.Windows.Forms.CheckBox
    Friend WithEvents cbVolume_lq As System.Windows.Forms.CheckBox
    Friend WithEvents cbTime As System.Windows.Forms.CheckBox
    Friend WithEvents cbMass As System.Windows.Forms.CheckBox
    Friend WithEvents cbComputer As System.Windows.Forms.CheckBox
    Friend WithEvents cbLength As System.Windows.Forms.CheckBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents cbCustom As System.Windows.Forms.CheckBox
    Friend WithEvents cbVolume_im As System.Windows.Forms.CheckBox
    Friend WithEvents cbVolume_dry As System.Windows.Forms.CheckBox
    Friend WithEvents cbVolume_cu As System.Windows.Forms.CheckBox
    Friend WithEvents cbVelocity As System.Windows.Forms.CheckBox
    Friend WithEvents cbArea As System.Windows.Forms.CheckBox
End Class
