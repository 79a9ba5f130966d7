<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AllVariables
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
        Me.lblMeterL = New System.Windows.Forms.Label
        Me.lblMeter = New System.Windows.Forms.Label
        Me.lblGram = New System.Windows.Forms.Label
        Me.lblGramL = New System.Windows.Forms.Label
        Me.lblCelsius = New System.Windows.Forms.Label
        Me.lblCelsiusL = New System.Windows.Forms.Label
        Me.lblLiter = New System.Windows.Forms.Label
        Me.lblLiterL = New System.Windows.Forms.Label
        Me.lblCustomValue2 = New System.Windows.Forms.Label
        Me.lblCustomValue2L = New System.Windows.Forms.Label
        Me.lblSquareFoot = New System.Windows.Forms.Label
        Me.lblSquareFootL = New System.Windows.Forms.Label
        Me.lblMetersPerHour = New System.Windows.Forms.Label
        Me.lblMetersPerHourL = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblMinuteL = New System.Windows.Forms.Label
        Me.lblMinute = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnAboutTheEvaluator = New System.Windows.Forms.Button
        Me.lblFormula = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtFormula = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtAnswer = New System.Windows.Forms.TextBox
        Me.lblFoot = New System.Windows.Forms.Label
        Me.lblFootL = New System.Windows.Forms.Label
        Me.lblKelvinL = New System.Windows.Forms.Label
        Me.lblKelvin = New System.Windows.Forms.Label
        Me.lblPoundL = New System.Windows.Forms.Label
        Me.lblPound = New System.Windows.Forms.Label
        Me.lblFootPerHour = New System.Windows.Forms.Label
        Me.lblFootPerHourL = New System.Windows.Forms.Label
        Me.lblSquareMeter = New System.Windows.Forms.Label
        Me.lblSquareMeterL = New System.Windows.Forms.Label
        Me.lblCustomValue1 = New System.Windows.Forms.Label
        Me.lblCustomValue1L = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblMeterL
        '
        Me.lblMeterL.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMeterL.Location = New System.Drawing.Point(9, 22)
        Me.lblMeterL.Name = "lblMeterL"
        Me.lblMeterL.Size = New System.Drawing.Size(204, 17)
        Me.lblMeterL.TabIndex = 0
        Me.lblMeterL.Text = "Meter"
        Me.lblMeterL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMeter
        '
        Me.lblMeter.AutoSize = True
        Me.lblMeter.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMeter.Location = New System.Drawing.Point(219, 22)
        Me.lblMeter.Name = "lblMeter"
        Me.lblMeter.Size = New System.Drawing.Size(32, 17)
        Me.lblMeter.TabIndex = 1
        Me.lblMeter.Text = " = 0"
        '
        'lblGram
        '
        Me.lblGram.AutoSize = True
        Me.lblGram.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGram.Location = New System.Drawing.Point(219, 60)
        Me.lblGram.Name = "lblGram"
        Me.lblGram.Size = New System.Drawing.Size(32, 17)
        Me.lblGram.TabIndex = 4
        Me.lblGram.Text = " = 0"
        '
        'lblGramL
        '
        Me.lblGramL.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGramL.Location = New System.Drawing.Point(9, 60)
        Me.lblGramL.Name = "lblGramL"
        Me.lblGramL.Size = New System.Drawing.Size(204, 17)
        Me.lblGramL.TabIndex = 3
        Me.lblGramL.Text = "Gram"
        Me.lblGramL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCelsius
        '
        Me.lblCelsius.AutoSize = True
        Me.lblCelsius.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCelsius.Location = New System.Drawing.Point(219, 119)
        Me.lblCelsius.Name = "lblCelsius"
        Me.lblCelsius.Size = New System.Drawing.Size(32, 17)
        Me.lblCelsius.TabIndex = 10
        Me.lblCelsius.Text = " = 0"
        '
        'lblCelsiusL
        '
        Me.lblCelsiusL.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCelsiusL.Location = New System.Drawing.Point(9, 119)
        Me.lblCelsiusL.Name = "lblCelsiusL"
        Me.lblCelsiusL.Size = New System.Drawing.Size(204, 17)
        Me.lblCelsiusL.TabIndex = 9
        Me.lblCelsiusL.Text = "Celsius"
        Me.lblCelsiusL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblLiter
        '
        Me.lblLiter.AutoSize = True
        Me.lblLiter.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLiter.Location = New System.Drawing.Point(219, 98)
        Me.lblLiter.Name = "lblLiter"
        Me.lblLiter.Size = New System.Drawing.Size(32, 17)
        Me.lblLiter.TabIndex = 7
        Me.lblLiter.Text = " = 0"
        '
        'lblLiterL
        '
        Me.lblLiterL.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLiterL.Location = New System.Drawing.Point(9, 98)
        Me.lblLiterL.Name = "lblLiterL"
        Me.lblLiterL.Size = New System.Drawing.Size(204, 17)
        Me.lblLiterL.TabIndex = 6
        Me.lblLiterL.Text = "Liter"
        Me.lblLiterL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCustomValue2
        '
        Me.lblCustomValue2.AutoSize = True
        Me.lblCustomValue2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomValue2.Location = New System.Drawing.Point(219, 273)
        Me.lblCustomValue2.Name = "lblCustomValue2"
        Me.lblCustomValue2.Size = New System.Drawing.Size(32, 17)
        Me.lblCustomValue2.TabIndex = 22
        Me.lblCustomValue2.Text = " = 0"
        '
        'lblCustomValue2L
        '
        Me.lblCustomValue2L.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomValue2L.Location = New System.Drawing.Point(9, 273)
        Me.lblCustomValue2L.Name = "lblCustomValue2L"
        Me.lblCustomValue2L.Size = New System.Drawing.Size(204, 17)
        Me.lblCustomValue2L.TabIndex = 21
        Me.lblCustomValue2L.Text = "CustValue2"
        Me.lblCustomValue2L.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSquareFoot
        '
        Me.lblSquareFoot.AutoSize = True
        Me.lblSquareFoot.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSquareFoot.Location = New System.Drawing.Point(219, 235)
        Me.lblSquareFoot.Name = "lblSquareFoot"
        Me.lblSquareFoot.Size = New System.Drawing.Size(32, 17)
        Me.lblSquareFoot.TabIndex = 19
        Me.lblSquareFoot.Text = " = 0"
        '
        'lblSquareFootL
        '
        Me.lblSquareFootL.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSquareFootL.Location = New System.Drawing.Point(9, 235)
        Me.lblSquareFootL.Name = "lblSquareFootL"
        Me.lblSquareFootL.Size = New System.Drawing.Size(204, 17)
        Me.lblSquareFootL.TabIndex = 18
        Me.lblSquareFootL.Text = "SquareFoot"
        Me.lblSquareFootL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMetersPerHour
        '
        Me.lblMetersPerHour.AutoSize = True
        Me.lblMetersPerHour.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMetersPerHour.Location = New System.Drawing.Point(219, 180)
        Me.lblMetersPerHour.Name = "lblMetersPerHour"
        Me.lblMetersPerHour.Size = New System.Drawing.Size(32, 17)
        Me.lblMetersPerHour.TabIndex = 16
        Me.lblMetersPerHour.Text = " = 0"
        '
        'lblMetersPerHourL
        '
        Me.lblMetersPerHourL.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMetersPerHourL.Location = New System.Drawing.Point(9, 180)
        Me.lblMetersPerHourL.Name = "lblMetersPerHourL"
        Me.lblMetersPerHourL.Size = New System.Drawing.Size(204, 17)
        Me.lblMetersPerHourL.TabIndex = 15
        Me.lblMetersPerHourL.Text = "MetersPerHour"
        Me.lblMetersPerHourL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblCustomValue1)
        Me.GroupBox1.Controls.Add(Me.lblCustomValue1L)
        Me.GroupBox1.Controls.Add(Me.lblSquareMeter)
        Me.GroupBox1.Controls.Add(Me.lblSquareMeterL)
        Me.GroupBox1.Controls.Add(Me.lblFootPerHour)
        Me.GroupBox1.Controls.Add(Me.lblFootPerHourL)
        Me.GroupBox1.Controls.Add(Me.lblPoundL)
        Me.GroupBox1.Controls.Add(Me.lblPound)
        Me.GroupBox1.Controls.Add(Me.lblKelvinL)
        Me.GroupBox1.Controls.Add(Me.lblKelvin)
        Me.GroupBox1.Controls.Add(Me.lblMinuteL)
        Me.GroupBox1.Controls.Add(Me.lblMinute)
        Me.GroupBox1.Controls.Add(Me.lblMeterL)
        Me.GroupBox1.Controls.Add(Me.lblMeter)
        Me.GroupBox1.Controls.Add(Me.lblCustomValue2)
        Me.GroupBox1.Controls.Add(Me.lblCustomValue2L)
        Me.GroupBox1.Controls.Add(Me.lblFootL)
        Me.GroupBox1.Controls.Add(Me.lblGramL)
        Me.GroupBox1.Controls.Add(Me.lblFoot)
        Me.GroupBox1.Controls.Add(Me.lblGram)
        Me.GroupBox1.Controls.Add(Me.lblSquareFoot)
        Me.GroupBox1.Controls.Add(Me.lblSquareFootL)
        Me.GroupBox1.Controls.Add(Me.lblLiterL)
        Me.GroupBox1.Controls.Add(Me.lblLiter)
        Me.GroupBox1.Controls.Add(Me.lblMetersPerHour)
        Me.GroupBox1.Controls.Add(Me.lblMetersPerHourL)
        Me.GroupBox1.Controls.Add(Me.lblCelsiusL)
        Me.GroupBox1.Controls.Add(Me.lblCelsius)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(14, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(466, 305)
        Me.GroupBox1.TabIndex = 24
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Variables"
        '
        'lblMinuteL
        '
        Me.lblMinuteL.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinuteL.Location = New System.Drawing.Point(9, 157)
        Me.lblMinuteL.Name = "lblMinuteL"
        Me.lblMinuteL.Size = New System.Drawing.Size(204, 19)
        Me.lblMinuteL.TabIndex = 23
        Me.lblMinuteL.Text = "Minute"
        Me.lblMinuteL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMinute
        '
        Me.lblMinute.AutoSize = True
        Me.lblMinute.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinute.Location = New System.Drawing.Point(219, 157)
        Me.lblMinute.Name = "lblMinute"
        Me.lblMinute.Size = New System.Drawing.Size(32, 17)
        Me.lblMinute.TabIndex = 24
        Me.lblMinute.Text = " = 0"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnAboutTheEvaluator)
        Me.GroupBox2.Controls.Add(Me.lblFormula)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.txtFormula)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.txtAnswer)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(14, 323)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(466, 83)
        Me.GroupBox2.TabIndex = 25
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "f(x)"
        '
        'btnAboutTheEvaluator
        '
        Me.btnAboutTheEvaluator.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAboutTheEvaluator.Location = New System.Drawing.Point(352, 11)
        Me.btnAboutTheEvaluator.Name = "btnAboutTheEvaluator"
        Me.btnAboutTheEvaluator.Size = New System.Drawing.Size(108, 22)
        Me.btnAboutTheEvaluator.TabIndex = 5
        Me.btnAboutTheEvaluator.Text = "about the evaluator"
        Me.btnAboutTheEvaluator.UseVisualStyleBackColor = True
        '
        'lblFormula
        '
        Me.lblFormula.AutoSize = True
        Me.lblFormula.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormula.Location = New System.Drawing.Point(167, 62)
        Me.lblFormula.Name = "lblFormula"
        Me.lblFormula.Size = New System.Drawing.Size(43, 13)
        Me.lblFormula.TabIndex = 4
        Me.lblFormula.Text = "            "
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(36, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(237, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Solve for x then enter the formula in the text field."
        '
        'txtFormula
        '
        Me.txtFormula.Location = New System.Drawing.Point(163, 33)
        Me.txtFormula.Name = "txtFormula"
        Me.txtFormula.Size = New System.Drawing.Size(297, 26)
        Me.txtFormula.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(115, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "= x ="
        '
        'txtAnswer
        '
        Me.txtAnswer.Location = New System.Drawing.Point(9, 33)
        Me.txtAnswer.Name = "txtAnswer"
        Me.txtAnswer.ReadOnly = True
        Me.txtAnswer.Size = New System.Drawing.Size(100, 26)
        Me.txtAnswer.TabIndex = 0
        '
        'lblFoot
        '
        Me.lblFoot.AutoSize = True
        Me.lblFoot.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFoot.Location = New System.Drawing.Point(219, 39)
        Me.lblFoot.Name = "lblFoot"
        Me.lblFoot.Size = New System.Drawing.Size(32, 17)
        Me.lblFoot.TabIndex = 4
        Me.lblFoot.Text = " = 0"
        '
        'lblFootL
        '
        Me.lblFootL.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFootL.Location = New System.Drawing.Point(9, 39)
        Me.lblFootL.Name = "lblFootL"
        Me.lblFootL.Size = New System.Drawing.Size(204, 17)
        Me.lblFootL.TabIndex = 3
        Me.lblFootL.Text = "Foot"
        Me.lblFootL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKelvinL
        '
        Me.lblKelvinL.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKelvinL.Location = New System.Drawing.Point(9, 136)
        Me.lblKelvinL.Name = "lblKelvinL"
        Me.lblKelvinL.Size = New System.Drawing.Size(204, 17)
        Me.lblKelvinL.TabIndex = 25
        Me.lblKelvinL.Text = "Kelvin"
        Me.lblKelvinL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblKelvin
        '
        Me.lblKelvin.AutoSize = True
        Me.lblKelvin.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKelvin.Location = New System.Drawing.Point(219, 136)
        Me.lblKelvin.Name = "lblKelvin"
        Me.lblKelvin.Size = New System.Drawing.Size(32, 17)
        Me.lblKelvin.TabIndex = 26
        Me.lblKelvin.Text = " = 0"
        '
        'lblPoundL
        '
        Me.lblPoundL.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPoundL.Location = New System.Drawing.Point(9, 77)
        Me.lblPoundL.Name = "lblPoundL"
        Me.lblPoundL.Size = New System.Drawing.Size(204, 17)
        Me.lblPoundL.TabIndex = 27
        Me.lblPoundL.Text = "Pound"
        Me.lblPoundL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPound
        '
        Me.lblPound.AutoSize = True
        Me.lblPound.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPound.Location = New System.Drawing.Point(219, 77)
        Me.lblPound.Name = "lblPound"
        Me.lblPound.Size = New System.Drawing.Size(32, 17)
        Me.lblPound.TabIndex = 28
        Me.lblPound.Text = " = 0"
        '
        'lblFootPerHour
        '
        Me.lblFootPerHour.AutoSize = True
        Me.lblFootPerHour.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFootPerHour.Location = New System.Drawing.Point(219, 197)
        Me.lblFootPerHour.Name = "lblFootPerHour"
        Me.lblFootPerHour.Size = New System.Drawing.Size(32, 17)
        Me.lblFootPerHour.TabIndex = 30
        Me.lblFootPerHour.Text = " = 0"
        '
        'lblFootPerHourL
        '
        Me.lblFootPerHourL.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFootPerHourL.Location = New System.Drawing.Point(9, 197)
        Me.lblFootPerHourL.Name = "lblFootPerHourL"
        Me.lblFootPerHourL.Size = New System.Drawing.Size(204, 17)
        Me.lblFootPerHourL.TabIndex = 29
        Me.lblFootPerHourL.Text = "FootPerHour"
        Me.lblFootPerHourL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSquareMeter
        '
        Me.lblSquareMeter.AutoSize = True
        Me.lblSquareMeter.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSquareMeter.Location = New System.Drawing.Point(219, 218)
        Me.lblSquareMeter.Name = "lblSquareMeter"
        Me.lblSquareMeter.Size = New System.Drawing.Size(32, 17)
        Me.lblSquareMeter.TabIndex = 32
        Me.lblSquareMeter.Text = " = 0"
        '
        'lblSquareMeterL
        '
        Me.lblSquareMeterL.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSquareMeterL.Location = New System.Drawing.Point(9, 218)
        Me.lblSquareMeterL.Name = "lblSquareMeterL"
        Me.lblSquareMeterL.Size = New System.Drawing.Size(204, 17)
        Me.lblSquareMeterL.TabIndex = 31
        Me.lblSquareMeterL.Text = "SquareMeter"
        Me.lblSquareMeterL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCustomValue1
        '
        Me.lblCustomValue1.AutoSize = True
        Me.lblCustomValue1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomValue1.Location = New System.Drawing.Point(219, 256)
        Me.lblCustomValue1.Name = "lblCustomValue1"
        Me.lblCustomValue1.Size = New System.Drawing.Size(32, 17)
        Me.lblCustomValue1.TabIndex = 34
        Me.lblCustomValue1.Text = " = 0"
        '
        'lblCustomValue1L
        '
        Me.lblCustomValue1L.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomValue1L.Location = New System.Drawing.Point(9, 256)
        Me.lblCustomValue1L.Name = "lblCustomValue1L"
        Me.lblCustomValue1L.Size = New System.Drawing.Size(204, 17)
        Me.lblCustomValue1L.TabIndex = 33
        Me.lblCustomValue1L.Text = "CustValue1"
        Me.lblCustomValue1L.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AllVariables
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(502, 418)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "AllVariables"
        Me.Text = "AllVariables"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblMeterL As System.Windows.Forms.Label
    Friend WithEvents lblMeter As System.Windows.Forms.Label
    Friend WithEvents lblGram As System.Windows.Forms.Label
    Friend WithEvents lblGramL As System.Windows.Forms.Label
    Friend WithEvents lblCelsius As System.Windows.Forms.Label
    Friend WithEvents lblCelsiusL As System.Windows.Forms.Label
    Friend WithEvents lblLiter As System.Windows.Forms.Label
    Friend WithEvents lblLiterL As System.Windows.Forms.Label
    Friend WithEvents lblCustomValue2 As System.Windows.Forms.Label
    Friend WithEvents lblCustomValue2L As System.Windows.Forms.Label
    Friend WithEvents lblSquareFoot As System.Windows.Forms.Label
    Friend WithEvents lblSquareFootL As System.Windows.Forms.Label
    Friend WithEvents lblMetersPerHour As System.Windows.Forms.Label
    Friend WithEvents lblMetersPerHourL As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtFormula As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtAnswer As System.Windows.Forms.TextBox
    Friend WithEvents lblFormula As System.Windows.Forms.Label
    Friend WithEvents lblMinuteL As System.Windows.Forms.Label
    Friend WithEvents lblMinute As System.Windows.Forms.Label
    Friend WithEvents btnAboutTheEvaluator As System.Windows.Forms.Button
    Friend WithEvents lblFootL As System.Windows.Forms.Label
    Friend WithEvents lblFoot As System.Windows.Forms.Label
    Friend WithEvents lblPoundL As System.Windows.Forms.Label
    Friend WithEvents lblPound As System.Windows.Forms.Label
    Friend WithEvents lblKelvinL As System.Windows.Forms.Label
    Friend WithEvents lblKelvin As System.Windows.Forms.Label
    Friend WithEvents lblFootPerHour As System.Windows.Forms.Label
    Friend WithEvents lblFootPerHourL As System.Windows.Forms.Label
    Friend WithEvents lblSquareMeter As System.Windows.Forms.Label
    Friend WithEvents lblSquareMeterL As System.Windows.Forms.Label
    Friend WithEvents lblCustomValue1 As System.Windows.Forms.Label
    Friend WithEvents lblCustomValue1L As System.Windows.Forms.Label
End Class
