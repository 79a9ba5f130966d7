Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.txtMeter = New System.Windows.Forms.TextBox
        Me.txtCentimeter = New System.Windows.Forms.TextBox
        Me.lblMeter = New System.Windows.Forms.Label
        Me.lblCentimeter = New System.Windows.Forms.Label
        Me.lblKilometer = New System.Windows.Forms.Label
        Me.lblMillimeter = New System.Windows.Forms.Label
        Me.txtKilometer = New System.Windows.Forms.TextBox
        Me.txtMilimeter = New System.Windows.Forms.TextBox
        Me.lblFoot = New System.Windows.Forms.Label
        Me.txtFoot = New System.Windows.Forms.TextBox
        Me.TabFactsMain = New System.Windows.Forms.TabControl
        Me.tabLength = New System.Windows.Forms.TabPage
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.lblFootInchesFeet = New System.Windows.Forms.Label
        Me.lblFootInchesInches = New System.Windows.Forms.Label
        Me.txtFootInchesInches = New System.Windows.Forms.TextBox
        Me.txtFootInchesFeet = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtLightYear = New System.Windows.Forms.TextBox
        Me.lblLightYear = New System.Windows.Forms.Label
        Me.txtAU = New System.Windows.Forms.TextBox
        Me.lblAU = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtThou = New System.Windows.Forms.TextBox
        Me.lblThou = New System.Windows.Forms.Label
        Me.txtFurlong = New System.Windows.Forms.TextBox
        Me.lblFathom = New System.Windows.Forms.Label
        Me.txtInch = New System.Windows.Forms.TextBox
        Me.lblLeague = New System.Windows.Forms.Label
        Me.lblInch = New System.Windows.Forms.Label
        Me.lblFurlong = New System.Windows.Forms.Label
        Me.lblMile = New System.Windows.Forms.Label
        Me.txtFathom = New System.Windows.Forms.TextBox
        Me.txtMile = New System.Windows.Forms.TextBox
        Me.txtLeague = New System.Windows.Forms.TextBox
        Me.lblYard = New System.Windows.Forms.Label
        Me.txtYard = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtFactsLength = New System.Windows.Forms.TextBox
        Me.tabMass = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtLongTon = New System.Windows.Forms.TextBox
        Me.txtOunce = New System.Windows.Forms.TextBox
        Me.lblOunce = New System.Windows.Forms.Label
        Me.txtPound = New System.Windows.Forms.TextBox
        Me.lblLongTon = New System.Windows.Forms.Label
        Me.txtStone = New System.Windows.Forms.TextBox
        Me.txtShortTon = New System.Windows.Forms.TextBox
        Me.lblShortTon = New System.Windows.Forms.Label
        Me.lblPound = New System.Windows.Forms.Label
        Me.lblStone = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.txtGram = New System.Windows.Forms.TextBox
        Me.lblMetricTon = New System.Windows.Forms.Label
        Me.lblKilogram = New System.Windows.Forms.Label
        Me.lblGram = New System.Windows.Forms.Label
        Me.txtMetricTon = New System.Windows.Forms.TextBox
        Me.txtKilogram = New System.Windows.Forms.TextBox
        Me.txtFactsWeight = New System.Windows.Forms.TextBox
        Me.tabVolume_lq = New System.Windows.Forms.TabPage
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.txtMililiter_lq = New System.Windows.Forms.TextBox
        Me.lblLiter_lq = New System.Windows.Forms.Label
        Me.lblMilliliter_lq = New System.Windows.Forms.Label
        Me.txtLiter_lq = New System.Windows.Forms.TextBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.lblPint_lq = New System.Windows.Forms.Label
        Me.txtGallon_lq = New System.Windows.Forms.TextBox
        Me.txtCubicInches_lq = New System.Windows.Forms.TextBox
        Me.lblCubicInches_lq = New System.Windows.Forms.Label
        Me.lblQuart_lq = New System.Windows.Forms.Label
        Me.lblGallon_lq = New System.Windows.Forms.Label
        Me.txtPint_lq = New System.Windows.Forms.TextBox
        Me.txtQuart_lq = New System.Windows.Forms.TextBox
        Me.txtFluidOunce_lq = New System.Windows.Forms.TextBox
        Me.lblCup_lq = New System.Windows.Forms.Label
        Me.txtCup_lq = New System.Windows.Forms.TextBox
        Me.lblFluidOunce_lq = New System.Windows.Forms.Label
        Me.txtFactsVolume_lq = New System.Windows.Forms.TextBox
        Me.tabVolume_dry = New System.Windows.Forms.TabPage
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.txtMililiter_dry = New System.Windows.Forms.TextBox
        Me.lblLiter_dry = New System.Windows.Forms.Label
        Me.lblMilliliter_dry = New System.Windows.Forms.Label
        Me.txtLiter_dry = New System.Windows.Forms.TextBox
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.lblUSDryBarrel_dry = New System.Windows.Forms.Label
        Me.txtUSDryBarrel_dry = New System.Windows.Forms.TextBox
        Me.lblPint_dry = New System.Windows.Forms.Label
        Me.txtGallon_dry = New System.Windows.Forms.TextBox
        Me.txtCubicInches_dry = New System.Windows.Forms.TextBox
        Me.lblCubicInches_dry = New System.Windows.Forms.Label
        Me.lblQuart_dry = New System.Windows.Forms.Label
        Me.lblGallon_dry = New System.Windows.Forms.Label
        Me.txtPint_dry = New System.Windows.Forms.TextBox
        Me.txtQuart_dry = New System.Windows.Forms.TextBox
        Me.lblBushel_dry = New System.Windows.Forms.Label
        Me.txtBushel_dry = New System.Windows.Forms.TextBox
        Me.txtFactsVolume_dry = New System.Windows.Forms.TextBox
        Me.tabVolume_im = New System.Windows.Forms.TabPage
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.txtMililiter_im = New System.Windows.Forms.TextBox
        Me.lblLiter_im = New System.Windows.Forms.Label
        Me.lblMilliliter_im = New System.Windows.Forms.Label
        Me.txtLiter_im = New System.Windows.Forms.TextBox
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.lblPint_im = New System.Windows.Forms.Label
        Me.txtGallon_im = New System.Windows.Forms.TextBox
        Me.txtCubicInches_im = New System.Windows.Forms.TextBox
        Me.lblCubicInches_im = New System.Windows.Forms.Label
        Me.lblQuart_im = New System.Windows.Forms.Label
        Me.lblGallon_im = New System.Windows.Forms.Label
        Me.txtPint_im = New System.Windows.Forms.TextBox
        Me.txtQuart_im = New System.Windows.Forms.TextBox
        Me.txtFluidOunce_im = New System.Windows.Forms.TextBox
        Me.lblFluidOunce_im = New System.Windows.Forms.Label
        Me.txtFactsVolume_im = New System.Windows.Forms.TextBox
        Me.TabVolume_cu = New System.Windows.Forms.TabPage
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.txtDrum_cu = New System.Windows.Forms.TextBox
        Me.lblDrum_cu = New System.Windows.Forms.Label
        Me.txtUSBeerBarrel_cu = New System.Windows.Forms.TextBox
        Me.lblUSBeerBarrel_cu = New System.Windows.Forms.Label
        Me.txtUSCranberryBarrel_cu = New System.Windows.Forms.TextBox
        Me.lblUSCranberryBarrel_cu = New System.Windows.Forms.Label
        Me.lblUKWineBarrel_cu = New System.Windows.Forms.Label
        Me.txtSomaliWaterBarrel_cu = New System.Windows.Forms.TextBox
        Me.txtOilBarrel_cu = New System.Windows.Forms.TextBox
        Me.lblOilBarrel_cu = New System.Windows.Forms.Label
        Me.lblUSLiquidBarrel_cu = New System.Windows.Forms.Label
        Me.lblSomaliWaterBarrel_cu = New System.Windows.Forms.Label
        Me.txtUKWineBarrel_cu = New System.Windows.Forms.TextBox
        Me.txtUSLiquidBarrel_cu = New System.Windows.Forms.TextBox
        Me.txtUSDryBarrel_cu = New System.Windows.Forms.TextBox
        Me.lblUKBeerBarrel_cu = New System.Windows.Forms.Label
        Me.txtUKBeerBarrel_cu = New System.Windows.Forms.TextBox
        Me.lblUSDryBarrel_cu = New System.Windows.Forms.Label
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.txtMililiter_cu = New System.Windows.Forms.TextBox
        Me.lblLiter_cu = New System.Windows.Forms.Label
        Me.lblMilliliter_cu = New System.Windows.Forms.Label
        Me.txtLiter_cu = New System.Windows.Forms.TextBox
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.lblCubicYard_cu = New System.Windows.Forms.Label
        Me.txtCubicInches_cu = New System.Windows.Forms.TextBox
        Me.lblCubicInches_cu = New System.Windows.Forms.Label
        Me.txtCubicYard_cu = New System.Windows.Forms.TextBox
        Me.txtCubicCentimeter_cu = New System.Windows.Forms.TextBox
        Me.lblCubicFoot_cu = New System.Windows.Forms.Label
        Me.txtCubicFoot_cu = New System.Windows.Forms.TextBox
        Me.lblCubicCentimeter_cu = New System.Windows.Forms.Label
        Me.txtFactsVolume_cu = New System.Windows.Forms.TextBox
        Me.tabTemperature = New System.Windows.Forms.TabPage
        Me.txtFactsTemperature = New System.Windows.Forms.TextBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.lblRankine = New System.Windows.Forms.Label
        Me.txtRankine = New System.Windows.Forms.TextBox
        Me.txtCelsius = New System.Windows.Forms.TextBox
        Me.lblKelvin = New System.Windows.Forms.Label
        Me.txtFahrenheit = New System.Windows.Forms.TextBox
        Me.txtKelvin = New System.Windows.Forms.TextBox
        Me.lblCelsius = New System.Windows.Forms.Label
        Me.lblFahrenheit = New System.Windows.Forms.Label
        Me.tabComputer = New System.Windows.Forms.TabPage
        Me.GroupBox28 = New System.Windows.Forms.GroupBox
        Me.txtBinary = New System.Windows.Forms.TextBox
        Me.txtOctidecimal = New System.Windows.Forms.TextBox
        Me.txtDecimal = New System.Windows.Forms.TextBox
        Me.lblBinary = New System.Windows.Forms.Label
        Me.lblOctidecimal = New System.Windows.Forms.Label
        Me.lblHexidecimal = New System.Windows.Forms.Label
        Me.txtHexidecimal = New System.Windows.Forms.TextBox
        Me.lblDecimal = New System.Windows.Forms.Label
        Me.txtFactsComputer = New System.Windows.Forms.TextBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.txtBit = New System.Windows.Forms.TextBox
        Me.txtTerabyte = New System.Windows.Forms.TextBox
        Me.txtByte = New System.Windows.Forms.TextBox
        Me.lblTerabyte = New System.Windows.Forms.Label
        Me.txtKilobyte = New System.Windows.Forms.TextBox
        Me.txtGigabyte = New System.Windows.Forms.TextBox
        Me.lblBit = New System.Windows.Forms.Label
        Me.lblGigabyte = New System.Windows.Forms.Label
        Me.lblByte = New System.Windows.Forms.Label
        Me.lblMgabyte = New System.Windows.Forms.Label
        Me.txtMegabyte = New System.Windows.Forms.TextBox
        Me.lblKilobyte = New System.Windows.Forms.Label
        Me.tabTime = New System.Windows.Forms.TabPage
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.lblFromNowPast = New System.Windows.Forms.Label
        Me.lblFromNowFuter = New System.Windows.Forms.Label
        Me.txtFromNowPast = New System.Windows.Forms.TextBox
        Me.txtFromNowFuter = New System.Windows.Forms.TextBox
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.lblYDHMillisecond = New System.Windows.Forms.Label
        Me.txtYDHMillisecond = New System.Windows.Forms.TextBox
        Me.lblYDHSecond = New System.Windows.Forms.Label
        Me.txtYDHSecond = New System.Windows.Forms.TextBox
        Me.lblYDHMinute = New System.Windows.Forms.Label
        Me.txtYDHMinute = New System.Windows.Forms.TextBox
        Me.lblYDHHour = New System.Windows.Forms.Label
        Me.txtYDHHour = New System.Windows.Forms.TextBox
        Me.lblYDHDay = New System.Windows.Forms.Label
        Me.txtYDHDay = New System.Windows.Forms.TextBox
        Me.txtFactsTime = New System.Windows.Forms.TextBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.lblWeek = New System.Windows.Forms.Label
        Me.txtWeek = New System.Windows.Forms.TextBox
        Me.txtMilisecond = New System.Windows.Forms.TextBox
        Me.lblMillisecond = New System.Windows.Forms.Label
        Me.lblCentury = New System.Windows.Forms.Label
        Me.txtCentury = New System.Windows.Forms.TextBox
        Me.lblDecade = New System.Windows.Forms.Label
        Me.txtDecade = New System.Windows.Forms.TextBox
        Me.lblYear = New System.Windows.Forms.Label
        Me.txtYear = New System.Windows.Forms.TextBox
        Me.txtMinute = New System.Windows.Forms.TextBox
        Me.lblMinute = New System.Windows.Forms.Label
        Me.txtSecond = New System.Windows.Forms.TextBox
        Me.lblSecond = New System.Windows.Forms.Label
        Me.lblDay = New System.Windows.Forms.Label
        Me.txtDay = New System.Windows.Forms.TextBox
        Me.lblHour = New System.Windows.Forms.Label
        Me.txtHour = New System.Windows.Forms.TextBox
        Me.tabVelocity = New System.Windows.Forms.TabPage
        Me.txtFactsVelocity = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.lblKnot = New System.Windows.Forms.Label
        Me.txtKnot = New System.Windows.Forms.TextBox
        Me.txtLightSpeed = New System.Windows.Forms.TextBox
        Me.lblLightSpeed = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.txtFootPerSec = New System.Windows.Forms.TextBox
        Me.txtFootPerHour = New System.Windows.Forms.TextBox
        Me.lblFootPerSec = New System.Windows.Forms.Label
        Me.lblFootPerHour = New System.Windows.Forms.Label
        Me.txtInchPerHour = New System.Windows.Forms.TextBox
        Me.txtInchPerSec = New System.Windows.Forms.TextBox
        Me.lblInchPerSec = New System.Windows.Forms.Label
        Me.lblInchPerHour = New System.Windows.Forms.Label
        Me.lblMilePerHour = New System.Windows.Forms.Label
        Me.lblMilePerSec = New System.Windows.Forms.Label
        Me.txtMilePerHour = New System.Windows.Forms.TextBox
        Me.lblYardPerHour = New System.Windows.Forms.Label
        Me.txtMilePerSec = New System.Windows.Forms.TextBox
        Me.txtYardPerHour = New System.Windows.Forms.TextBox
        Me.txtYardPerSec = New System.Windows.Forms.TextBox
        Me.lblYardPerSec = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.txtKilometersPerSec = New System.Windows.Forms.TextBox
        Me.txtMilimetersPerSec = New System.Windows.Forms.TextBox
        Me.txtKilometersPerHour = New System.Windows.Forms.TextBox
        Me.lblCentimetersPerSec = New System.Windows.Forms.Label
        Me.txtMilimetersPerHour = New System.Windows.Forms.TextBox
        Me.lblCentimetersPerHour = New System.Windows.Forms.Label
        Me.lblMilimetersPerSec = New System.Windows.Forms.Label
        Me.lblMilimetersPerHour = New System.Windows.Forms.Label
        Me.lblMetersPerHour = New System.Windows.Forms.Label
        Me.lblMetersPerSec = New System.Windows.Forms.Label
        Me.lblKilometersPerHour = New System.Windows.Forms.Label
        Me.txtCentimetersPerHour = New System.Windows.Forms.TextBox
        Me.lblKilometersPerSec = New System.Windows.Forms.Label
        Me.txtMetersPerHour = New System.Windows.Forms.TextBox
        Me.txtMetersPerSec = New System.Windows.Forms.TextBox
        Me.txtCentimetersPerSec = New System.Windows.Forms.TextBox
        Me.tabArea = New System.Windows.Forms.TabPage
        Me.GroupBox27 = New System.Windows.Forms.GroupBox
        Me.lblSquareInch = New System.Windows.Forms.Label
        Me.txtSquareInch = New System.Windows.Forms.TextBox
        Me.txtSquareMetre = New System.Windows.Forms.TextBox
        Me.txtSquareMegametre = New System.Windows.Forms.TextBox
        Me.lblSquareFoot = New System.Windows.Forms.Label
        Me.lblSquareMetre = New System.Windows.Forms.Label
        Me.lblSquareKilometre = New System.Windows.Forms.Label
        Me.lblHectare = New System.Windows.Forms.Label
        Me.lblSquareYard = New System.Windows.Forms.Label
        Me.txtSquareFoot = New System.Windows.Forms.TextBox
        Me.txtAre = New System.Windows.Forms.TextBox
        Me.txtSquareKilometre = New System.Windows.Forms.TextBox
        Me.txtSquareYard = New System.Windows.Forms.TextBox
        Me.lblSquareMegametre = New System.Windows.Forms.Label
        Me.lblSquarePerch = New System.Windows.Forms.Label
        Me.lblAcre = New System.Windows.Forms.Label
        Me.txtSquarePerch = New System.Windows.Forms.TextBox
        Me.lblSquareMile = New System.Windows.Forms.Label
        Me.txtAcre = New System.Windows.Forms.TextBox
        Me.txtSquareMile = New System.Windows.Forms.TextBox
        Me.lblAre = New System.Windows.Forms.Label
        Me.txtHectare = New System.Windows.Forms.TextBox
        Me.txtFactsArea = New System.Windows.Forms.TextBox
        Me.tabCustom = New System.Windows.Forms.TabPage
        Me.txtFactsCustom = New System.Windows.Forms.TextBox
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.txtCustValue1 = New System.Windows.Forms.TextBox
        Me.lblCustValue2 = New System.Windows.Forms.Label
        Me.txtCustValue2 = New System.Windows.Forms.TextBox
        Me.lblCustValue1 = New System.Windows.Forms.Label
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.txtCustRatio1 = New System.Windows.Forms.TextBox
        Me.txtCustRatio2 = New System.Windows.Forms.TextBox
        Me.lblCustRatio1 = New System.Windows.Forms.Label
        Me.lblCustRatio2 = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SolutionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ChangesLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuPurchase = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.lblTrial = New System.Windows.Forms.Label
        Me.prcWebPage = New System.Diagnostics.Process
        Me.TabFactsMain.SuspendLayout()
        Me.tabLength.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tabMass.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.tabVolume_lq.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.tabVolume_dry.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.tabVolume_im.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.TabVolume_cu.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.tabTemperature.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.tabComputer.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.tabTime.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.tabVelocity.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.tabArea.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.tabCustom.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtMeter
        '
        Me.txtMeter.Location = New System.Drawing.Point(7, 71)
        Me.txtMeter.Name = "txtMeter"
        Me.txtMeter.Size = New System.Drawing.Size(65, 20)
        Me.txtMeter.TabIndex = 4
        Me.txtMeter.Tag = "Meter"
        '
        'txtCentimeter
        '
        Me.txtCentimeter.Location = New System.Drawing.Point(7, 45)
        Me.txtCentimeter.Name = "txtCentimeter"
        Me.txtCentimeter.Size = New System.Drawing.Size(65, 20)
        Me.txtCentimeter.TabIndex = 2
        Me.txtCentimeter.Tag = "Centimeter"
        '
        'lblMeter
        '
        Me.lblMeter.AutoSize = True
        Me.lblMeter.Location = New System.Drawing.Point(78, 74)
        Me.lblMeter.Name = "lblMeter"
        Me.lblMeter.Size = New System.Drawing.Size(34, 13)
        Me.lblMeter.TabIndex = 5
        Me.lblMeter.Text = "Meter"
        '
        'lblCentimeter
        '
        Me.lblCentimeter.AutoSize = True
        Me.lblCentimeter.Location = New System.Drawing.Point(78, 48)
        Me.lblCentimeter.Name = "lblCentimeter"
        Me.lblCentimeter.Size = New System.Drawing.Size(57, 13)
        Me.lblCentimeter.TabIndex = 3
        Me.lblCentimeter.Text = "Centimeter"
        '
        'lblKilometer
        '
        Me.lblKilometer.AutoSize = True
        Me.lblKilometer.Location = New System.Drawing.Point(78, 100)
        Me.lblKilometer.Name = "lblKilometer"
        Me.lblKilometer.Size = New System.Drawing.Size(50, 13)
        Me.lblKilometer.TabIndex = 7
        Me.lblKilometer.Text = "Kilometer"
        '
        'lblMillimeter
        '
        Me.lblMillimeter.AutoSize = True
        Me.lblMillimeter.Location = New System.Drawing.Point(78, 22)
        Me.lblMillimeter.Name = "lblMillimeter"
        Me.lblMillimeter.Size = New System.Drawing.Size(50, 13)
        Me.lblMillimeter.TabIndex = 1
        Me.lblMillimeter.Text = "Millimeter"
        '
        'txtKilometer
        '
        Me.txtKilometer.Location = New System.Drawing.Point(7, 97)
        Me.txtKilometer.Name = "txtKilometer"
        Me.txtKilometer.Size = New System.Drawing.Size(65, 20)
        Me.txtKilometer.TabIndex = 6
        Me.txtKilometer.Tag = "Kilometer"
        '
        'txtMilimeter
        '
        Me.txtMilimeter.Location = New System.Drawing.Point(7, 19)
        Me.txtMilimeter.Name = "txtMilimeter"
        Me.txtMilimeter.Size = New System.Drawing.Size(65, 20)
        Me.txtMilimeter.TabIndex = 0
        Me.txtMilimeter.Tag = "Milimeter"
        '
        'lblFoot
        '
        Me.lblFoot.AutoSize = True
        Me.lblFoot.Location = New System.Drawing.Point(78, 48)
        Me.lblFoot.Name = "lblFoot"
        Me.lblFoot.Size = New System.Drawing.Size(28, 13)
        Me.lblFoot.TabIndex = 3
        Me.lblFoot.Text = "Foot"
        '
        'txtFoot
        '
        Me.txtFoot.Location = New System.Drawing.Point(6, 45)
        Me.txtFoot.Name = "txtFoot"
        Me.txtFoot.Size = New System.Drawing.Size(65, 20)
        Me.txtFoot.TabIndex = 2
        Me.txtFoot.Tag = "Foot"
        '
        'TabFactsMain
        '
        Me.TabFactsMain.Controls.Add(Me.tabLength)
        Me.TabFactsMain.Controls.Add(Me.tabMass)
        Me.TabFactsMain.Controls.Add(Me.tabVolume_lq)
        Me.TabFactsMain.Controls.Add(Me.tabVolume_dry)
        Me.TabFactsMain.Controls.Add(Me.tabVolume_im)
        Me.TabFactsMain.Controls.Add(Me.TabVolume_cu)
        Me.TabFactsMain.Controls.Add(Me.tabTemperature)
        Me.TabFactsMain.Controls.Add(Me.tabComputer)
        Me.TabFactsMain.Controls.Add(Me.tabTime)
        Me.TabFactsMain.Controls.Add(Me.tabVelocity)
        Me.TabFactsMain.Controls.Add(Me.tabArea)
        Me.TabFactsMain.Controls.Add(Me.tabCustom)
        Me.TabFactsMain.Location = New System.Drawing.Point(12, 29)
        Me.TabFactsMain.Name = "TabFactsMain"
        Me.TabFactsMain.SelectedIndex = 0
        Me.TabFactsMain.Size = New System.Drawing.Size(578, 349)
        Me.TabFactsMain.TabIndex = 0
        '
        'tabLength
        '
        Me.tabLength.Controls.Add(Me.GroupBox16)
        Me.tabLength.Controls.Add(Me.GroupBox3)
        Me.tabLength.Controls.Add(Me.GroupBox2)
        Me.tabLength.Controls.Add(Me.GroupBox1)
        Me.tabLength.Controls.Add(Me.txtFactsLength)
        Me.tabLength.Location = New System.Drawing.Point(4, 22)
        Me.tabLength.Name = "tabLength"
        Me.tabLength.Padding = New System.Windows.Forms.Padding(3)
        Me.tabLength.Size = New System.Drawing.Size(570, 323)
        Me.tabLength.TabIndex = 0
        Me.tabLength.Text = "Length"
        Me.tabLength.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.lblFootInchesFeet)
        Me.GroupBox16.Controls.Add(Me.lblFootInchesInches)
        Me.GroupBox16.Controls.Add(Me.txtFootInchesInches)
        Me.GroupBox16.Controls.Add(Me.txtFootInchesFeet)
        Me.GroupBox16.Location = New System.Drawing.Point(375, 86)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(175, 75)
        Me.GroupBox16.TabIndex = 3
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Feet Inches"
        '
        'lblFootInchesFeet
        '
        Me.lblFootInchesFeet.AutoSize = True
        Me.lblFootInchesFeet.Location = New System.Drawing.Point(77, 22)
        Me.lblFootInchesFeet.Name = "lblFootInchesFeet"
        Me.lblFootInchesFeet.Size = New System.Drawing.Size(28, 13)
        Me.lblFootInchesFeet.TabIndex = 1
        Me.lblFootInchesFeet.Text = "Feet"
        '
        'lblFootInchesInches
        '
        Me.lblFootInchesInches.AutoSize = True
        Me.lblFootInchesInches.Location = New System.Drawing.Point(77, 48)
        Me.lblFootInchesInches.Name = "lblFootInchesInches"
        Me.lblFootInchesInches.Size = New System.Drawing.Size(39, 13)
        Me.lblFootInchesInches.TabIndex = 3
        Me.lblFootInchesInches.Text = "Inches"
        '
        'txtFootInchesInches
        '
        Me.txtFootInchesInches.Location = New System.Drawing.Point(6, 45)
        Me.txtFootInchesInches.Name = "txtFootInchesInches"
        Me.txtFootInchesInches.Size = New System.Drawing.Size(65, 20)
        Me.txtFootInchesInches.TabIndex = 2
        Me.txtFootInchesInches.Tag = "Milimeter"
        '
        'txtFootInchesFeet
        '
        Me.txtFootInchesFeet.Location = New System.Drawing.Point(6, 19)
        Me.txtFootInchesFeet.Name = "txtFootInchesFeet"
        Me.txtFootInchesFeet.Size = New System.Drawing.Size(65, 20)
        Me.txtFootInchesFeet.TabIndex = 0
        Me.txtFootInchesFeet.Tag = "Milimeter"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtLightYear)
        Me.GroupBox3.Controls.Add(Me.lblLightYear)
        Me.GroupBox3.Controls.Add(Me.txtAU)
        Me.GroupBox3.Controls.Add(Me.lblAU)
        Me.GroupBox3.Location = New System.Drawing.Point(372, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(178, 74)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Astronomical"
        '
        'txtLightYear
        '
        Me.txtLightYear.Location = New System.Drawing.Point(6, 45)
        Me.txtLightYear.Name = "txtLightYear"
        Me.txtLightYear.Size = New System.Drawing.Size(65, 20)
        Me.txtLightYear.TabIndex = 2
        Me.txtLightYear.Tag = "Milimeter"
        '
        'lblLightYear
        '
        Me.lblLightYear.AutoSize = True
        Me.lblLightYear.Location = New System.Drawing.Point(77, 48)
        Me.lblLightYear.Name = "lblLightYear"
        Me.lblLightYear.Size = New System.Drawing.Size(55, 13)
        Me.lblLightYear.TabIndex = 3
        Me.lblLightYear.Text = "Light Year"
        '
        'txtAU
        '
        Me.txtAU.Location = New System.Drawing.Point(6, 19)
        Me.txtAU.Name = "txtAU"
        Me.txtAU.Size = New System.Drawing.Size(65, 20)
        Me.txtAU.TabIndex = 0
        Me.txtAU.Tag = "Milimeter"
        '
        'lblAU
        '
        Me.lblAU.AutoSize = True
        Me.lblAU.Location = New System.Drawing.Point(77, 22)
        Me.lblAU.Name = "lblAU"
        Me.lblAU.Size = New System.Drawing.Size(22, 13)
        Me.lblAU.TabIndex = 1
        Me.lblAU.Text = "AU"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtThou)
        Me.GroupBox2.Controls.Add(Me.lblThou)
        Me.GroupBox2.Controls.Add(Me.txtFoot)
        Me.GroupBox2.Controls.Add(Me.txtFurlong)
        Me.GroupBox2.Controls.Add(Me.lblFoot)
        Me.GroupBox2.Controls.Add(Me.lblFathom)
        Me.GroupBox2.Controls.Add(Me.txtInch)
        Me.GroupBox2.Controls.Add(Me.lblLeague)
        Me.GroupBox2.Controls.Add(Me.lblInch)
        Me.GroupBox2.Controls.Add(Me.lblFurlong)
        Me.GroupBox2.Controls.Add(Me.lblMile)
        Me.GroupBox2.Controls.Add(Me.txtFathom)
        Me.GroupBox2.Controls.Add(Me.txtMile)
        Me.GroupBox2.Controls.Add(Me.txtLeague)
        Me.GroupBox2.Controls.Add(Me.lblYard)
        Me.GroupBox2.Controls.Add(Me.txtYard)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(178, 311)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Imperial"
        '
        'txtThou
        '
        Me.txtThou.Location = New System.Drawing.Point(6, 135)
        Me.txtThou.Name = "txtThou"
        Me.txtThou.Size = New System.Drawing.Size(65, 20)
        Me.txtThou.TabIndex = 8
        Me.txtThou.Tag = ""
        '
        'lblThou
        '
        Me.lblThou.AutoSize = True
        Me.lblThou.Location = New System.Drawing.Point(77, 138)
        Me.lblThou.Name = "lblThou"
        Me.lblThou.Size = New System.Drawing.Size(32, 13)
        Me.lblThou.TabIndex = 9
        Me.lblThou.Text = "Thou"
        '
        'txtFurlong
        '
        Me.txtFurlong.Location = New System.Drawing.Point(6, 187)
        Me.txtFurlong.Name = "txtFurlong"
        Me.txtFurlong.Size = New System.Drawing.Size(65, 20)
        Me.txtFurlong.TabIndex = 12
        Me.txtFurlong.Tag = "Kilometer"
        '
        'lblFathom
        '
        Me.lblFathom.AutoSize = True
        Me.lblFathom.Location = New System.Drawing.Point(77, 164)
        Me.lblFathom.Name = "lblFathom"
        Me.lblFathom.Size = New System.Drawing.Size(42, 13)
        Me.lblFathom.TabIndex = 11
        Me.lblFathom.Text = "Fathom"
        '
        'txtInch
        '
        Me.txtInch.Location = New System.Drawing.Point(6, 19)
        Me.txtInch.Name = "txtInch"
        Me.txtInch.Size = New System.Drawing.Size(65, 20)
        Me.txtInch.TabIndex = 0
        Me.txtInch.Tag = "Foot"
        '
        'lblLeague
        '
        Me.lblLeague.AutoSize = True
        Me.lblLeague.Location = New System.Drawing.Point(77, 216)
        Me.lblLeague.Name = "lblLeague"
        Me.lblLeague.Size = New System.Drawing.Size(43, 13)
        Me.lblLeague.TabIndex = 15
        Me.lblLeague.Text = "League"
        '
        'lblInch
        '
        Me.lblInch.AutoSize = True
        Me.lblInch.Location = New System.Drawing.Point(78, 22)
        Me.lblInch.Name = "lblInch"
        Me.lblInch.Size = New System.Drawing.Size(28, 13)
        Me.lblInch.TabIndex = 1
        Me.lblInch.Text = "Inch"
        '
        'lblFurlong
        '
        Me.lblFurlong.AutoSize = True
        Me.lblFurlong.Location = New System.Drawing.Point(77, 190)
        Me.lblFurlong.Name = "lblFurlong"
        Me.lblFurlong.Size = New System.Drawing.Size(42, 13)
        Me.lblFurlong.TabIndex = 13
        Me.lblFurlong.Text = "Furlong"
        '
        'lblMile
        '
        Me.lblMile.AutoSize = True
        Me.lblMile.Location = New System.Drawing.Point(78, 100)
        Me.lblMile.Name = "lblMile"
        Me.lblMile.Size = New System.Drawing.Size(26, 13)
        Me.lblMile.TabIndex = 7
        Me.lblMile.Text = "Mile"
        '
        'txtFathom
        '
        Me.txtFathom.Location = New System.Drawing.Point(6, 161)
        Me.txtFathom.Name = "txtFathom"
        Me.txtFathom.Size = New System.Drawing.Size(65, 20)
        Me.txtFathom.TabIndex = 10
        Me.txtFathom.Tag = "Centimeter"
        '
        'txtMile
        '
        Me.txtMile.Location = New System.Drawing.Point(6, 97)
        Me.txtMile.Name = "txtMile"
        Me.txtMile.Size = New System.Drawing.Size(65, 20)
        Me.txtMile.TabIndex = 6
        Me.txtMile.Tag = "Foot"
        '
        'txtLeague
        '
        Me.txtLeague.Location = New System.Drawing.Point(6, 213)
        Me.txtLeague.Name = "txtLeague"
        Me.txtLeague.Size = New System.Drawing.Size(65, 20)
        Me.txtLeague.TabIndex = 14
        Me.txtLeague.Tag = "Meter"
        '
        'lblYard
        '
        Me.lblYard.AutoSize = True
        Me.lblYard.Location = New System.Drawing.Point(78, 74)
        Me.lblYard.Name = "lblYard"
        Me.lblYard.Size = New System.Drawing.Size(29, 13)
        Me.lblYard.TabIndex = 5
        Me.lblYard.Text = "Yard"
        '
        'txtYard
        '
        Me.txtYard.Location = New System.Drawing.Point(6, 71)
        Me.txtYard.Name = "txtYard"
        Me.txtYard.Size = New System.Drawing.Size(65, 20)
        Me.txtYard.TabIndex = 4
        Me.txtYard.Tag = "Foot"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtKilometer)
        Me.GroupBox1.Controls.Add(Me.txtMilimeter)
        Me.GroupBox1.Controls.Add(Me.lblKilometer)
        Me.GroupBox1.Controls.Add(Me.txtCentimeter)
        Me.GroupBox1.Controls.Add(Me.lblMillimeter)
        Me.GroupBox1.Controls.Add(Me.lblMeter)
        Me.GroupBox1.Controls.Add(Me.txtMeter)
        Me.GroupBox1.Controls.Add(Me.lblCentimeter)
        Me.GroupBox1.Location = New System.Drawing.Point(191, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(178, 155)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "SI Unit"
        '
        'txtFactsLength
        '
        Me.txtFactsLength.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFactsLength.Location = New System.Drawing.Point(190, 167)
        Me.txtFactsLength.Multiline = True
        Me.txtFactsLength.Name = "txtFactsLength"
        Me.txtFactsLength.ReadOnly = True
        Me.txtFactsLength.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFactsLength.Size = New System.Drawing.Size(374, 150)
        Me.txtFactsLength.TabIndex = 4
        '
        'tabMass
        '
        Me.tabMass.Controls.Add(Me.GroupBox4)
        Me.tabMass.Controls.Add(Me.GroupBox5)
        Me.tabMass.Controls.Add(Me.txtFactsWeight)
        Me.tabMass.Location = New System.Drawing.Point(4, 22)
        Me.tabMass.Name = "tabMass"
        Me.tabMass.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMass.Size = New System.Drawing.Size(570, 323)
        Me.tabMass.TabIndex = 1
        Me.tabMass.Text = "Mass and Weight"
        Me.tabMass.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtLongTon)
        Me.GroupBox4.Controls.Add(Me.txtOunce)
        Me.GroupBox4.Controls.Add(Me.lblOunce)
        Me.GroupBox4.Controls.Add(Me.txtPound)
        Me.GroupBox4.Controls.Add(Me.lblLongTon)
        Me.GroupBox4.Controls.Add(Me.txtStone)
        Me.GroupBox4.Controls.Add(Me.txtShortTon)
        Me.GroupBox4.Controls.Add(Me.lblShortTon)
        Me.GroupBox4.Controls.Add(Me.lblPound)
        Me.GroupBox4.Controls.Add(Me.lblStone)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 113)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(178, 153)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Imperial"
        '
        'txtLongTon
        '
        Me.txtLongTon.Location = New System.Drawing.Point(6, 123)
        Me.txtLongTon.Name = "txtLongTon"
        Me.txtLongTon.Size = New System.Drawing.Size(65, 20)
        Me.txtLongTon.TabIndex = 4
        Me.txtLongTon.Tag = ""
        '
        'txtOunce
        '
        Me.txtOunce.Location = New System.Drawing.Point(6, 19)
        Me.txtOunce.Name = "txtOunce"
        Me.txtOunce.Size = New System.Drawing.Size(65, 20)
        Me.txtOunce.TabIndex = 0
        Me.txtOunce.Tag = ""
        '
        'lblOunce
        '
        Me.lblOunce.AutoSize = True
        Me.lblOunce.Location = New System.Drawing.Point(77, 22)
        Me.lblOunce.Name = "lblOunce"
        Me.lblOunce.Size = New System.Drawing.Size(39, 13)
        Me.lblOunce.TabIndex = 13
        Me.lblOunce.Text = "Ounce"
        '
        'txtPound
        '
        Me.txtPound.Location = New System.Drawing.Point(6, 45)
        Me.txtPound.Name = "txtPound"
        Me.txtPound.Size = New System.Drawing.Size(65, 20)
        Me.txtPound.TabIndex = 1
        Me.txtPound.Tag = ""
        '
        'lblLongTon
        '
        Me.lblLongTon.AutoSize = True
        Me.lblLongTon.Location = New System.Drawing.Point(77, 126)
        Me.lblLongTon.Name = "lblLongTon"
        Me.lblLongTon.Size = New System.Drawing.Size(53, 13)
        Me.lblLongTon.TabIndex = 9
        Me.lblLongTon.Text = "Long Ton"
        '
        'txtStone
        '
        Me.txtStone.Location = New System.Drawing.Point(6, 71)
        Me.txtStone.Name = "txtStone"
        Me.txtStone.Size = New System.Drawing.Size(65, 20)
        Me.txtStone.TabIndex = 2
        Me.txtStone.Tag = ""
        '
        'txtShortTon
        '
        Me.txtShortTon.Location = New System.Drawing.Point(6, 97)
        Me.txtShortTon.Name = "txtShortTon"
        Me.txtShortTon.Size = New System.Drawing.Size(65, 20)
        Me.txtShortTon.TabIndex = 3
        Me.txtShortTon.Tag = ""
        '
        'lblShortTon
        '
        Me.lblShortTon.AutoSize = True
        Me.lblShortTon.Location = New System.Drawing.Point(77, 100)
        Me.lblShortTon.Name = "lblShortTon"
        Me.lblShortTon.Size = New System.Drawing.Size(54, 13)
        Me.lblShortTon.TabIndex = 13
        Me.lblShortTon.Text = "Short Ton"
        '
        'lblPound
        '
        Me.lblPound.AutoSize = True
        Me.lblPound.Location = New System.Drawing.Point(77, 48)
        Me.lblPound.Name = "lblPound"
        Me.lblPound.Size = New System.Drawing.Size(38, 13)
        Me.lblPound.TabIndex = 11
        Me.lblPound.Text = "Pound"
        '
        'lblStone
        '
        Me.lblStone.AutoSize = True
        Me.lblStone.Location = New System.Drawing.Point(77, 74)
        Me.lblStone.Name = "lblStone"
        Me.lblStone.Size = New System.Drawing.Size(35, 13)
        Me.lblStone.TabIndex = 15
        Me.lblStone.Text = "Stone"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.txtGram)
        Me.GroupBox5.Controls.Add(Me.lblMetricTon)
        Me.GroupBox5.Controls.Add(Me.lblKilogram)
        Me.GroupBox5.Controls.Add(Me.lblGram)
        Me.GroupBox5.Controls.Add(Me.txtMetricTon)
        Me.GroupBox5.Controls.Add(Me.txtKilogram)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(178, 101)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "SI Unit"
        '
        'txtGram
        '
        Me.txtGram.Location = New System.Drawing.Point(6, 19)
        Me.txtGram.Name = "txtGram"
        Me.txtGram.Size = New System.Drawing.Size(65, 20)
        Me.txtGram.TabIndex = 0
        Me.txtGram.Tag = ""
        '
        'lblMetricTon
        '
        Me.lblMetricTon.AutoSize = True
        Me.lblMetricTon.Location = New System.Drawing.Point(77, 74)
        Me.lblMetricTon.Name = "lblMetricTon"
        Me.lblMetricTon.Size = New System.Drawing.Size(58, 13)
        Me.lblMetricTon.TabIndex = 7
        Me.lblMetricTon.Text = "Metric Ton"
        '
        'lblKilogram
        '
        Me.lblKilogram.AutoSize = True
        Me.lblKilogram.Location = New System.Drawing.Point(77, 48)
        Me.lblKilogram.Name = "lblKilogram"
        Me.lblKilogram.Size = New System.Drawing.Size(47, 13)
        Me.lblKilogram.TabIndex = 6
        Me.lblKilogram.Text = "Kilogram"
        '
        'lblGram
        '
        Me.lblGram.AutoSize = True
        Me.lblGram.Location = New System.Drawing.Point(77, 22)
        Me.lblGram.Name = "lblGram"
        Me.lblGram.Size = New System.Drawing.Size(32, 13)
        Me.lblGram.TabIndex = 5
        Me.lblGram.Text = "Gram"
        '
        'txtMetricTon
        '
        Me.txtMetricTon.Location = New System.Drawing.Point(6, 71)
        Me.txtMetricTon.Name = "txtMetricTon"
        Me.txtMetricTon.Size = New System.Drawing.Size(65, 20)
        Me.txtMetricTon.TabIndex = 2
        Me.txtMetricTon.Tag = ""
        '
        'txtKilogram
        '
        Me.txtKilogram.Location = New System.Drawing.Point(6, 45)
        Me.txtKilogram.Name = "txtKilogram"
        Me.txtKilogram.Size = New System.Drawing.Size(65, 20)
        Me.txtKilogram.TabIndex = 1
        Me.txtKilogram.Tag = ""
        '
        'txtFactsWeight
        '
        Me.txtFactsWeight.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFactsWeight.Location = New System.Drawing.Point(190, 6)
        Me.txtFactsWeight.Multiline = True
        Me.txtFactsWeight.Name = "txtFactsWeight"
        Me.txtFactsWeight.ReadOnly = True
        Me.txtFactsWeight.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFactsWeight.Size = New System.Drawing.Size(374, 311)
        Me.txtFactsWeight.TabIndex = 22
        '
        'tabVolume_lq
        '
        Me.tabVolume_lq.Controls.Add(Me.GroupBox13)
        Me.tabVolume_lq.Controls.Add(Me.GroupBox10)
        Me.tabVolume_lq.Controls.Add(Me.txtFactsVolume_lq)
        Me.tabVolume_lq.Location = New System.Drawing.Point(4, 22)
        Me.tabVolume_lq.Name = "tabVolume_lq"
        Me.tabVolume_lq.Size = New System.Drawing.Size(570, 323)
        Me.tabVolume_lq.TabIndex = 2
        Me.tabVolume_lq.Text = "Volume (liquid)"
        Me.tabVolume_lq.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.txtMililiter_lq)
        Me.GroupBox13.Controls.Add(Me.lblLiter_lq)
        Me.GroupBox13.Controls.Add(Me.lblMilliliter_lq)
        Me.GroupBox13.Controls.Add(Me.txtLiter_lq)
        Me.GroupBox13.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(184, 78)
        Me.GroupBox13.TabIndex = 0
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "SI Unit"
        '
        'txtMililiter_lq
        '
        Me.txtMililiter_lq.Location = New System.Drawing.Point(6, 19)
        Me.txtMililiter_lq.Name = "txtMililiter_lq"
        Me.txtMililiter_lq.Size = New System.Drawing.Size(65, 20)
        Me.txtMililiter_lq.TabIndex = 0
        Me.txtMililiter_lq.Tag = ""
        '
        'lblLiter_lq
        '
        Me.lblLiter_lq.AutoSize = True
        Me.lblLiter_lq.Location = New System.Drawing.Point(77, 48)
        Me.lblLiter_lq.Name = "lblLiter_lq"
        Me.lblLiter_lq.Size = New System.Drawing.Size(27, 13)
        Me.lblLiter_lq.TabIndex = 14
        Me.lblLiter_lq.Text = "Liter"
        '
        'lblMilliliter_lq
        '
        Me.lblMilliliter_lq.AutoSize = True
        Me.lblMilliliter_lq.Location = New System.Drawing.Point(77, 22)
        Me.lblMilliliter_lq.Name = "lblMilliliter_lq"
        Me.lblMilliliter_lq.Size = New System.Drawing.Size(40, 13)
        Me.lblMilliliter_lq.TabIndex = 13
        Me.lblMilliliter_lq.Text = "Milliliter"
        '
        'txtLiter_lq
        '
        Me.txtLiter_lq.Location = New System.Drawing.Point(6, 45)
        Me.txtLiter_lq.Name = "txtLiter_lq"
        Me.txtLiter_lq.Size = New System.Drawing.Size(65, 20)
        Me.txtLiter_lq.TabIndex = 1
        Me.txtLiter_lq.Tag = ""
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.lblPint_lq)
        Me.GroupBox10.Controls.Add(Me.txtGallon_lq)
        Me.GroupBox10.Controls.Add(Me.txtCubicInches_lq)
        Me.GroupBox10.Controls.Add(Me.lblCubicInches_lq)
        Me.GroupBox10.Controls.Add(Me.lblQuart_lq)
        Me.GroupBox10.Controls.Add(Me.lblGallon_lq)
        Me.GroupBox10.Controls.Add(Me.txtPint_lq)
        Me.GroupBox10.Controls.Add(Me.txtQuart_lq)
        Me.GroupBox10.Controls.Add(Me.txtFluidOunce_lq)
        Me.GroupBox10.Controls.Add(Me.lblCup_lq)
        Me.GroupBox10.Controls.Add(Me.txtCup_lq)
        Me.GroupBox10.Controls.Add(Me.lblFluidOunce_lq)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 90)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(184, 179)
        Me.GroupBox10.TabIndex = 1
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Imperial"
        '
        'lblPint_lq
        '
        Me.lblPint_lq.AutoSize = True
        Me.lblPint_lq.Location = New System.Drawing.Point(77, 100)
        Me.lblPint_lq.Name = "lblPint_lq"
        Me.lblPint_lq.Size = New System.Drawing.Size(25, 13)
        Me.lblPint_lq.TabIndex = 19
        Me.lblPint_lq.Text = "Pint"
        '
        'txtGallon_lq
        '
        Me.txtGallon_lq.Location = New System.Drawing.Point(6, 149)
        Me.txtGallon_lq.Name = "txtGallon_lq"
        Me.txtGallon_lq.Size = New System.Drawing.Size(65, 20)
        Me.txtGallon_lq.TabIndex = 5
        Me.txtGallon_lq.Tag = ""
        '
        'txtCubicInches_lq
        '
        Me.txtCubicInches_lq.Location = New System.Drawing.Point(6, 19)
        Me.txtCubicInches_lq.Name = "txtCubicInches_lq"
        Me.txtCubicInches_lq.Size = New System.Drawing.Size(65, 20)
        Me.txtCubicInches_lq.TabIndex = 0
        Me.txtCubicInches_lq.Tag = ""
        '
        'lblCubicInches_lq
        '
        Me.lblCubicInches_lq.AutoSize = True
        Me.lblCubicInches_lq.Location = New System.Drawing.Point(77, 22)
        Me.lblCubicInches_lq.Name = "lblCubicInches_lq"
        Me.lblCubicInches_lq.Size = New System.Drawing.Size(69, 13)
        Me.lblCubicInches_lq.TabIndex = 13
        Me.lblCubicInches_lq.Text = "Cubic Inches"
        '
        'lblQuart_lq
        '
        Me.lblQuart_lq.AutoSize = True
        Me.lblQuart_lq.Location = New System.Drawing.Point(77, 126)
        Me.lblQuart_lq.Name = "lblQuart_lq"
        Me.lblQuart_lq.Size = New System.Drawing.Size(33, 13)
        Me.lblQuart_lq.TabIndex = 14
        Me.lblQuart_lq.Text = "Quart"
        '
        'lblGallon_lq
        '
        Me.lblGallon_lq.AutoSize = True
        Me.lblGallon_lq.Location = New System.Drawing.Point(77, 152)
        Me.lblGallon_lq.Name = "lblGallon_lq"
        Me.lblGallon_lq.Size = New System.Drawing.Size(37, 13)
        Me.lblGallon_lq.TabIndex = 20
        Me.lblGallon_lq.Text = "Gallon"
        '
        'txtPint_lq
        '
        Me.txtPint_lq.Location = New System.Drawing.Point(6, 97)
        Me.txtPint_lq.Name = "txtPint_lq"
        Me.txtPint_lq.Size = New System.Drawing.Size(65, 20)
        Me.txtPint_lq.TabIndex = 3
        Me.txtPint_lq.Tag = ""
        '
        'txtQuart_lq
        '
        Me.txtQuart_lq.Location = New System.Drawing.Point(6, 123)
        Me.txtQuart_lq.Name = "txtQuart_lq"
        Me.txtQuart_lq.Size = New System.Drawing.Size(65, 20)
        Me.txtQuart_lq.TabIndex = 4
        Me.txtQuart_lq.Tag = ""
        '
        'txtFluidOunce_lq
        '
        Me.txtFluidOunce_lq.Location = New System.Drawing.Point(6, 45)
        Me.txtFluidOunce_lq.Name = "txtFluidOunce_lq"
        Me.txtFluidOunce_lq.Size = New System.Drawing.Size(65, 20)
        Me.txtFluidOunce_lq.TabIndex = 1
        Me.txtFluidOunce_lq.Tag = ""
        '
        'lblCup_lq
        '
        Me.lblCup_lq.AutoSize = True
        Me.lblCup_lq.Location = New System.Drawing.Point(77, 74)
        Me.lblCup_lq.Name = "lblCup_lq"
        Me.lblCup_lq.Size = New System.Drawing.Size(26, 13)
        Me.lblCup_lq.TabIndex = 16
        Me.lblCup_lq.Text = "Cup"
        '
        'txtCup_lq
        '
        Me.txtCup_lq.Location = New System.Drawing.Point(6, 71)
        Me.txtCup_lq.Name = "txtCup_lq"
        Me.txtCup_lq.Size = New System.Drawing.Size(65, 20)
        Me.txtCup_lq.TabIndex = 2
        Me.txtCup_lq.Tag = ""
        '
        'lblFluidOunce_lq
        '
        Me.lblFluidOunce_lq.AutoSize = True
        Me.lblFluidOunce_lq.Location = New System.Drawing.Point(77, 48)
        Me.lblFluidOunce_lq.Name = "lblFluidOunce_lq"
        Me.lblFluidOunce_lq.Size = New System.Drawing.Size(64, 13)
        Me.lblFluidOunce_lq.TabIndex = 15
        Me.lblFluidOunce_lq.Text = "Fluid Ounce"
        '
        'txtFactsVolume_lq
        '
        Me.txtFactsVolume_lq.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFactsVolume_lq.Location = New System.Drawing.Point(196, 6)
        Me.txtFactsVolume_lq.Multiline = True
        Me.txtFactsVolume_lq.Name = "txtFactsVolume_lq"
        Me.txtFactsVolume_lq.ReadOnly = True
        Me.txtFactsVolume_lq.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFactsVolume_lq.Size = New System.Drawing.Size(371, 314)
        Me.txtFactsVolume_lq.TabIndex = 22
        '
        'tabVolume_dry
        '
        Me.tabVolume_dry.Controls.Add(Me.GroupBox19)
        Me.tabVolume_dry.Controls.Add(Me.GroupBox20)
        Me.tabVolume_dry.Controls.Add(Me.txtFactsVolume_dry)
        Me.tabVolume_dry.Location = New System.Drawing.Point(4, 22)
        Me.tabVolume_dry.Name = "tabVolume_dry"
        Me.tabVolume_dry.Size = New System.Drawing.Size(570, 323)
        Me.tabVolume_dry.TabIndex = 11
        Me.tabVolume_dry.Text = "Volume (dry)"
        Me.tabVolume_dry.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.txtMililiter_dry)
        Me.GroupBox19.Controls.Add(Me.lblLiter_dry)
        Me.GroupBox19.Controls.Add(Me.lblMilliliter_dry)
        Me.GroupBox19.Controls.Add(Me.txtLiter_dry)
        Me.GroupBox19.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(184, 78)
        Me.GroupBox19.TabIndex = 0
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "SI Unit"
        '
        'txtMililiter_dry
        '
        Me.txtMililiter_dry.Location = New System.Drawing.Point(6, 19)
        Me.txtMililiter_dry.Name = "txtMililiter_dry"
        Me.txtMililiter_dry.Size = New System.Drawing.Size(65, 20)
        Me.txtMililiter_dry.TabIndex = 0
        Me.txtMililiter_dry.Tag = ""
        '
        'lblLiter_dry
        '
        Me.lblLiter_dry.AutoSize = True
        Me.lblLiter_dry.Location = New System.Drawing.Point(77, 48)
        Me.lblLiter_dry.Name = "lblLiter_dry"
        Me.lblLiter_dry.Size = New System.Drawing.Size(27, 13)
        Me.lblLiter_dry.TabIndex = 3
        Me.lblLiter_dry.Text = "Liter"
        '
        'lblMilliliter_dry
        '
        Me.lblMilliliter_dry.AutoSize = True
        Me.lblMilliliter_dry.Location = New System.Drawing.Point(77, 22)
        Me.lblMilliliter_dry.Name = "lblMilliliter_dry"
        Me.lblMilliliter_dry.Size = New System.Drawing.Size(40, 13)
        Me.lblMilliliter_dry.TabIndex = 1
        Me.lblMilliliter_dry.Text = "Milliliter"
        '
        'txtLiter_dry
        '
        Me.txtLiter_dry.Location = New System.Drawing.Point(6, 45)
        Me.txtLiter_dry.Name = "txtLiter_dry"
        Me.txtLiter_dry.Size = New System.Drawing.Size(65, 20)
        Me.txtLiter_dry.TabIndex = 2
        Me.txtLiter_dry.Tag = ""
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.lblUSDryBarrel_dry)
        Me.GroupBox20.Controls.Add(Me.txtUSDryBarrel_dry)
        Me.GroupBox20.Controls.Add(Me.lblPint_dry)
        Me.GroupBox20.Controls.Add(Me.txtGallon_dry)
        Me.GroupBox20.Controls.Add(Me.txtCubicInches_dry)
        Me.GroupBox20.Controls.Add(Me.lblCubicInches_dry)
        Me.GroupBox20.Controls.Add(Me.lblQuart_dry)
        Me.GroupBox20.Controls.Add(Me.lblGallon_dry)
        Me.GroupBox20.Controls.Add(Me.txtPint_dry)
        Me.GroupBox20.Controls.Add(Me.txtQuart_dry)
        Me.GroupBox20.Controls.Add(Me.lblBushel_dry)
        Me.GroupBox20.Controls.Add(Me.txtBushel_dry)
        Me.GroupBox20.Location = New System.Drawing.Point(6, 90)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(184, 179)
        Me.GroupBox20.TabIndex = 1
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Imperial"
        '
        'lblUSDryBarrel_dry
        '
        Me.lblUSDryBarrel_dry.AutoSize = True
        Me.lblUSDryBarrel_dry.Location = New System.Drawing.Point(77, 48)
        Me.lblUSDryBarrel_dry.Name = "lblUSDryBarrel_dry"
        Me.lblUSDryBarrel_dry.Size = New System.Drawing.Size(53, 13)
        Me.lblUSDryBarrel_dry.TabIndex = 3
        Me.lblUSDryBarrel_dry.Text = "Dry Barrel"
        '
        'txtUSDryBarrel_dry
        '
        Me.txtUSDryBarrel_dry.Location = New System.Drawing.Point(6, 45)
        Me.txtUSDryBarrel_dry.Name = "txtUSDryBarrel_dry"
        Me.txtUSDryBarrel_dry.Size = New System.Drawing.Size(65, 20)
        Me.txtUSDryBarrel_dry.TabIndex = 2
        Me.txtUSDryBarrel_dry.Tag = ""
        '
        'lblPint_dry
        '
        Me.lblPint_dry.AutoSize = True
        Me.lblPint_dry.Location = New System.Drawing.Point(77, 100)
        Me.lblPint_dry.Name = "lblPint_dry"
        Me.lblPint_dry.Size = New System.Drawing.Size(25, 13)
        Me.lblPint_dry.TabIndex = 7
        Me.lblPint_dry.Text = "Pint"
        '
        'txtGallon_dry
        '
        Me.txtGallon_dry.Location = New System.Drawing.Point(6, 149)
        Me.txtGallon_dry.Name = "txtGallon_dry"
        Me.txtGallon_dry.Size = New System.Drawing.Size(65, 20)
        Me.txtGallon_dry.TabIndex = 10
        Me.txtGallon_dry.Tag = ""
        '
        'txtCubicInches_dry
        '
        Me.txtCubicInches_dry.Location = New System.Drawing.Point(6, 19)
        Me.txtCubicInches_dry.Name = "txtCubicInches_dry"
        Me.txtCubicInches_dry.Size = New System.Drawing.Size(65, 20)
        Me.txtCubicInches_dry.TabIndex = 0
        Me.txtCubicInches_dry.Tag = ""
        '
        'lblCubicInches_dry
        '
        Me.lblCubicInches_dry.AutoSize = True
        Me.lblCubicInches_dry.Location = New System.Drawing.Point(77, 22)
        Me.lblCubicInches_dry.Name = "lblCubicInches_dry"
        Me.lblCubicInches_dry.Size = New System.Drawing.Size(69, 13)
        Me.lblCubicInches_dry.TabIndex = 1
        Me.lblCubicInches_dry.Text = "Cubic Inches"
        '
        'lblQuart_dry
        '
        Me.lblQuart_dry.AutoSize = True
        Me.lblQuart_dry.Location = New System.Drawing.Point(77, 126)
        Me.lblQuart_dry.Name = "lblQuart_dry"
        Me.lblQuart_dry.Size = New System.Drawing.Size(33, 13)
        Me.lblQuart_dry.TabIndex = 9
        Me.lblQuart_dry.Text = "Quart"
        '
        'lblGallon_dry
        '
        Me.lblGallon_dry.AutoSize = True
        Me.lblGallon_dry.Location = New System.Drawing.Point(77, 152)
        Me.lblGallon_dry.Name = "lblGallon_dry"
        Me.lblGallon_dry.Size = New System.Drawing.Size(37, 13)
        Me.lblGallon_dry.TabIndex = 11
        Me.lblGallon_dry.Text = "Gallon"
        '
        'txtPint_dry
        '
        Me.txtPint_dry.Location = New System.Drawing.Point(6, 97)
        Me.txtPint_dry.Name = "txtPint_dry"
        Me.txtPint_dry.Size = New System.Drawing.Size(65, 20)
        Me.txtPint_dry.TabIndex = 6
        Me.txtPint_dry.Tag = ""
        '
        'txtQuart_dry
        '
        Me.txtQuart_dry.Location = New System.Drawing.Point(6, 123)
        Me.txtQuart_dry.Name = "txtQuart_dry"
        Me.txtQuart_dry.Size = New System.Drawing.Size(65, 20)
        Me.txtQuart_dry.TabIndex = 8
        Me.txtQuart_dry.Tag = ""
        '
        'lblBushel_dry
        '
        Me.lblBushel_dry.AutoSize = True
        Me.lblBushel_dry.Location = New System.Drawing.Point(77, 74)
        Me.lblBushel_dry.Name = "lblBushel_dry"
        Me.lblBushel_dry.Size = New System.Drawing.Size(39, 13)
        Me.lblBushel_dry.TabIndex = 5
        Me.lblBushel_dry.Text = "Bushel"
        '
        'txtBushel_dry
        '
        Me.txtBushel_dry.Location = New System.Drawing.Point(6, 71)
        Me.txtBushel_dry.Name = "txtBushel_dry"
        Me.txtBushel_dry.Size = New System.Drawing.Size(65, 20)
        Me.txtBushel_dry.TabIndex = 4
        Me.txtBushel_dry.Tag = ""
        '
        'txtFactsVolume_dry
        '
        Me.txtFactsVolume_dry.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFactsVolume_dry.Location = New System.Drawing.Point(196, 6)
        Me.txtFactsVolume_dry.Multiline = True
        Me.txtFactsVolume_dry.Name = "txtFactsVolume_dry"
        Me.txtFactsVolume_dry.ReadOnly = True
        Me.txtFactsVolume_dry.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFactsVolume_dry.Size = New System.Drawing.Size(371, 314)
        Me.txtFactsVolume_dry.TabIndex = 2
        '
        'tabVolume_im
        '
        Me.tabVolume_im.Controls.Add(Me.GroupBox21)
        Me.tabVolume_im.Controls.Add(Me.GroupBox22)
        Me.tabVolume_im.Controls.Add(Me.txtFactsVolume_im)
        Me.tabVolume_im.Location = New System.Drawing.Point(4, 22)
        Me.tabVolume_im.Name = "tabVolume_im"
        Me.tabVolume_im.Size = New System.Drawing.Size(570, 323)
        Me.tabVolume_im.TabIndex = 12
        Me.tabVolume_im.Text = "Volume (imperial)"
        Me.tabVolume_im.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.txtMililiter_im)
        Me.GroupBox21.Controls.Add(Me.lblLiter_im)
        Me.GroupBox21.Controls.Add(Me.lblMilliliter_im)
        Me.GroupBox21.Controls.Add(Me.txtLiter_im)
        Me.GroupBox21.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(184, 78)
        Me.GroupBox21.TabIndex = 23
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "SI Unit"
        '
        'txtMililiter_im
        '
        Me.txtMililiter_im.Location = New System.Drawing.Point(6, 19)
        Me.txtMililiter_im.Name = "txtMililiter_im"
        Me.txtMililiter_im.Size = New System.Drawing.Size(65, 20)
        Me.txtMililiter_im.TabIndex = 0
        Me.txtMililiter_im.Tag = ""
        '
        'lblLiter_im
        '
        Me.lblLiter_im.AutoSize = True
        Me.lblLiter_im.Location = New System.Drawing.Point(77, 48)
        Me.lblLiter_im.Name = "lblLiter_im"
        Me.lblLiter_im.Size = New System.Drawing.Size(27, 13)
        Me.lblLiter_im.TabIndex = 14
        Me.lblLiter_im.Text = "Liter"
        '
        'lblMilliliter_im
        '
        Me.lblMilliliter_im.AutoSize = True
        Me.lblMilliliter_im.Location = New System.Drawing.Point(77, 22)
        Me.lblMilliliter_im.Name = "lblMilliliter_im"
        Me.lblMilliliter_im.Size = New System.Drawing.Size(40, 13)
        Me.lblMilliliter_im.TabIndex = 13
        Me.lblMilliliter_im.Text = "Milliliter"
        '
        'txtLiter_im
        '
        Me.txtLiter_im.Location = New System.Drawing.Point(6, 45)
        Me.txtLiter_im.Name = "txtLiter_im"
        Me.txtLiter_im.Size = New System.Drawing.Size(65, 20)
        Me.txtLiter_im.TabIndex = 1
        Me.txtLiter_im.Tag = ""
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.lblPint_im)
        Me.GroupBox22.Controls.Add(Me.txtGallon_im)
        Me.GroupBox22.Controls.Add(Me.txtCubicInches_im)
        Me.GroupBox22.Controls.Add(Me.lblCubicInches_im)
        Me.GroupBox22.Controls.Add(Me.lblQuart_im)
        Me.GroupBox22.Controls.Add(Me.lblGallon_im)
        Me.GroupBox22.Controls.Add(Me.txtPint_im)
        Me.GroupBox22.Controls.Add(Me.txtQuart_im)
        Me.GroupBox22.Controls.Add(Me.txtFluidOunce_im)
        Me.GroupBox22.Controls.Add(Me.lblFluidOunce_im)
        Me.GroupBox22.Location = New System.Drawing.Point(6, 90)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(184, 155)
        Me.GroupBox22.TabIndex = 24
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Imperial"
        '
        'lblPint_im
        '
        Me.lblPint_im.AutoSize = True
        Me.lblPint_im.Location = New System.Drawing.Point(77, 74)
        Me.lblPint_im.Name = "lblPint_im"
        Me.lblPint_im.Size = New System.Drawing.Size(25, 13)
        Me.lblPint_im.TabIndex = 19
        Me.lblPint_im.Text = "Pint"
        '
        'txtGallon_im
        '
        Me.txtGallon_im.Location = New System.Drawing.Point(6, 123)
        Me.txtGallon_im.Name = "txtGallon_im"
        Me.txtGallon_im.Size = New System.Drawing.Size(65, 20)
        Me.txtGallon_im.TabIndex = 5
        Me.txtGallon_im.Tag = ""
        '
        'txtCubicInches_im
        '
        Me.txtCubicInches_im.Location = New System.Drawing.Point(6, 19)
        Me.txtCubicInches_im.Name = "txtCubicInches_im"
        Me.txtCubicInches_im.Size = New System.Drawing.Size(65, 20)
        Me.txtCubicInches_im.TabIndex = 0
        Me.txtCubicInches_im.Tag = ""
        '
        'lblCubicInches_im
        '
        Me.lblCubicInches_im.AutoSize = True
        Me.lblCubicInches_im.Location = New System.Drawing.Point(77, 22)
        Me.lblCubicInches_im.Name = "lblCubicInches_im"
        Me.lblCubicInches_im.Size = New System.Drawing.Size(69, 13)
        Me.lblCubicInches_im.TabIndex = 13
        Me.lblCubicInches_im.Text = "Cubic Inches"
        '
        'lblQuart_im
        '
        Me.lblQuart_im.AutoSize = True
        Me.lblQuart_im.Location = New System.Drawing.Point(77, 100)
        Me.lblQuart_im.Name = "lblQuart_im"
        Me.lblQuart_im.Size = New System.Drawing.Size(33, 13)
        Me.lblQuart_im.TabIndex = 14
        Me.lblQuart_im.Text = "Quart"
        '
        'lblGallon_im
        '
        Me.lblGallon_im.AutoSize = True
        Me.lblGallon_im.Location = New System.Drawing.Point(77, 126)
        Me.lblGallon_im.Name = "lblGallon_im"
        Me.lblGallon_im.Size = New System.Drawing.Size(37, 13)
        Me.lblGallon_im.TabIndex = 20
        Me.lblGallon_im.Text = "Gallon"
        '
        'txtPint_im
        '
        Me.txtPint_im.Location = New System.Drawing.Point(6, 71)
        Me.txtPint_im.Name = "txtPint_im"
        Me.txtPint_im.Size = New System.Drawing.Size(65, 20)
        Me.txtPint_im.TabIndex = 3
        Me.txtPint_im.Tag = ""
        '
        'txtQuart_im
        '
        Me.txtQuart_im.Location = New System.Drawing.Point(6, 97)
        Me.txtQuart_im.Name = "txtQuart_im"
        Me.txtQuart_im.Size = New System.Drawing.Size(65, 20)
        Me.txtQuart_im.TabIndex = 4
        Me.txtQuart_im.Tag = ""
        '
        'txtFluidOunce_im
        '
        Me.txtFluidOunce_im.Location = New System.Drawing.Point(6, 45)
        Me.txtFluidOunce_im.Name = "txtFluidOunce_im"
        Me.txtFluidOunce_im.Size = New System.Drawing.Size(65, 20)
        Me.txtFluidOunce_im.TabIndex = 1
        Me.txtFluidOunce_im.Tag = ""
        '
        'lblFluidOunce_im
        '
        Me.lblFluidOunce_im.AutoSize = True
        Me.lblFluidOunce_im.Location = New System.Drawing.Point(77, 48)
        Me.lblFluidOunce_im.Name = "lblFluidOunce_im"
        Me.lblFluidOunce_im.Size = New System.Drawing.Size(64, 13)
        Me.lblFluidOunce_im.TabIndex = 15
        Me.lblFluidOunce_im.Text = "Fluid Ounce"
        '
        'txtFactsVolume_im
        '
        Me.txtFactsVolume_im.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFactsVolume_im.Location = New System.Drawing.Point(196, 6)
        Me.txtFactsVolume_im.Multiline = True
        Me.txtFactsVolume_im.Name = "txtFactsVolume_im"
        Me.txtFactsVolume_im.ReadOnly = True
        Me.txtFactsVolume_im.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFactsVolume_im.Size = New System.Drawing.Size(371, 314)
        Me.txtFactsVolume_im.TabIndex = 25
        '
        'TabVolume_cu
        '
        Me.TabVolume_cu.Controls.Add(Me.GroupBox25)
        Me.TabVolume_cu.Controls.Add(Me.GroupBox23)
        Me.TabVolume_cu.Controls.Add(Me.GroupBox24)
        Me.TabVolume_cu.Controls.Add(Me.txtFactsVolume_cu)
        Me.TabVolume_cu.Location = New System.Drawing.Point(4, 22)
        Me.TabVolume_cu.Name = "TabVolume_cu"
        Me.TabVolume_cu.Size = New System.Drawing.Size(570, 323)
        Me.TabVolume_cu.TabIndex = 14
        Me.TabVolume_cu.Text = "Volume (other)"
        Me.TabVolume_cu.UseVisualStyleBackColor = True
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.txtDrum_cu)
        Me.GroupBox25.Controls.Add(Me.lblDrum_cu)
        Me.GroupBox25.Controls.Add(Me.txtUSBeerBarrel_cu)
        Me.GroupBox25.Controls.Add(Me.lblUSBeerBarrel_cu)
        Me.GroupBox25.Controls.Add(Me.txtUSCranberryBarrel_cu)
        Me.GroupBox25.Controls.Add(Me.lblUSCranberryBarrel_cu)
        Me.GroupBox25.Controls.Add(Me.lblUKWineBarrel_cu)
        Me.GroupBox25.Controls.Add(Me.txtSomaliWaterBarrel_cu)
        Me.GroupBox25.Controls.Add(Me.txtOilBarrel_cu)
        Me.GroupBox25.Controls.Add(Me.lblOilBarrel_cu)
        Me.GroupBox25.Controls.Add(Me.lblUSLiquidBarrel_cu)
        Me.GroupBox25.Controls.Add(Me.lblSomaliWaterBarrel_cu)
        Me.GroupBox25.Controls.Add(Me.txtUKWineBarrel_cu)
        Me.GroupBox25.Controls.Add(Me.txtUSLiquidBarrel_cu)
        Me.GroupBox25.Controls.Add(Me.txtUSDryBarrel_cu)
        Me.GroupBox25.Controls.Add(Me.lblUKBeerBarrel_cu)
        Me.GroupBox25.Controls.Add(Me.txtUKBeerBarrel_cu)
        Me.GroupBox25.Controls.Add(Me.lblUSDryBarrel_cu)
        Me.GroupBox25.Location = New System.Drawing.Point(196, 6)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(184, 263)
        Me.GroupBox25.TabIndex = 2
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Barrels"
        '
        'txtDrum_cu
        '
        Me.txtDrum_cu.Location = New System.Drawing.Point(6, 201)
        Me.txtDrum_cu.Name = "txtDrum_cu"
        Me.txtDrum_cu.Size = New System.Drawing.Size(65, 20)
        Me.txtDrum_cu.TabIndex = 14
        Me.txtDrum_cu.Tag = ""
        '
        'lblDrum_cu
        '
        Me.lblDrum_cu.AutoSize = True
        Me.lblDrum_cu.Location = New System.Drawing.Point(77, 204)
        Me.lblDrum_cu.Name = "lblDrum_cu"
        Me.lblDrum_cu.Size = New System.Drawing.Size(32, 13)
        Me.lblDrum_cu.TabIndex = 15
        Me.lblDrum_cu.Text = "Drum"
        '
        'txtUSBeerBarrel_cu
        '
        Me.txtUSBeerBarrel_cu.Location = New System.Drawing.Point(6, 149)
        Me.txtUSBeerBarrel_cu.Name = "txtUSBeerBarrel_cu"
        Me.txtUSBeerBarrel_cu.Size = New System.Drawing.Size(65, 20)
        Me.txtUSBeerBarrel_cu.TabIndex = 10
        Me.txtUSBeerBarrel_cu.Tag = ""
        '
        'lblUSBeerBarrel_cu
        '
        Me.lblUSBeerBarrel_cu.AutoSize = True
        Me.lblUSBeerBarrel_cu.Location = New System.Drawing.Point(77, 152)
        Me.lblUSBeerBarrel_cu.Name = "lblUSBeerBarrel_cu"
        Me.lblUSBeerBarrel_cu.Size = New System.Drawing.Size(77, 13)
        Me.lblUSBeerBarrel_cu.TabIndex = 11
        Me.lblUSBeerBarrel_cu.Text = "US Beer Barrel"
        '
        'txtUSCranberryBarrel_cu
        '
        Me.txtUSCranberryBarrel_cu.Location = New System.Drawing.Point(6, 97)
        Me.txtUSCranberryBarrel_cu.Name = "txtUSCranberryBarrel_cu"
        Me.txtUSCranberryBarrel_cu.Size = New System.Drawing.Size(65, 20)
        Me.txtUSCranberryBarrel_cu.TabIndex = 6
        Me.txtUSCranberryBarrel_cu.Tag = ""
        '
        'lblUSCranberryBarrel_cu
        '
        Me.lblUSCranberryBarrel_cu.AutoSize = True
        Me.lblUSCranberryBarrel_cu.Location = New System.Drawing.Point(77, 100)
        Me.lblUSCranberryBarrel_cu.Name = "lblUSCranberryBarrel_cu"
        Me.lblUSCranberryBarrel_cu.Size = New System.Drawing.Size(100, 13)
        Me.lblUSCranberryBarrel_cu.TabIndex = 7
        Me.lblUSCranberryBarrel_cu.Text = "US Cranberry Barrel"
        '
        'lblUKWineBarrel_cu
        '
        Me.lblUKWineBarrel_cu.AutoSize = True
        Me.lblUKWineBarrel_cu.Location = New System.Drawing.Point(77, 74)
        Me.lblUKWineBarrel_cu.Name = "lblUKWineBarrel_cu"
        Me.lblUKWineBarrel_cu.Size = New System.Drawing.Size(80, 13)
        Me.lblUKWineBarrel_cu.TabIndex = 5
        Me.lblUKWineBarrel_cu.Text = "UK Wine Barrel"
        '
        'txtSomaliWaterBarrel_cu
        '
        Me.txtSomaliWaterBarrel_cu.Location = New System.Drawing.Point(6, 227)
        Me.txtSomaliWaterBarrel_cu.Name = "txtSomaliWaterBarrel_cu"
        Me.txtSomaliWaterBarrel_cu.Size = New System.Drawing.Size(65, 20)
        Me.txtSomaliWaterBarrel_cu.TabIndex = 16
        Me.txtSomaliWaterBarrel_cu.Tag = ""
        '
        'txtOilBarrel_cu
        '
        Me.txtOilBarrel_cu.Location = New System.Drawing.Point(6, 19)
        Me.txtOilBarrel_cu.Name = "txtOilBarrel_cu"
        Me.txtOilBarrel_cu.Size = New System.Drawing.Size(65, 20)
        Me.txtOilBarrel_cu.TabIndex = 0
        Me.txtOilBarrel_cu.Tag = ""
        '
        'lblOilBarrel_cu
        '
        Me.lblOilBarrel_cu.AutoSize = True
        Me.lblOilBarrel_cu.Location = New System.Drawing.Point(77, 22)
        Me.lblOilBarrel_cu.Name = "lblOilBarrel_cu"
        Me.lblOilBarrel_cu.Size = New System.Drawing.Size(49, 13)
        Me.lblOilBarrel_cu.TabIndex = 1
        Me.lblOilBarrel_cu.Text = "Oil Barrel"
        '
        'lblUSLiquidBarrel_cu
        '
        Me.lblUSLiquidBarrel_cu.AutoSize = True
        Me.lblUSLiquidBarrel_cu.Location = New System.Drawing.Point(77, 178)
        Me.lblUSLiquidBarrel_cu.Name = "lblUSLiquidBarrel_cu"
        Me.lblUSLiquidBarrel_cu.Size = New System.Drawing.Size(83, 13)
        Me.lblUSLiquidBarrel_cu.TabIndex = 13
        Me.lblUSLiquidBarrel_cu.Text = "US Liquid Barrel"
        '
        'lblSomaliWaterBarrel_cu
        '
        Me.lblSomaliWaterBarrel_cu.AutoSize = True
        Me.lblSomaliWaterBarrel_cu.Location = New System.Drawing.Point(77, 230)
        Me.lblSomaliWaterBarrel_cu.Name = "lblSomaliWaterBarrel_cu"
        Me.lblSomaliWaterBarrel_cu.Size = New System.Drawing.Size(100, 13)
        Me.lblSomaliWaterBarrel_cu.TabIndex = 17
        Me.lblSomaliWaterBarrel_cu.Text = "Somali Water Barrel"
        '
        'txtUKWineBarrel_cu
        '
        Me.txtUKWineBarrel_cu.Location = New System.Drawing.Point(6, 71)
        Me.txtUKWineBarrel_cu.Name = "txtUKWineBarrel_cu"
        Me.txtUKWineBarrel_cu.Size = New System.Drawing.Size(65, 20)
        Me.txtUKWineBarrel_cu.TabIndex = 4
        Me.txtUKWineBarrel_cu.Tag = ""
        '
        'txtUSLiquidBarrel_cu
        '
        Me.txtUSLiquidBarrel_cu.Location = New System.Drawing.Point(6, 175)
        Me.txtUSLiquidBarrel_cu.Name = "txtUSLiquidBarrel_cu"
        Me.txtUSLiquidBarrel_cu.Size = New System.Drawing.Size(65, 20)
        Me.txtUSLiquidBarrel_cu.TabIndex = 12
        Me.txtUSLiquidBarrel_cu.Tag = ""
        '
        'txtUSDryBarrel_cu
        '
        Me.txtUSDryBarrel_cu.Location = New System.Drawing.Point(6, 123)
        Me.txtUSDryBarrel_cu.Name = "txtUSDryBarrel_cu"
        Me.txtUSDryBarrel_cu.Size = New System.Drawing.Size(65, 20)
        Me.txtUSDryBarrel_cu.TabIndex = 8
        Me.txtUSDryBarrel_cu.Tag = ""
        '
        'lblUKBeerBarrel_cu
        '
        Me.lblUKBeerBarrel_cu.AutoSize = True
        Me.lblUKBeerBarrel_cu.Location = New System.Drawing.Point(77, 48)
        Me.lblUKBeerBarrel_cu.Name = "lblUKBeerBarrel_cu"
        Me.lblUKBeerBarrel_cu.Size = New System.Drawing.Size(77, 13)
        Me.lblUKBeerBarrel_cu.TabIndex = 3
        Me.lblUKBeerBarrel_cu.Text = "UK Beer Barrel"
        '
        'txtUKBeerBarrel_cu
        '
        Me.txtUKBeerBarrel_cu.Location = New System.Drawing.Point(6, 45)
        Me.txtUKBeerBarrel_cu.Name = "txtUKBeerBarrel_cu"
        Me.txtUKBeerBarrel_cu.Size = New System.Drawing.Size(65, 20)
        Me.txtUKBeerBarrel_cu.TabIndex = 2
        Me.txtUKBeerBarrel_cu.Tag = ""
        '
        'lblUSDryBarrel_cu
        '
        Me.lblUSDryBarrel_cu.AutoSize = True
        Me.lblUSDryBarrel_cu.Location = New System.Drawing.Point(77, 126)
        Me.lblUSDryBarrel_cu.Name = "lblUSDryBarrel_cu"
        Me.lblUSDryBarrel_cu.Size = New System.Drawing.Size(71, 13)
        Me.lblUSDryBarrel_cu.TabIndex = 9
        Me.lblUSDryBarrel_cu.Text = "US Dry Barrel"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.txtMililiter_cu)
        Me.GroupBox23.Controls.Add(Me.lblLiter_cu)
        Me.GroupBox23.Controls.Add(Me.lblMilliliter_cu)
        Me.GroupBox23.Controls.Add(Me.txtLiter_cu)
        Me.GroupBox23.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(184, 78)
        Me.GroupBox23.TabIndex = 0
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "SI Unit"
        '
        'txtMililiter_cu
        '
        Me.txtMililiter_cu.Location = New System.Drawing.Point(6, 19)
        Me.txtMililiter_cu.Name = "txtMililiter_cu"
        Me.txtMililiter_cu.Size = New System.Drawing.Size(65, 20)
        Me.txtMililiter_cu.TabIndex = 0
        Me.txtMililiter_cu.Tag = ""
        '
        'lblLiter_cu
        '
        Me.lblLiter_cu.AutoSize = True
        Me.lblLiter_cu.Location = New System.Drawing.Point(77, 48)
        Me.lblLiter_cu.Name = "lblLiter_cu"
        Me.lblLiter_cu.Size = New System.Drawing.Size(27, 13)
        Me.lblLiter_cu.TabIndex = 3
        Me.lblLiter_cu.Text = "Liter"
        '
        'lblMilliliter_cu
        '
        Me.lblMilliliter_cu.AutoSize = True
        Me.lblMilliliter_cu.Location = New System.Drawing.Point(77, 22)
        Me.lblMilliliter_cu.Name = "lblMilliliter_cu"
        Me.lblMilliliter_cu.Size = New System.Drawing.Size(40, 13)
        Me.lblMilliliter_cu.TabIndex = 1
        Me.lblMilliliter_cu.Text = "Milliliter"
        '
        'txtLiter_cu
        '
        Me.txtLiter_cu.Location = New System.Drawing.Point(6, 45)
        Me.txtLiter_cu.Name = "txtLiter_cu"
        Me.txtLiter_cu.Size = New System.Drawing.Size(65, 20)
        Me.txtLiter_cu.TabIndex = 2
        Me.txtLiter_cu.Tag = ""
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.lblCubicYard_cu)
        Me.GroupBox24.Controls.Add(Me.txtCubicInches_cu)
        Me.GroupBox24.Controls.Add(Me.lblCubicInches_cu)
        Me.GroupBox24.Controls.Add(Me.txtCubicYard_cu)
        Me.GroupBox24.Controls.Add(Me.txtCubicCentimeter_cu)
        Me.GroupBox24.Controls.Add(Me.lblCubicFoot_cu)
        Me.GroupBox24.Controls.Add(Me.txtCubicFoot_cu)
        Me.GroupBox24.Controls.Add(Me.lblCubicCentimeter_cu)
        Me.GroupBox24.Location = New System.Drawing.Point(6, 90)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(184, 133)
        Me.GroupBox24.TabIndex = 1
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Imperial"
        '
        'lblCubicYard_cu
        '
        Me.lblCubicYard_cu.AutoSize = True
        Me.lblCubicYard_cu.Location = New System.Drawing.Point(77, 100)
        Me.lblCubicYard_cu.Name = "lblCubicYard_cu"
        Me.lblCubicYard_cu.Size = New System.Drawing.Size(59, 13)
        Me.lblCubicYard_cu.TabIndex = 7
        Me.lblCubicYard_cu.Text = "Cubic Yard"
        '
        'txtCubicInches_cu
        '
        Me.txtCubicInches_cu.Location = New System.Drawing.Point(6, 19)
        Me.txtCubicInches_cu.Name = "txtCubicInches_cu"
        Me.txtCubicInches_cu.Size = New System.Drawing.Size(65, 20)
        Me.txtCubicInches_cu.TabIndex = 0
        Me.txtCubicInches_cu.Tag = ""
        '
        'lblCubicInches_cu
        '
        Me.lblCubicInches_cu.AutoSize = True
        Me.lblCubicInches_cu.Location = New System.Drawing.Point(77, 22)
        Me.lblCubicInches_cu.Name = "lblCubicInches_cu"
        Me.lblCubicInches_cu.Size = New System.Drawing.Size(69, 13)
        Me.lblCubicInches_cu.TabIndex = 1
        Me.lblCubicInches_cu.Text = "Cubic Inches"
        '
        'txtCubicYard_cu
        '
        Me.txtCubicYard_cu.Location = New System.Drawing.Point(6, 97)
        Me.txtCubicYard_cu.Name = "txtCubicYard_cu"
        Me.txtCubicYard_cu.Size = New System.Drawing.Size(65, 20)
        Me.txtCubicYard_cu.TabIndex = 6
        Me.txtCubicYard_cu.Tag = ""
        '
        'txtCubicCentimeter_cu
        '
        Me.txtCubicCentimeter_cu.Location = New System.Drawing.Point(6, 45)
        Me.txtCubicCentimeter_cu.Name = "txtCubicCentimeter_cu"
        Me.txtCubicCentimeter_cu.Size = New System.Drawing.Size(65, 20)
        Me.txtCubicCentimeter_cu.TabIndex = 2
        Me.txtCubicCentimeter_cu.Tag = ""
        '
        'lblCubicFoot_cu
        '
        Me.lblCubicFoot_cu.AutoSize = True
        Me.lblCubicFoot_cu.Location = New System.Drawing.Point(77, 74)
        Me.lblCubicFoot_cu.Name = "lblCubicFoot_cu"
        Me.lblCubicFoot_cu.Size = New System.Drawing.Size(58, 13)
        Me.lblCubicFoot_cu.TabIndex = 5
        Me.lblCubicFoot_cu.Text = "Cubic Foot"
        '
        'txtCubicFoot_cu
        '
        Me.txtCubicFoot_cu.Location = New System.Drawing.Point(6, 71)
        Me.txtCubicFoot_cu.Name = "txtCubicFoot_cu"
        Me.txtCubicFoot_cu.Size = New System.Drawing.Size(65, 20)
        Me.txtCubicFoot_cu.TabIndex = 4
        Me.txtCubicFoot_cu.Tag = ""
        '
        'lblCubicCentimeter_cu
        '
        Me.lblCubicCentimeter_cu.AutoSize = True
        Me.lblCubicCentimeter_cu.Location = New System.Drawing.Point(77, 48)
        Me.lblCubicCentimeter_cu.Name = "lblCubicCentimeter_cu"
        Me.lblCubicCentimeter_cu.Size = New System.Drawing.Size(87, 13)
        Me.lblCubicCentimeter_cu.TabIndex = 3
        Me.lblCubicCentimeter_cu.Text = "Cubic Centimeter"
        '
        'txtFactsVolume_cu
        '
        Me.txtFactsVolume_cu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFactsVolume_cu.Location = New System.Drawing.Point(386, 6)
        Me.txtFactsVolume_cu.Multiline = True
        Me.txtFactsVolume_cu.Name = "txtFactsVolume_cu"
        Me.txtFactsVolume_cu.ReadOnly = True
        Me.txtFactsVolume_cu.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFactsVolume_cu.Size = New System.Drawing.Size(181, 314)
        Me.txtFactsVolume_cu.TabIndex = 25
        '
        'tabTemperature
        '
        Me.tabTemperature.Controls.Add(Me.txtFactsTemperature)
        Me.tabTemperature.Controls.Add(Me.GroupBox9)
        Me.tabTemperature.Location = New System.Drawing.Point(4, 22)
        Me.tabTemperature.Name = "tabTemperature"
        Me.tabTemperature.Size = New System.Drawing.Size(570, 323)
        Me.tabTemperature.TabIndex = 4
        Me.tabTemperature.Text = "Temperature"
        Me.tabTemperature.UseVisualStyleBackColor = True
        '
        'txtFactsTemperature
        '
        Me.txtFactsTemperature.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFactsTemperature.Location = New System.Drawing.Point(193, 6)
        Me.txtFactsTemperature.Multiline = True
        Me.txtFactsTemperature.Name = "txtFactsTemperature"
        Me.txtFactsTemperature.ReadOnly = True
        Me.txtFactsTemperature.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFactsTemperature.Size = New System.Drawing.Size(374, 314)
        Me.txtFactsTemperature.TabIndex = 22
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.lblRankine)
        Me.GroupBox9.Controls.Add(Me.txtRankine)
        Me.GroupBox9.Controls.Add(Me.txtCelsius)
        Me.GroupBox9.Controls.Add(Me.lblKelvin)
        Me.GroupBox9.Controls.Add(Me.txtFahrenheit)
        Me.GroupBox9.Controls.Add(Me.txtKelvin)
        Me.GroupBox9.Controls.Add(Me.lblCelsius)
        Me.GroupBox9.Controls.Add(Me.lblFahrenheit)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(181, 133)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        '
        'lblRankine
        '
        Me.lblRankine.AutoSize = True
        Me.lblRankine.Location = New System.Drawing.Point(77, 100)
        Me.lblRankine.Name = "lblRankine"
        Me.lblRankine.Size = New System.Drawing.Size(47, 13)
        Me.lblRankine.TabIndex = 14
        Me.lblRankine.Text = "Rankine"
        '
        'txtRankine
        '
        Me.txtRankine.Location = New System.Drawing.Point(6, 97)
        Me.txtRankine.Name = "txtRankine"
        Me.txtRankine.Size = New System.Drawing.Size(65, 20)
        Me.txtRankine.TabIndex = 13
        Me.txtRankine.Tag = "Meter"
        '
        'txtCelsius
        '
        Me.txtCelsius.Location = New System.Drawing.Point(6, 19)
        Me.txtCelsius.Name = "txtCelsius"
        Me.txtCelsius.Size = New System.Drawing.Size(65, 20)
        Me.txtCelsius.TabIndex = 0
        Me.txtCelsius.Tag = "Kilometer"
        '
        'lblKelvin
        '
        Me.lblKelvin.AutoSize = True
        Me.lblKelvin.Location = New System.Drawing.Point(77, 74)
        Me.lblKelvin.Name = "lblKelvin"
        Me.lblKelvin.Size = New System.Drawing.Size(36, 13)
        Me.lblKelvin.TabIndex = 12
        Me.lblKelvin.Text = "Kelvin"
        '
        'txtFahrenheit
        '
        Me.txtFahrenheit.Location = New System.Drawing.Point(6, 45)
        Me.txtFahrenheit.Name = "txtFahrenheit"
        Me.txtFahrenheit.Size = New System.Drawing.Size(65, 20)
        Me.txtFahrenheit.TabIndex = 1
        Me.txtFahrenheit.Tag = "Meter"
        '
        'txtKelvin
        '
        Me.txtKelvin.Location = New System.Drawing.Point(6, 71)
        Me.txtKelvin.Name = "txtKelvin"
        Me.txtKelvin.Size = New System.Drawing.Size(65, 20)
        Me.txtKelvin.TabIndex = 2
        Me.txtKelvin.Tag = "Meter"
        '
        'lblCelsius
        '
        Me.lblCelsius.AutoSize = True
        Me.lblCelsius.Location = New System.Drawing.Point(77, 22)
        Me.lblCelsius.Name = "lblCelsius"
        Me.lblCelsius.Size = New System.Drawing.Size(40, 13)
        Me.lblCelsius.TabIndex = 9
        Me.lblCelsius.Text = "Celsius"
        '
        'lblFahrenheit
        '
        Me.lblFahrenheit.AutoSize = True
        Me.lblFahrenheit.Location = New System.Drawing.Point(77, 48)
        Me.lblFahrenheit.Name = "lblFahrenheit"
        Me.lblFahrenheit.Size = New System.Drawing.Size(57, 13)
        Me.lblFahrenheit.TabIndex = 10
        Me.lblFahrenheit.Text = "Fahrenheit"
        '
        'tabComputer
        '
        Me.tabComputer.Controls.Add(Me.GroupBox28)
        Me.tabComputer.Controls.Add(Me.txtFactsComputer)
        Me.tabComputer.Controls.Add(Me.GroupBox14)
        Me.tabComputer.Location = New System.Drawing.Point(4, 22)
        Me.tabComputer.Name = "tabComputer"
        Me.tabComputer.Size = New System.Drawing.Size(570, 323)
        Me.tabComputer.TabIndex = 7
        Me.tabComputer.Text = "Computer"
        Me.tabComputer.UseVisualStyleBackColor = True
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.txtBinary)
        Me.GroupBox28.Controls.Add(Me.txtOctidecimal)
        Me.GroupBox28.Controls.Add(Me.txtDecimal)
        Me.GroupBox28.Controls.Add(Me.lblBinary)
        Me.GroupBox28.Controls.Add(Me.lblOctidecimal)
        Me.GroupBox28.Controls.Add(Me.lblHexidecimal)
        Me.GroupBox28.Controls.Add(Me.txtHexidecimal)
        Me.GroupBox28.Controls.Add(Me.lblDecimal)
        Me.GroupBox28.Location = New System.Drawing.Point(6, 192)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(182, 128)
        Me.GroupBox28.TabIndex = 1
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Numerical Conversion"
        '
        'txtBinary
        '
        Me.txtBinary.Location = New System.Drawing.Point(6, 19)
        Me.txtBinary.Name = "txtBinary"
        Me.txtBinary.Size = New System.Drawing.Size(65, 20)
        Me.txtBinary.TabIndex = 0
        Me.txtBinary.Tag = ""
        '
        'txtOctidecimal
        '
        Me.txtOctidecimal.Location = New System.Drawing.Point(6, 45)
        Me.txtOctidecimal.Name = "txtOctidecimal"
        Me.txtOctidecimal.Size = New System.Drawing.Size(65, 20)
        Me.txtOctidecimal.TabIndex = 2
        Me.txtOctidecimal.Tag = "txtByte"
        '
        'txtDecimal
        '
        Me.txtDecimal.Location = New System.Drawing.Point(6, 71)
        Me.txtDecimal.Name = "txtDecimal"
        Me.txtDecimal.Size = New System.Drawing.Size(65, 20)
        Me.txtDecimal.TabIndex = 4
        Me.txtDecimal.Tag = "txtKilobyte"
        '
        'lblBinary
        '
        Me.lblBinary.AutoSize = True
        Me.lblBinary.Location = New System.Drawing.Point(77, 22)
        Me.lblBinary.Name = "lblBinary"
        Me.lblBinary.Size = New System.Drawing.Size(36, 13)
        Me.lblBinary.TabIndex = 1
        Me.lblBinary.Text = "Binary"
        '
        'lblOctidecimal
        '
        Me.lblOctidecimal.AutoSize = True
        Me.lblOctidecimal.Location = New System.Drawing.Point(77, 48)
        Me.lblOctidecimal.Name = "lblOctidecimal"
        Me.lblOctidecimal.Size = New System.Drawing.Size(62, 13)
        Me.lblOctidecimal.TabIndex = 3
        Me.lblOctidecimal.Text = "Octidecimal"
        '
        'lblHexidecimal
        '
        Me.lblHexidecimal.AutoSize = True
        Me.lblHexidecimal.Location = New System.Drawing.Point(77, 100)
        Me.lblHexidecimal.Name = "lblHexidecimal"
        Me.lblHexidecimal.Size = New System.Drawing.Size(64, 13)
        Me.lblHexidecimal.TabIndex = 7
        Me.lblHexidecimal.Text = "Hexidecimal"
        '
        'txtHexidecimal
        '
        Me.txtHexidecimal.Location = New System.Drawing.Point(6, 97)
        Me.txtHexidecimal.Name = "txtHexidecimal"
        Me.txtHexidecimal.Size = New System.Drawing.Size(65, 20)
        Me.txtHexidecimal.TabIndex = 6
        Me.txtHexidecimal.Tag = "txtMilibyte"
        '
        'lblDecimal
        '
        Me.lblDecimal.AutoSize = True
        Me.lblDecimal.Location = New System.Drawing.Point(77, 74)
        Me.lblDecimal.Name = "lblDecimal"
        Me.lblDecimal.Size = New System.Drawing.Size(45, 13)
        Me.lblDecimal.TabIndex = 5
        Me.lblDecimal.Text = "Decimal"
        '
        'txtFactsComputer
        '
        Me.txtFactsComputer.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFactsComputer.Location = New System.Drawing.Point(194, 6)
        Me.txtFactsComputer.Multiline = True
        Me.txtFactsComputer.Name = "txtFactsComputer"
        Me.txtFactsComputer.ReadOnly = True
        Me.txtFactsComputer.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFactsComputer.Size = New System.Drawing.Size(373, 314)
        Me.txtFactsComputer.TabIndex = 2
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.txtBit)
        Me.GroupBox14.Controls.Add(Me.txtTerabyte)
        Me.GroupBox14.Controls.Add(Me.txtByte)
        Me.GroupBox14.Controls.Add(Me.lblTerabyte)
        Me.GroupBox14.Controls.Add(Me.txtKilobyte)
        Me.GroupBox14.Controls.Add(Me.txtGigabyte)
        Me.GroupBox14.Controls.Add(Me.lblBit)
        Me.GroupBox14.Controls.Add(Me.lblGigabyte)
        Me.GroupBox14.Controls.Add(Me.lblByte)
        Me.GroupBox14.Controls.Add(Me.lblMgabyte)
        Me.GroupBox14.Controls.Add(Me.txtMegabyte)
        Me.GroupBox14.Controls.Add(Me.lblKilobyte)
        Me.GroupBox14.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(182, 180)
        Me.GroupBox14.TabIndex = 0
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Memory Size"
        '
        'txtBit
        '
        Me.txtBit.Location = New System.Drawing.Point(6, 19)
        Me.txtBit.Name = "txtBit"
        Me.txtBit.Size = New System.Drawing.Size(65, 20)
        Me.txtBit.TabIndex = 0
        Me.txtBit.Tag = ""
        '
        'txtTerabyte
        '
        Me.txtTerabyte.Location = New System.Drawing.Point(6, 149)
        Me.txtTerabyte.Name = "txtTerabyte"
        Me.txtTerabyte.Size = New System.Drawing.Size(65, 20)
        Me.txtTerabyte.TabIndex = 10
        Me.txtTerabyte.Tag = "Milimeter"
        '
        'txtByte
        '
        Me.txtByte.Location = New System.Drawing.Point(6, 45)
        Me.txtByte.Name = "txtByte"
        Me.txtByte.Size = New System.Drawing.Size(65, 20)
        Me.txtByte.TabIndex = 2
        Me.txtByte.Tag = "txtByte"
        '
        'lblTerabyte
        '
        Me.lblTerabyte.AutoSize = True
        Me.lblTerabyte.Location = New System.Drawing.Point(77, 152)
        Me.lblTerabyte.Name = "lblTerabyte"
        Me.lblTerabyte.Size = New System.Drawing.Size(49, 13)
        Me.lblTerabyte.TabIndex = 11
        Me.lblTerabyte.Text = "Terabyte"
        '
        'txtKilobyte
        '
        Me.txtKilobyte.Location = New System.Drawing.Point(6, 71)
        Me.txtKilobyte.Name = "txtKilobyte"
        Me.txtKilobyte.Size = New System.Drawing.Size(65, 20)
        Me.txtKilobyte.TabIndex = 4
        Me.txtKilobyte.Tag = "txtKilobyte"
        '
        'txtGigabyte
        '
        Me.txtGigabyte.Location = New System.Drawing.Point(6, 123)
        Me.txtGigabyte.Name = "txtGigabyte"
        Me.txtGigabyte.Size = New System.Drawing.Size(65, 20)
        Me.txtGigabyte.TabIndex = 8
        Me.txtGigabyte.Tag = "txtGigabyte"
        '
        'lblBit
        '
        Me.lblBit.AutoSize = True
        Me.lblBit.Location = New System.Drawing.Point(77, 22)
        Me.lblBit.Name = "lblBit"
        Me.lblBit.Size = New System.Drawing.Size(19, 13)
        Me.lblBit.TabIndex = 1
        Me.lblBit.Text = "Bit"
        '
        'lblGigabyte
        '
        Me.lblGigabyte.AutoSize = True
        Me.lblGigabyte.Location = New System.Drawing.Point(77, 126)
        Me.lblGigabyte.Name = "lblGigabyte"
        Me.lblGigabyte.Size = New System.Drawing.Size(49, 13)
        Me.lblGigabyte.TabIndex = 9
        Me.lblGigabyte.Text = "Gigabyte"
        '
        'lblByte
        '
        Me.lblByte.AutoSize = True
        Me.lblByte.Location = New System.Drawing.Point(77, 48)
        Me.lblByte.Name = "lblByte"
        Me.lblByte.Size = New System.Drawing.Size(28, 13)
        Me.lblByte.TabIndex = 3
        Me.lblByte.Text = "Byte"
        '
        'lblMgabyte
        '
        Me.lblMgabyte.AutoSize = True
        Me.lblMgabyte.Location = New System.Drawing.Point(77, 100)
        Me.lblMgabyte.Name = "lblMgabyte"
        Me.lblMgabyte.Size = New System.Drawing.Size(54, 13)
        Me.lblMgabyte.TabIndex = 7
        Me.lblMgabyte.Text = "Megabyte"
        '
        'txtMegabyte
        '
        Me.txtMegabyte.Location = New System.Drawing.Point(6, 97)
        Me.txtMegabyte.Name = "txtMegabyte"
        Me.txtMegabyte.Size = New System.Drawing.Size(65, 20)
        Me.txtMegabyte.TabIndex = 6
        Me.txtMegabyte.Tag = "txtMilibyte"
        '
        'lblKilobyte
        '
        Me.lblKilobyte.AutoSize = True
        Me.lblKilobyte.Location = New System.Drawing.Point(77, 74)
        Me.lblKilobyte.Name = "lblKilobyte"
        Me.lblKilobyte.Size = New System.Drawing.Size(44, 13)
        Me.lblKilobyte.TabIndex = 5
        Me.lblKilobyte.Text = "Kilobyte"
        '
        'tabTime
        '
        Me.tabTime.Controls.Add(Me.GroupBox15)
        Me.tabTime.Controls.Add(Me.GroupBox26)
        Me.tabTime.Controls.Add(Me.txtFactsTime)
        Me.tabTime.Controls.Add(Me.GroupBox11)
        Me.tabTime.Location = New System.Drawing.Point(4, 22)
        Me.tabTime.Name = "tabTime"
        Me.tabTime.Size = New System.Drawing.Size(570, 323)
        Me.tabTime.TabIndex = 9
        Me.tabTime.Text = "Time"
        Me.tabTime.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.lblFromNowPast)
        Me.GroupBox15.Controls.Add(Me.lblFromNowFuter)
        Me.GroupBox15.Controls.Add(Me.txtFromNowPast)
        Me.GroupBox15.Controls.Add(Me.txtFromNowFuter)
        Me.GroupBox15.Location = New System.Drawing.Point(190, 163)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(366, 76)
        Me.GroupBox15.TabIndex = 3
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "From Now"
        '
        'lblFromNowPast
        '
        Me.lblFromNowPast.AutoSize = True
        Me.lblFromNowPast.Location = New System.Drawing.Point(314, 22)
        Me.lblFromNowPast.Name = "lblFromNowPast"
        Me.lblFromNowPast.Size = New System.Drawing.Size(28, 13)
        Me.lblFromNowPast.TabIndex = 3
        Me.lblFromNowPast.Text = "Past"
        '
        'lblFromNowFuter
        '
        Me.lblFromNowFuter.AutoSize = True
        Me.lblFromNowFuter.Location = New System.Drawing.Point(314, 47)
        Me.lblFromNowFuter.Name = "lblFromNowFuter"
        Me.lblFromNowFuter.Size = New System.Drawing.Size(37, 13)
        Me.lblFromNowFuter.TabIndex = 2
        Me.lblFromNowFuter.Text = "Future"
        '
        'txtFromNowPast
        '
        Me.txtFromNowPast.Location = New System.Drawing.Point(6, 19)
        Me.txtFromNowPast.Name = "txtFromNowPast"
        Me.txtFromNowPast.Size = New System.Drawing.Size(302, 20)
        Me.txtFromNowPast.TabIndex = 1
        '
        'txtFromNowFuter
        '
        Me.txtFromNowFuter.Location = New System.Drawing.Point(6, 45)
        Me.txtFromNowFuter.Name = "txtFromNowFuter"
        Me.txtFromNowFuter.Size = New System.Drawing.Size(302, 20)
        Me.txtFromNowFuter.TabIndex = 0
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.lblYDHMillisecond)
        Me.GroupBox26.Controls.Add(Me.txtYDHMillisecond)
        Me.GroupBox26.Controls.Add(Me.lblYDHSecond)
        Me.GroupBox26.Controls.Add(Me.txtYDHSecond)
        Me.GroupBox26.Controls.Add(Me.lblYDHMinute)
        Me.GroupBox26.Controls.Add(Me.txtYDHMinute)
        Me.GroupBox26.Controls.Add(Me.lblYDHHour)
        Me.GroupBox26.Controls.Add(Me.txtYDHHour)
        Me.GroupBox26.Controls.Add(Me.lblYDHDay)
        Me.GroupBox26.Controls.Add(Me.txtYDHDay)
        Me.GroupBox26.Location = New System.Drawing.Point(190, 245)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(366, 66)
        Me.GroupBox26.TabIndex = 1
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Big Time"
        '
        'lblYDHMillisecond
        '
        Me.lblYDHMillisecond.AutoSize = True
        Me.lblYDHMillisecond.Location = New System.Drawing.Point(290, 42)
        Me.lblYDHMillisecond.Name = "lblYDHMillisecond"
        Me.lblYDHMillisecond.Size = New System.Drawing.Size(59, 13)
        Me.lblYDHMillisecond.TabIndex = 9
        Me.lblYDHMillisecond.Text = "Millisecond"
        '
        'txtYDHMillisecond
        '
        Me.txtYDHMillisecond.Location = New System.Drawing.Point(290, 19)
        Me.txtYDHMillisecond.Name = "txtYDHMillisecond"
        Me.txtYDHMillisecond.Size = New System.Drawing.Size(65, 20)
        Me.txtYDHMillisecond.TabIndex = 8
        Me.txtYDHMillisecond.Tag = "Foot"
        '
        'lblYDHSecond
        '
        Me.lblYDHSecond.AutoSize = True
        Me.lblYDHSecond.Location = New System.Drawing.Point(219, 42)
        Me.lblYDHSecond.Name = "lblYDHSecond"
        Me.lblYDHSecond.Size = New System.Drawing.Size(44, 13)
        Me.lblYDHSecond.TabIndex = 7
        Me.lblYDHSecond.Text = "Second"
        '
        'txtYDHSecond
        '
        Me.txtYDHSecond.Location = New System.Drawing.Point(219, 19)
        Me.txtYDHSecond.Name = "txtYDHSecond"
        Me.txtYDHSecond.Size = New System.Drawing.Size(65, 20)
        Me.txtYDHSecond.TabIndex = 6
        Me.txtYDHSecond.Tag = "Foot"
        '
        'lblYDHMinute
        '
        Me.lblYDHMinute.AutoSize = True
        Me.lblYDHMinute.Location = New System.Drawing.Point(148, 42)
        Me.lblYDHMinute.Name = "lblYDHMinute"
        Me.lblYDHMinute.Size = New System.Drawing.Size(39, 13)
        Me.lblYDHMinute.TabIndex = 5
        Me.lblYDHMinute.Text = "Minute"
        '
        'txtYDHMinute
        '
        Me.txtYDHMinute.Location = New System.Drawing.Point(148, 19)
        Me.txtYDHMinute.Name = "txtYDHMinute"
        Me.txtYDHMinute.Size = New System.Drawing.Size(65, 20)
        Me.txtYDHMinute.TabIndex = 4
        Me.txtYDHMinute.Tag = "Foot"
        '
        'lblYDHHour
        '
        Me.lblYDHHour.AutoSize = True
        Me.lblYDHHour.Location = New System.Drawing.Point(77, 42)
        Me.lblYDHHour.Name = "lblYDHHour"
        Me.lblYDHHour.Size = New System.Drawing.Size(30, 13)
        Me.lblYDHHour.TabIndex = 3
        Me.lblYDHHour.Text = "Hour"
        '
        'txtYDHHour
        '
        Me.txtYDHHour.Location = New System.Drawing.Point(77, 19)
        Me.txtYDHHour.Name = "txtYDHHour"
        Me.txtYDHHour.Size = New System.Drawing.Size(65, 20)
        Me.txtYDHHour.TabIndex = 2
        Me.txtYDHHour.Tag = "Foot"
        '
        'lblYDHDay
        '
        Me.lblYDHDay.AutoSize = True
        Me.lblYDHDay.Location = New System.Drawing.Point(6, 42)
        Me.lblYDHDay.Name = "lblYDHDay"
        Me.lblYDHDay.Size = New System.Drawing.Size(26, 13)
        Me.lblYDHDay.TabIndex = 1
        Me.lblYDHDay.Text = "Day"
        '
        'txtYDHDay
        '
        Me.txtYDHDay.Location = New System.Drawing.Point(6, 19)
        Me.txtYDHDay.Name = "txtYDHDay"
        Me.txtYDHDay.Size = New System.Drawing.Size(65, 20)
        Me.txtYDHDay.TabIndex = 0
        Me.txtYDHDay.Tag = "Foot"
        '
        'txtFactsTime
        '
        Me.txtFactsTime.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFactsTime.Location = New System.Drawing.Point(190, 6)
        Me.txtFactsTime.Multiline = True
        Me.txtFactsTime.Name = "txtFactsTime"
        Me.txtFactsTime.ReadOnly = True
        Me.txtFactsTime.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFactsTime.Size = New System.Drawing.Size(377, 151)
        Me.txtFactsTime.TabIndex = 2
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.lblWeek)
        Me.GroupBox11.Controls.Add(Me.txtWeek)
        Me.GroupBox11.Controls.Add(Me.txtMilisecond)
        Me.GroupBox11.Controls.Add(Me.lblMillisecond)
        Me.GroupBox11.Controls.Add(Me.lblCentury)
        Me.GroupBox11.Controls.Add(Me.txtCentury)
        Me.GroupBox11.Controls.Add(Me.lblDecade)
        Me.GroupBox11.Controls.Add(Me.txtDecade)
        Me.GroupBox11.Controls.Add(Me.lblYear)
        Me.GroupBox11.Controls.Add(Me.txtYear)
        Me.GroupBox11.Controls.Add(Me.txtMinute)
        Me.GroupBox11.Controls.Add(Me.lblMinute)
        Me.GroupBox11.Controls.Add(Me.txtSecond)
        Me.GroupBox11.Controls.Add(Me.lblSecond)
        Me.GroupBox11.Controls.Add(Me.lblDay)
        Me.GroupBox11.Controls.Add(Me.txtDay)
        Me.GroupBox11.Controls.Add(Me.lblHour)
        Me.GroupBox11.Controls.Add(Me.txtHour)
        Me.GroupBox11.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(178, 305)
        Me.GroupBox11.TabIndex = 0
        Me.GroupBox11.TabStop = False
        '
        'lblWeek
        '
        Me.lblWeek.AutoSize = True
        Me.lblWeek.Location = New System.Drawing.Point(77, 152)
        Me.lblWeek.Name = "lblWeek"
        Me.lblWeek.Size = New System.Drawing.Size(36, 13)
        Me.lblWeek.TabIndex = 11
        Me.lblWeek.Text = "Week"
        '
        'txtWeek
        '
        Me.txtWeek.Location = New System.Drawing.Point(6, 149)
        Me.txtWeek.Name = "txtWeek"
        Me.txtWeek.Size = New System.Drawing.Size(65, 20)
        Me.txtWeek.TabIndex = 10
        Me.txtWeek.Tag = "Foot"
        '
        'txtMilisecond
        '
        Me.txtMilisecond.Location = New System.Drawing.Point(6, 19)
        Me.txtMilisecond.Name = "txtMilisecond"
        Me.txtMilisecond.Size = New System.Drawing.Size(65, 20)
        Me.txtMilisecond.TabIndex = 0
        Me.txtMilisecond.Tag = "Foot"
        '
        'lblMillisecond
        '
        Me.lblMillisecond.AutoSize = True
        Me.lblMillisecond.Location = New System.Drawing.Point(77, 22)
        Me.lblMillisecond.Name = "lblMillisecond"
        Me.lblMillisecond.Size = New System.Drawing.Size(59, 13)
        Me.lblMillisecond.TabIndex = 1
        Me.lblMillisecond.Text = "Millisecond"
        '
        'lblCentury
        '
        Me.lblCentury.AutoSize = True
        Me.lblCentury.Location = New System.Drawing.Point(77, 230)
        Me.lblCentury.Name = "lblCentury"
        Me.lblCentury.Size = New System.Drawing.Size(43, 13)
        Me.lblCentury.TabIndex = 17
        Me.lblCentury.Text = "Century"
        '
        'txtCentury
        '
        Me.txtCentury.Location = New System.Drawing.Point(6, 227)
        Me.txtCentury.Name = "txtCentury"
        Me.txtCentury.Size = New System.Drawing.Size(65, 20)
        Me.txtCentury.TabIndex = 16
        Me.txtCentury.Tag = "Foot"
        '
        'lblDecade
        '
        Me.lblDecade.AutoSize = True
        Me.lblDecade.Location = New System.Drawing.Point(77, 204)
        Me.lblDecade.Name = "lblDecade"
        Me.lblDecade.Size = New System.Drawing.Size(45, 13)
        Me.lblDecade.TabIndex = 15
        Me.lblDecade.Text = "Decade"
        '
        'txtDecade
        '
        Me.txtDecade.Location = New System.Drawing.Point(6, 201)
        Me.txtDecade.Name = "txtDecade"
        Me.txtDecade.Size = New System.Drawing.Size(65, 20)
        Me.txtDecade.TabIndex = 14
        Me.txtDecade.Tag = "Foot"
        '
        'lblYear
        '
        Me.lblYear.AutoSize = True
        Me.lblYear.Location = New System.Drawing.Point(77, 178)
        Me.lblYear.Name = "lblYear"
        Me.lblYear.Size = New System.Drawing.Size(29, 13)
        Me.lblYear.TabIndex = 13
        Me.lblYear.Text = "Year"
        '
        'txtYear
        '
        Me.txtYear.Location = New System.Drawing.Point(6, 175)
        Me.txtYear.Name = "txtYear"
        Me.txtYear.Size = New System.Drawing.Size(65, 20)
        Me.txtYear.TabIndex = 12
        Me.txtYear.Tag = "Foot"
        '
        'txtMinute
        '
        Me.txtMinute.Location = New System.Drawing.Point(6, 71)
        Me.txtMinute.Name = "txtMinute"
        Me.txtMinute.Size = New System.Drawing.Size(65, 20)
        Me.txtMinute.TabIndex = 4
        Me.txtMinute.Tag = "Foot"
        '
        'lblMinute
        '
        Me.lblMinute.AutoSize = True
        Me.lblMinute.Location = New System.Drawing.Point(77, 74)
        Me.lblMinute.Name = "lblMinute"
        Me.lblMinute.Size = New System.Drawing.Size(39, 13)
        Me.lblMinute.TabIndex = 5
        Me.lblMinute.Text = "Minute"
        '
        'txtSecond
        '
        Me.txtSecond.Location = New System.Drawing.Point(6, 45)
        Me.txtSecond.Name = "txtSecond"
        Me.txtSecond.Size = New System.Drawing.Size(65, 20)
        Me.txtSecond.TabIndex = 2
        Me.txtSecond.Tag = "Foot"
        '
        'lblSecond
        '
        Me.lblSecond.AutoSize = True
        Me.lblSecond.Location = New System.Drawing.Point(77, 48)
        Me.lblSecond.Name = "lblSecond"
        Me.lblSecond.Size = New System.Drawing.Size(44, 13)
        Me.lblSecond.TabIndex = 3
        Me.lblSecond.Text = "Second"
        '
        'lblDay
        '
        Me.lblDay.AutoSize = True
        Me.lblDay.Location = New System.Drawing.Point(77, 126)
        Me.lblDay.Name = "lblDay"
        Me.lblDay.Size = New System.Drawing.Size(26, 13)
        Me.lblDay.TabIndex = 9
        Me.lblDay.Text = "Day"
        '
        'txtDay
        '
        Me.txtDay.Location = New System.Drawing.Point(6, 123)
        Me.txtDay.Name = "txtDay"
        Me.txtDay.Size = New System.Drawing.Size(65, 20)
        Me.txtDay.TabIndex = 8
        Me.txtDay.Tag = "Foot"
        '
        'lblHour
        '
        Me.lblHour.AutoSize = True
        Me.lblHour.Location = New System.Drawing.Point(77, 100)
        Me.lblHour.Name = "lblHour"
        Me.lblHour.Size = New System.Drawing.Size(30, 13)
        Me.lblHour.TabIndex = 7
        Me.lblHour.Text = "Hour"
        '
        'txtHour
        '
        Me.txtHour.Location = New System.Drawing.Point(6, 97)
        Me.txtHour.Name = "txtHour"
        Me.txtHour.Size = New System.Drawing.Size(65, 20)
        Me.txtHour.TabIndex = 6
        Me.txtHour.Tag = "Foot"
        '
        'tabVelocity
        '
        Me.tabVelocity.Controls.Add(Me.txtFactsVelocity)
        Me.tabVelocity.Controls.Add(Me.GroupBox6)
        Me.tabVelocity.Controls.Add(Me.GroupBox7)
        Me.tabVelocity.Controls.Add(Me.GroupBox8)
        Me.tabVelocity.Location = New System.Drawing.Point(4, 22)
        Me.tabVelocity.Name = "tabVelocity"
        Me.tabVelocity.Size = New System.Drawing.Size(570, 323)
        Me.tabVelocity.TabIndex = 8
        Me.tabVelocity.Text = "Velocity"
        Me.tabVelocity.UseVisualStyleBackColor = True
        '
        'txtFactsVelocity
        '
        Me.txtFactsVelocity.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFactsVelocity.Location = New System.Drawing.Point(424, 3)
        Me.txtFactsVelocity.Multiline = True
        Me.txtFactsVelocity.Name = "txtFactsVelocity"
        Me.txtFactsVelocity.ReadOnly = True
        Me.txtFactsVelocity.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFactsVelocity.Size = New System.Drawing.Size(143, 316)
        Me.txtFactsVelocity.TabIndex = 3
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.lblKnot)
        Me.GroupBox6.Controls.Add(Me.txtKnot)
        Me.GroupBox6.Controls.Add(Me.txtLightSpeed)
        Me.GroupBox6.Controls.Add(Me.lblLightSpeed)
        Me.GroupBox6.Location = New System.Drawing.Point(3, 270)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(415, 50)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Other"
        '
        'lblKnot
        '
        Me.lblKnot.AutoSize = True
        Me.lblKnot.Location = New System.Drawing.Point(80, 22)
        Me.lblKnot.Name = "lblKnot"
        Me.lblKnot.Size = New System.Drawing.Size(29, 13)
        Me.lblKnot.TabIndex = 1
        Me.lblKnot.Text = "Knot"
        '
        'txtKnot
        '
        Me.txtKnot.Location = New System.Drawing.Point(9, 19)
        Me.txtKnot.Name = "txtKnot"
        Me.txtKnot.Size = New System.Drawing.Size(65, 20)
        Me.txtKnot.TabIndex = 0
        Me.txtKnot.Tag = "Milimeter"
        '
        'txtLightSpeed
        '
        Me.txtLightSpeed.Location = New System.Drawing.Point(212, 19)
        Me.txtLightSpeed.Name = "txtLightSpeed"
        Me.txtLightSpeed.Size = New System.Drawing.Size(65, 20)
        Me.txtLightSpeed.TabIndex = 2
        Me.txtLightSpeed.Tag = "Milimeter"
        '
        'lblLightSpeed
        '
        Me.lblLightSpeed.AutoSize = True
        Me.lblLightSpeed.Location = New System.Drawing.Point(286, 22)
        Me.lblLightSpeed.Name = "lblLightSpeed"
        Me.lblLightSpeed.Size = New System.Drawing.Size(76, 13)
        Me.lblLightSpeed.TabIndex = 3
        Me.lblLightSpeed.Text = "Speed of Light"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.txtFootPerSec)
        Me.GroupBox7.Controls.Add(Me.txtFootPerHour)
        Me.GroupBox7.Controls.Add(Me.lblFootPerSec)
        Me.GroupBox7.Controls.Add(Me.lblFootPerHour)
        Me.GroupBox7.Controls.Add(Me.txtInchPerHour)
        Me.GroupBox7.Controls.Add(Me.txtInchPerSec)
        Me.GroupBox7.Controls.Add(Me.lblInchPerSec)
        Me.GroupBox7.Controls.Add(Me.lblInchPerHour)
        Me.GroupBox7.Controls.Add(Me.lblMilePerHour)
        Me.GroupBox7.Controls.Add(Me.lblMilePerSec)
        Me.GroupBox7.Controls.Add(Me.txtMilePerHour)
        Me.GroupBox7.Controls.Add(Me.lblYardPerHour)
        Me.GroupBox7.Controls.Add(Me.txtMilePerSec)
        Me.GroupBox7.Controls.Add(Me.txtYardPerHour)
        Me.GroupBox7.Controls.Add(Me.txtYardPerSec)
        Me.GroupBox7.Controls.Add(Me.lblYardPerSec)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 138)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(412, 126)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Imperial"
        '
        'txtFootPerSec
        '
        Me.txtFootPerSec.Location = New System.Drawing.Point(209, 71)
        Me.txtFootPerSec.Name = "txtFootPerSec"
        Me.txtFootPerSec.Size = New System.Drawing.Size(65, 20)
        Me.txtFootPerSec.TabIndex = 12
        Me.txtFootPerSec.Tag = "Foot"
        '
        'txtFootPerHour
        '
        Me.txtFootPerHour.Location = New System.Drawing.Point(6, 71)
        Me.txtFootPerHour.Name = "txtFootPerHour"
        Me.txtFootPerHour.Size = New System.Drawing.Size(65, 20)
        Me.txtFootPerHour.TabIndex = 4
        Me.txtFootPerHour.Tag = "Foot"
        '
        'lblFootPerSec
        '
        Me.lblFootPerSec.AutoSize = True
        Me.lblFootPerSec.Location = New System.Drawing.Point(280, 74)
        Me.lblFootPerSec.Name = "lblFootPerSec"
        Me.lblFootPerSec.Size = New System.Drawing.Size(56, 13)
        Me.lblFootPerSec.TabIndex = 13
        Me.lblFootPerSec.Text = "Foot / sec"
        '
        'lblFootPerHour
        '
        Me.lblFootPerHour.AutoSize = True
        Me.lblFootPerHour.Location = New System.Drawing.Point(77, 74)
        Me.lblFootPerHour.Name = "lblFootPerHour"
        Me.lblFootPerHour.Size = New System.Drawing.Size(48, 13)
        Me.lblFootPerHour.TabIndex = 5
        Me.lblFootPerHour.Text = "Foot / hr"
        '
        'txtInchPerHour
        '
        Me.txtInchPerHour.Location = New System.Drawing.Point(6, 97)
        Me.txtInchPerHour.Name = "txtInchPerHour"
        Me.txtInchPerHour.Size = New System.Drawing.Size(65, 20)
        Me.txtInchPerHour.TabIndex = 6
        Me.txtInchPerHour.Tag = "Foot"
        '
        'txtInchPerSec
        '
        Me.txtInchPerSec.Location = New System.Drawing.Point(209, 97)
        Me.txtInchPerSec.Name = "txtInchPerSec"
        Me.txtInchPerSec.Size = New System.Drawing.Size(65, 20)
        Me.txtInchPerSec.TabIndex = 14
        Me.txtInchPerSec.Tag = "Foot"
        '
        'lblInchPerSec
        '
        Me.lblInchPerSec.AutoSize = True
        Me.lblInchPerSec.Location = New System.Drawing.Point(280, 100)
        Me.lblInchPerSec.Name = "lblInchPerSec"
        Me.lblInchPerSec.Size = New System.Drawing.Size(56, 13)
        Me.lblInchPerSec.TabIndex = 15
        Me.lblInchPerSec.Text = "Inch / sec"
        '
        'lblInchPerHour
        '
        Me.lblInchPerHour.AutoSize = True
        Me.lblInchPerHour.Location = New System.Drawing.Point(77, 100)
        Me.lblInchPerHour.Name = "lblInchPerHour"
        Me.lblInchPerHour.Size = New System.Drawing.Size(48, 13)
        Me.lblInchPerHour.TabIndex = 7
        Me.lblInchPerHour.Text = "Inch / hr"
        '
        'lblMilePerHour
        '
        Me.lblMilePerHour.AutoSize = True
        Me.lblMilePerHour.Location = New System.Drawing.Point(77, 22)
        Me.lblMilePerHour.Name = "lblMilePerHour"
        Me.lblMilePerHour.Size = New System.Drawing.Size(46, 13)
        Me.lblMilePerHour.TabIndex = 1
        Me.lblMilePerHour.Text = "Mile / hr"
        '
        'lblMilePerSec
        '
        Me.lblMilePerSec.AutoSize = True
        Me.lblMilePerSec.Location = New System.Drawing.Point(280, 22)
        Me.lblMilePerSec.Name = "lblMilePerSec"
        Me.lblMilePerSec.Size = New System.Drawing.Size(54, 13)
        Me.lblMilePerSec.TabIndex = 9
        Me.lblMilePerSec.Text = "Mile / sec"
        '
        'txtMilePerHour
        '
        Me.txtMilePerHour.Location = New System.Drawing.Point(6, 19)
        Me.txtMilePerHour.Name = "txtMilePerHour"
        Me.txtMilePerHour.Size = New System.Drawing.Size(65, 20)
        Me.txtMilePerHour.TabIndex = 0
        Me.txtMilePerHour.Tag = "Foot"
        '
        'lblYardPerHour
        '
        Me.lblYardPerHour.AutoSize = True
        Me.lblYardPerHour.Location = New System.Drawing.Point(77, 48)
        Me.lblYardPerHour.Name = "lblYardPerHour"
        Me.lblYardPerHour.Size = New System.Drawing.Size(49, 13)
        Me.lblYardPerHour.TabIndex = 3
        Me.lblYardPerHour.Text = "Yard / hr"
        '
        'txtMilePerSec
        '
        Me.txtMilePerSec.Location = New System.Drawing.Point(209, 19)
        Me.txtMilePerSec.Name = "txtMilePerSec"
        Me.txtMilePerSec.Size = New System.Drawing.Size(65, 20)
        Me.txtMilePerSec.TabIndex = 8
        Me.txtMilePerSec.Tag = "Foot"
        '
        'txtYardPerHour
        '
        Me.txtYardPerHour.Location = New System.Drawing.Point(6, 45)
        Me.txtYardPerHour.Name = "txtYardPerHour"
        Me.txtYardPerHour.Size = New System.Drawing.Size(65, 20)
        Me.txtYardPerHour.TabIndex = 2
        Me.txtYardPerHour.Tag = "Foot"
        '
        'txtYardPerSec
        '
        Me.txtYardPerSec.Location = New System.Drawing.Point(209, 45)
        Me.txtYardPerSec.Name = "txtYardPerSec"
        Me.txtYardPerSec.Size = New System.Drawing.Size(65, 20)
        Me.txtYardPerSec.TabIndex = 10
        Me.txtYardPerSec.Tag = "Foot"
        '
        'lblYardPerSec
        '
        Me.lblYardPerSec.AutoSize = True
        Me.lblYardPerSec.Location = New System.Drawing.Point(280, 48)
        Me.lblYardPerSec.Name = "lblYardPerSec"
        Me.lblYardPerSec.Size = New System.Drawing.Size(57, 13)
        Me.lblYardPerSec.TabIndex = 11
        Me.lblYardPerSec.Text = "Yard / sec"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.txtKilometersPerSec)
        Me.GroupBox8.Controls.Add(Me.txtMilimetersPerSec)
        Me.GroupBox8.Controls.Add(Me.txtKilometersPerHour)
        Me.GroupBox8.Controls.Add(Me.lblCentimetersPerSec)
        Me.GroupBox8.Controls.Add(Me.txtMilimetersPerHour)
        Me.GroupBox8.Controls.Add(Me.lblCentimetersPerHour)
        Me.GroupBox8.Controls.Add(Me.lblMilimetersPerSec)
        Me.GroupBox8.Controls.Add(Me.lblMilimetersPerHour)
        Me.GroupBox8.Controls.Add(Me.lblMetersPerHour)
        Me.GroupBox8.Controls.Add(Me.lblMetersPerSec)
        Me.GroupBox8.Controls.Add(Me.lblKilometersPerHour)
        Me.GroupBox8.Controls.Add(Me.txtCentimetersPerHour)
        Me.GroupBox8.Controls.Add(Me.lblKilometersPerSec)
        Me.GroupBox8.Controls.Add(Me.txtMetersPerHour)
        Me.GroupBox8.Controls.Add(Me.txtMetersPerSec)
        Me.GroupBox8.Controls.Add(Me.txtCentimetersPerSec)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(412, 126)
        Me.GroupBox8.TabIndex = 0
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "SI Unit"
        '
        'txtKilometersPerSec
        '
        Me.txtKilometersPerSec.Location = New System.Drawing.Point(209, 19)
        Me.txtKilometersPerSec.Name = "txtKilometersPerSec"
        Me.txtKilometersPerSec.Size = New System.Drawing.Size(65, 20)
        Me.txtKilometersPerSec.TabIndex = 8
        Me.txtKilometersPerSec.Tag = "Kilometer"
        '
        'txtMilimetersPerSec
        '
        Me.txtMilimetersPerSec.Location = New System.Drawing.Point(209, 97)
        Me.txtMilimetersPerSec.Name = "txtMilimetersPerSec"
        Me.txtMilimetersPerSec.Size = New System.Drawing.Size(65, 20)
        Me.txtMilimetersPerSec.TabIndex = 14
        Me.txtMilimetersPerSec.Tag = "Milimeter"
        '
        'txtKilometersPerHour
        '
        Me.txtKilometersPerHour.Location = New System.Drawing.Point(6, 19)
        Me.txtKilometersPerHour.Name = "txtKilometersPerHour"
        Me.txtKilometersPerHour.Size = New System.Drawing.Size(65, 20)
        Me.txtKilometersPerHour.TabIndex = 0
        Me.txtKilometersPerHour.Tag = "Kilometer"
        '
        'lblCentimetersPerSec
        '
        Me.lblCentimetersPerSec.AutoSize = True
        Me.lblCentimetersPerSec.Location = New System.Drawing.Point(280, 74)
        Me.lblCentimetersPerSec.Name = "lblCentimetersPerSec"
        Me.lblCentimetersPerSec.Size = New System.Drawing.Size(122, 13)
        Me.lblCentimetersPerSec.TabIndex = 13
        Me.lblCentimetersPerSec.Text = "Centimeter / hour (km/s)"
        '
        'txtMilimetersPerHour
        '
        Me.txtMilimetersPerHour.Location = New System.Drawing.Point(6, 97)
        Me.txtMilimetersPerHour.Name = "txtMilimetersPerHour"
        Me.txtMilimetersPerHour.Size = New System.Drawing.Size(65, 20)
        Me.txtMilimetersPerHour.TabIndex = 6
        Me.txtMilimetersPerHour.Tag = "Milimeter"
        '
        'lblCentimetersPerHour
        '
        Me.lblCentimetersPerHour.AutoSize = True
        Me.lblCentimetersPerHour.Location = New System.Drawing.Point(77, 74)
        Me.lblCentimetersPerHour.Name = "lblCentimetersPerHour"
        Me.lblCentimetersPerHour.Size = New System.Drawing.Size(126, 13)
        Me.lblCentimetersPerHour.TabIndex = 5
        Me.lblCentimetersPerHour.Text = "Centimeter / hour (km/hr)"
        '
        'lblMilimetersPerSec
        '
        Me.lblMilimetersPerSec.AutoSize = True
        Me.lblMilimetersPerSec.Location = New System.Drawing.Point(280, 100)
        Me.lblMilimetersPerSec.Name = "lblMilimetersPerSec"
        Me.lblMilimetersPerSec.Size = New System.Drawing.Size(76, 13)
        Me.lblMilimetersPerSec.TabIndex = 15
        Me.lblMilimetersPerSec.Text = "Milimeter / sec"
        '
        'lblMilimetersPerHour
        '
        Me.lblMilimetersPerHour.AutoSize = True
        Me.lblMilimetersPerHour.Location = New System.Drawing.Point(77, 100)
        Me.lblMilimetersPerHour.Name = "lblMilimetersPerHour"
        Me.lblMilimetersPerHour.Size = New System.Drawing.Size(68, 13)
        Me.lblMilimetersPerHour.TabIndex = 7
        Me.lblMilimetersPerHour.Text = "Milimeter / hr"
        '
        'lblMetersPerHour
        '
        Me.lblMetersPerHour.AutoSize = True
        Me.lblMetersPerHour.Location = New System.Drawing.Point(77, 48)
        Me.lblMetersPerHour.Name = "lblMetersPerHour"
        Me.lblMetersPerHour.Size = New System.Drawing.Size(54, 13)
        Me.lblMetersPerHour.TabIndex = 3
        Me.lblMetersPerHour.Text = "Meter / hr"
        '
        'lblMetersPerSec
        '
        Me.lblMetersPerSec.AutoSize = True
        Me.lblMetersPerSec.Location = New System.Drawing.Point(280, 48)
        Me.lblMetersPerSec.Name = "lblMetersPerSec"
        Me.lblMetersPerSec.Size = New System.Drawing.Size(62, 13)
        Me.lblMetersPerSec.TabIndex = 11
        Me.lblMetersPerSec.Text = "Meter / sec"
        '
        'lblKilometersPerHour
        '
        Me.lblKilometersPerHour.AutoSize = True
        Me.lblKilometersPerHour.Location = New System.Drawing.Point(77, 22)
        Me.lblKilometersPerHour.Name = "lblKilometersPerHour"
        Me.lblKilometersPerHour.Size = New System.Drawing.Size(70, 13)
        Me.lblKilometersPerHour.TabIndex = 1
        Me.lblKilometersPerHour.Text = "Kilometer / hr"
        '
        'txtCentimetersPerHour
        '
        Me.txtCentimetersPerHour.Location = New System.Drawing.Point(6, 71)
        Me.txtCentimetersPerHour.Name = "txtCentimetersPerHour"
        Me.txtCentimetersPerHour.Size = New System.Drawing.Size(65, 20)
        Me.txtCentimetersPerHour.TabIndex = 4
        Me.txtCentimetersPerHour.Tag = "Centimeter"
        '
        'lblKilometersPerSec
        '
        Me.lblKilometersPerSec.AutoSize = True
        Me.lblKilometersPerSec.Location = New System.Drawing.Point(280, 22)
        Me.lblKilometersPerSec.Name = "lblKilometersPerSec"
        Me.lblKilometersPerSec.Size = New System.Drawing.Size(78, 13)
        Me.lblKilometersPerSec.TabIndex = 9
        Me.lblKilometersPerSec.Text = "Kilometer / sec"
        '
        'txtMetersPerHour
        '
        Me.txtMetersPerHour.Location = New System.Drawing.Point(6, 45)
        Me.txtMetersPerHour.Name = "txtMetersPerHour"
        Me.txtMetersPerHour.Size = New System.Drawing.Size(65, 20)
        Me.txtMetersPerHour.TabIndex = 2
        Me.txtMetersPerHour.Tag = "Meter"
        '
        'txtMetersPerSec
        '
        Me.txtMetersPerSec.Location = New System.Drawing.Point(209, 45)
        Me.txtMetersPerSec.Name = "txtMetersPerSec"
        Me.txtMetersPerSec.Size = New System.Drawing.Size(65, 20)
        Me.txtMetersPerSec.TabIndex = 10
        Me.txtMetersPerSec.Tag = "Meter"
        '
        'txtCentimetersPerSec
        '
        Me.txtCentimetersPerSec.Location = New System.Drawing.Point(209, 71)
        Me.txtCentimetersPerSec.Name = "txtCentimetersPerSec"
        Me.txtCentimetersPerSec.Size = New System.Drawing.Size(65, 20)
        Me.txtCentimetersPerSec.TabIndex = 12
        Me.txtCentimetersPerSec.Tag = "Centimeter"
        '
        'tabArea
        '
        Me.tabArea.Controls.Add(Me.GroupBox27)
        Me.tabArea.Controls.Add(Me.txtFactsArea)
        Me.tabArea.Location = New System.Drawing.Point(4, 22)
        Me.tabArea.Name = "tabArea"
        Me.tabArea.Size = New System.Drawing.Size(570, 323)
        Me.tabArea.TabIndex = 3
        Me.tabArea.Text = "Area"
        Me.tabArea.UseVisualStyleBackColor = True
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.lblSquareInch)
        Me.GroupBox27.Controls.Add(Me.txtSquareInch)
        Me.GroupBox27.Controls.Add(Me.txtSquareMetre)
        Me.GroupBox27.Controls.Add(Me.txtSquareMegametre)
        Me.GroupBox27.Controls.Add(Me.lblSquareFoot)
        Me.GroupBox27.Controls.Add(Me.lblSquareMetre)
        Me.GroupBox27.Controls.Add(Me.lblSquareKilometre)
        Me.GroupBox27.Controls.Add(Me.lblHectare)
        Me.GroupBox27.Controls.Add(Me.lblSquareYard)
        Me.GroupBox27.Controls.Add(Me.txtSquareFoot)
        Me.GroupBox27.Controls.Add(Me.txtAre)
        Me.GroupBox27.Controls.Add(Me.txtSquareKilometre)
        Me.GroupBox27.Controls.Add(Me.txtSquareYard)
        Me.GroupBox27.Controls.Add(Me.lblSquareMegametre)
        Me.GroupBox27.Controls.Add(Me.lblSquarePerch)
        Me.GroupBox27.Controls.Add(Me.lblAcre)
        Me.GroupBox27.Controls.Add(Me.txtSquarePerch)
        Me.GroupBox27.Controls.Add(Me.lblSquareMile)
        Me.GroupBox27.Controls.Add(Me.txtAcre)
        Me.GroupBox27.Controls.Add(Me.txtSquareMile)
        Me.GroupBox27.Controls.Add(Me.lblAre)
        Me.GroupBox27.Controls.Add(Me.txtHectare)
        Me.GroupBox27.Location = New System.Drawing.Point(5, 3)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(225, 317)
        Me.GroupBox27.TabIndex = 0
        Me.GroupBox27.TabStop = False
        '
        'lblSquareInch
        '
        Me.lblSquareInch.AutoSize = True
        Me.lblSquareInch.Location = New System.Drawing.Point(77, 282)
        Me.lblSquareInch.Name = "lblSquareInch"
        Me.lblSquareInch.Size = New System.Drawing.Size(65, 13)
        Me.lblSquareInch.TabIndex = 21
        Me.lblSquareInch.Text = "Square Inch"
        '
        'txtSquareInch
        '
        Me.txtSquareInch.Location = New System.Drawing.Point(6, 279)
        Me.txtSquareInch.Name = "txtSquareInch"
        Me.txtSquareInch.Size = New System.Drawing.Size(65, 20)
        Me.txtSquareInch.TabIndex = 20
        Me.txtSquareInch.Tag = ""
        '
        'txtSquareMetre
        '
        Me.txtSquareMetre.Location = New System.Drawing.Point(6, 201)
        Me.txtSquareMetre.Name = "txtSquareMetre"
        Me.txtSquareMetre.Size = New System.Drawing.Size(65, 20)
        Me.txtSquareMetre.TabIndex = 14
        Me.txtSquareMetre.Tag = ""
        '
        'txtSquareMegametre
        '
        Me.txtSquareMegametre.Location = New System.Drawing.Point(6, 19)
        Me.txtSquareMegametre.Name = "txtSquareMegametre"
        Me.txtSquareMegametre.Size = New System.Drawing.Size(65, 20)
        Me.txtSquareMegametre.TabIndex = 0
        Me.txtSquareMegametre.Tag = ""
        '
        'lblSquareFoot
        '
        Me.lblSquareFoot.AutoSize = True
        Me.lblSquareFoot.Location = New System.Drawing.Point(77, 256)
        Me.lblSquareFoot.Name = "lblSquareFoot"
        Me.lblSquareFoot.Size = New System.Drawing.Size(65, 13)
        Me.lblSquareFoot.TabIndex = 19
        Me.lblSquareFoot.Text = "Square Foot"
        '
        'lblSquareMetre
        '
        Me.lblSquareMetre.AutoSize = True
        Me.lblSquareMetre.Location = New System.Drawing.Point(77, 204)
        Me.lblSquareMetre.Name = "lblSquareMetre"
        Me.lblSquareMetre.Size = New System.Drawing.Size(71, 13)
        Me.lblSquareMetre.TabIndex = 15
        Me.lblSquareMetre.Text = "Square Metre"
        '
        'lblSquareKilometre
        '
        Me.lblSquareKilometre.AutoSize = True
        Me.lblSquareKilometre.Location = New System.Drawing.Point(77, 48)
        Me.lblSquareKilometre.Name = "lblSquareKilometre"
        Me.lblSquareKilometre.Size = New System.Drawing.Size(87, 13)
        Me.lblSquareKilometre.TabIndex = 3
        Me.lblSquareKilometre.Text = "Square Kilometre"
        '
        'lblHectare
        '
        Me.lblHectare.AutoSize = True
        Me.lblHectare.Location = New System.Drawing.Point(77, 126)
        Me.lblHectare.Name = "lblHectare"
        Me.lblHectare.Size = New System.Drawing.Size(45, 13)
        Me.lblHectare.TabIndex = 9
        Me.lblHectare.Text = "Hectare"
        '
        'lblSquareYard
        '
        Me.lblSquareYard.AutoSize = True
        Me.lblSquareYard.Location = New System.Drawing.Point(77, 230)
        Me.lblSquareYard.Name = "lblSquareYard"
        Me.lblSquareYard.Size = New System.Drawing.Size(66, 13)
        Me.lblSquareYard.TabIndex = 17
        Me.lblSquareYard.Text = "Square Yard"
        '
        'txtSquareFoot
        '
        Me.txtSquareFoot.Location = New System.Drawing.Point(6, 253)
        Me.txtSquareFoot.Name = "txtSquareFoot"
        Me.txtSquareFoot.Size = New System.Drawing.Size(65, 20)
        Me.txtSquareFoot.TabIndex = 18
        Me.txtSquareFoot.Tag = ""
        '
        'txtAre
        '
        Me.txtAre.Location = New System.Drawing.Point(6, 149)
        Me.txtAre.Name = "txtAre"
        Me.txtAre.Size = New System.Drawing.Size(65, 20)
        Me.txtAre.TabIndex = 10
        Me.txtAre.Tag = ""
        '
        'txtSquareKilometre
        '
        Me.txtSquareKilometre.Location = New System.Drawing.Point(6, 45)
        Me.txtSquareKilometre.Name = "txtSquareKilometre"
        Me.txtSquareKilometre.Size = New System.Drawing.Size(65, 20)
        Me.txtSquareKilometre.TabIndex = 2
        Me.txtSquareKilometre.Tag = ""
        '
        'txtSquareYard
        '
        Me.txtSquareYard.Location = New System.Drawing.Point(6, 227)
        Me.txtSquareYard.Name = "txtSquareYard"
        Me.txtSquareYard.Size = New System.Drawing.Size(65, 20)
        Me.txtSquareYard.TabIndex = 16
        Me.txtSquareYard.Tag = ""
        '
        'lblSquareMegametre
        '
        Me.lblSquareMegametre.AutoSize = True
        Me.lblSquareMegametre.Location = New System.Drawing.Point(77, 22)
        Me.lblSquareMegametre.Name = "lblSquareMegametre"
        Me.lblSquareMegametre.Size = New System.Drawing.Size(98, 13)
        Me.lblSquareMegametre.TabIndex = 1
        Me.lblSquareMegametre.Text = "Square MegaMetre"
        '
        'lblSquarePerch
        '
        Me.lblSquarePerch.AutoSize = True
        Me.lblSquarePerch.Location = New System.Drawing.Point(77, 178)
        Me.lblSquarePerch.Name = "lblSquarePerch"
        Me.lblSquarePerch.Size = New System.Drawing.Size(72, 13)
        Me.lblSquarePerch.TabIndex = 13
        Me.lblSquarePerch.Text = "Square Perch"
        '
        'lblAcre
        '
        Me.lblAcre.AutoSize = True
        Me.lblAcre.Location = New System.Drawing.Point(77, 100)
        Me.lblAcre.Name = "lblAcre"
        Me.lblAcre.Size = New System.Drawing.Size(29, 13)
        Me.lblAcre.TabIndex = 7
        Me.lblAcre.Text = "Acre"
        '
        'txtSquarePerch
        '
        Me.txtSquarePerch.Location = New System.Drawing.Point(6, 175)
        Me.txtSquarePerch.Name = "txtSquarePerch"
        Me.txtSquarePerch.Size = New System.Drawing.Size(65, 20)
        Me.txtSquarePerch.TabIndex = 12
        Me.txtSquarePerch.Tag = ""
        '
        'lblSquareMile
        '
        Me.lblSquareMile.AutoSize = True
        Me.lblSquareMile.Location = New System.Drawing.Point(77, 74)
        Me.lblSquareMile.Name = "lblSquareMile"
        Me.lblSquareMile.Size = New System.Drawing.Size(63, 13)
        Me.lblSquareMile.TabIndex = 5
        Me.lblSquareMile.Text = "Square Mile"
        '
        'txtAcre
        '
        Me.txtAcre.Location = New System.Drawing.Point(6, 97)
        Me.txtAcre.Name = "txtAcre"
        Me.txtAcre.Size = New System.Drawing.Size(65, 20)
        Me.txtAcre.TabIndex = 6
        Me.txtAcre.Tag = ""
        '
        'txtSquareMile
        '
        Me.txtSquareMile.Location = New System.Drawing.Point(6, 71)
        Me.txtSquareMile.Name = "txtSquareMile"
        Me.txtSquareMile.Size = New System.Drawing.Size(65, 20)
        Me.txtSquareMile.TabIndex = 4
        Me.txtSquareMile.Tag = ""
        '
        'lblAre
        '
        Me.lblAre.AutoSize = True
        Me.lblAre.Location = New System.Drawing.Point(77, 152)
        Me.lblAre.Name = "lblAre"
        Me.lblAre.Size = New System.Drawing.Size(23, 13)
        Me.lblAre.TabIndex = 11
        Me.lblAre.Text = "Are"
        '
        'txtHectare
        '
        Me.txtHectare.Location = New System.Drawing.Point(6, 123)
        Me.txtHectare.Name = "txtHectare"
        Me.txtHectare.Size = New System.Drawing.Size(65, 20)
        Me.txtHectare.TabIndex = 8
        Me.txtHectare.Tag = ""
        '
        'txtFactsArea
        '
        Me.txtFactsArea.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFactsArea.Location = New System.Drawing.Point(236, 4)
        Me.txtFactsArea.Multiline = True
        Me.txtFactsArea.Name = "txtFactsArea"
        Me.txtFactsArea.ReadOnly = True
        Me.txtFactsArea.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFactsArea.Size = New System.Drawing.Size(331, 316)
        Me.txtFactsArea.TabIndex = 1
        '
        'tabCustom
        '
        Me.tabCustom.Controls.Add(Me.txtFactsCustom)
        Me.tabCustom.Controls.Add(Me.GroupBox18)
        Me.tabCustom.Controls.Add(Me.GroupBox17)
        Me.tabCustom.Location = New System.Drawing.Point(4, 22)
        Me.tabCustom.Name = "tabCustom"
        Me.tabCustom.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCustom.Size = New System.Drawing.Size(570, 323)
        Me.tabCustom.TabIndex = 10
        Me.tabCustom.Text = "Custom"
        Me.tabCustom.UseVisualStyleBackColor = True
        '
        'txtFactsCustom
        '
        Me.txtFactsCustom.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFactsCustom.Location = New System.Drawing.Point(160, 6)
        Me.txtFactsCustom.Multiline = True
        Me.txtFactsCustom.Name = "txtFactsCustom"
        Me.txtFactsCustom.ReadOnly = True
        Me.txtFactsCustom.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFactsCustom.Size = New System.Drawing.Size(404, 311)
        Me.txtFactsCustom.TabIndex = 2
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.txtCustValue1)
        Me.GroupBox18.Controls.Add(Me.lblCustValue2)
        Me.GroupBox18.Controls.Add(Me.txtCustValue2)
        Me.GroupBox18.Controls.Add(Me.lblCustValue1)
        Me.GroupBox18.Location = New System.Drawing.Point(6, 86)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(148, 74)
        Me.GroupBox18.TabIndex = 0
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Conversion"
        '
        'txtCustValue1
        '
        Me.txtCustValue1.Location = New System.Drawing.Point(6, 19)
        Me.txtCustValue1.Name = "txtCustValue1"
        Me.txtCustValue1.Size = New System.Drawing.Size(65, 20)
        Me.txtCustValue1.TabIndex = 0
        '
        'lblCustValue2
        '
        Me.lblCustValue2.AutoSize = True
        Me.lblCustValue2.Location = New System.Drawing.Point(77, 48)
        Me.lblCustValue2.Name = "lblCustValue2"
        Me.lblCustValue2.Size = New System.Drawing.Size(43, 13)
        Me.lblCustValue2.TabIndex = 3
        Me.lblCustValue2.Text = "Value 2"
        '
        'txtCustValue2
        '
        Me.txtCustValue2.Location = New System.Drawing.Point(6, 45)
        Me.txtCustValue2.Name = "txtCustValue2"
        Me.txtCustValue2.Size = New System.Drawing.Size(65, 20)
        Me.txtCustValue2.TabIndex = 2
        '
        'lblCustValue1
        '
        Me.lblCustValue1.AutoSize = True
        Me.lblCustValue1.Location = New System.Drawing.Point(77, 22)
        Me.lblCustValue1.Name = "lblCustValue1"
        Me.lblCustValue1.Size = New System.Drawing.Size(43, 13)
        Me.lblCustValue1.TabIndex = 1
        Me.lblCustValue1.Text = "Value 1"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.txtCustRatio1)
        Me.GroupBox17.Controls.Add(Me.txtCustRatio2)
        Me.GroupBox17.Controls.Add(Me.lblCustRatio1)
        Me.GroupBox17.Controls.Add(Me.lblCustRatio2)
        Me.GroupBox17.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(148, 74)
        Me.GroupBox17.TabIndex = 1
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Preparation"
        '
        'txtCustRatio1
        '
        Me.txtCustRatio1.Location = New System.Drawing.Point(6, 19)
        Me.txtCustRatio1.Name = "txtCustRatio1"
        Me.txtCustRatio1.Size = New System.Drawing.Size(65, 20)
        Me.txtCustRatio1.TabIndex = 0
        Me.txtCustRatio1.Text = "0"
        '
        'txtCustRatio2
        '
        Me.txtCustRatio2.Location = New System.Drawing.Point(6, 45)
        Me.txtCustRatio2.Name = "txtCustRatio2"
        Me.txtCustRatio2.Size = New System.Drawing.Size(65, 20)
        Me.txtCustRatio2.TabIndex = 2
        Me.txtCustRatio2.Text = "0"
        '
        'lblCustRatio1
        '
        Me.lblCustRatio1.AutoSize = True
        Me.lblCustRatio1.Location = New System.Drawing.Point(77, 22)
        Me.lblCustRatio1.Name = "lblCustRatio1"
        Me.lblCustRatio1.Size = New System.Drawing.Size(59, 13)
        Me.lblCustRatio1.TabIndex = 1
        Me.lblCustRatio1.Text = "CustRatio1"
        '
        'lblCustRatio2
        '
        Me.lblCustRatio2.AutoSize = True
        Me.lblCustRatio2.Location = New System.Drawing.Point(77, 48)
        Me.lblCustRatio2.Name = "lblCustRatio2"
        Me.lblCustRatio2.Size = New System.Drawing.Size(59, 13)
        Me.lblCustRatio2.TabIndex = 3
        Me.lblCustRatio2.Text = "CustRatio2"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(602, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsToolStripMenuItem, Me.SolutionToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'SolutionToolStripMenuItem
        '
        Me.SolutionToolStripMenuItem.Name = "SolutionToolStripMenuItem"
        Me.SolutionToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.SolutionToolStripMenuItem.Text = "Solution Explorer"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem2, Me.ChangesLogToolStripMenuItem, Me.ToolStripSeparator2, Me.mnuPurchase, Me.AboutToolStripMenuItem1})
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'HelpToolStripMenuItem2
        '
        Me.HelpToolStripMenuItem2.Name = "HelpToolStripMenuItem2"
        Me.HelpToolStripMenuItem2.Size = New System.Drawing.Size(214, 22)
        Me.HelpToolStripMenuItem2.Text = "Help"
        '
        'ChangesLogToolStripMenuItem
        '
        Me.ChangesLogToolStripMenuItem.Name = "ChangesLogToolStripMenuItem"
        Me.ChangesLogToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.ChangesLogToolStripMenuItem.Text = "Program Modification Log"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(211, 6)
        '
        'mnuPurchase
        '
        Me.mnuPurchase.Name = "mnuPurchase"
        Me.mnuPurchase.Size = New System.Drawing.Size(214, 22)
        Me.mnuPurchase.Text = "Purchase Full Version"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(214, 22)
        Me.AboutToolStripMenuItem1.Text = "About"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.TextBox1)
        Me.GroupBox12.Controls.Add(Me.TextBox2)
        Me.GroupBox12.Controls.Add(Me.Label56)
        Me.GroupBox12.Controls.Add(Me.Label57)
        Me.GroupBox12.Controls.Add(Me.Label58)
        Me.GroupBox12.Controls.Add(Me.Label59)
        Me.GroupBox12.Controls.Add(Me.TextBox3)
        Me.GroupBox12.Controls.Add(Me.TextBox4)
        Me.GroupBox12.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(184, 135)
        Me.GroupBox12.TabIndex = 0
        Me.GroupBox12.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(6, 19)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 9
        Me.TextBox1.Tag = ""
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(6, 97)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 12
        Me.TextBox2.Tag = ""
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(112, 74)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(33, 13)
        Me.Label56.TabIndex = 15
        Me.Label56.Text = "Quart"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(112, 100)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(37, 13)
        Me.Label57.TabIndex = 16
        Me.Label57.Text = "Gallon"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(112, 48)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(25, 13)
        Me.Label58.TabIndex = 14
        Me.Label58.Text = "Pint"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(112, 22)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(64, 13)
        Me.Label59.TabIndex = 13
        Me.Label59.Text = "Fluid Ounce"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(6, 71)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.TabIndex = 11
        Me.TextBox3.Tag = ""
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(6, 45)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 20)
        Me.TextBox4.TabIndex = 10
        Me.TextBox4.Tag = ""
        '
        'lblTrial
        '
        Me.lblTrial.AutoSize = True
        Me.lblTrial.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrial.Location = New System.Drawing.Point(15, 379)
        Me.lblTrial.Name = "lblTrial"
        Me.lblTrial.Size = New System.Drawing.Size(49, 9)
        Me.lblTrial.TabIndex = 2
        Me.lblTrial.Text = "Trial Version"
        '
        'prcWebPage
        '
        Me.prcWebPage.StartInfo.Domain = ""
        Me.prcWebPage.StartInfo.FileName = "http://software-home.example/"
        Me.prcWebPage.StartInfo.LoadUserProfile = False
        Me.prcWebPage.StartInfo.Password = Nothing
        Me.prcWebPage.StartInfo.StandardErrorEncoding = Nothing
        Me.prcWebPage.StartInfo.StandardOutputEncoding = Nothing
        Me.prcWebPage.StartInfo.UserName = ""
        Me.prcWebPage.SynchronizingObject = Me
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(602, 390)
        Me.Controls.Add(Me.lblTrial)
        Me.Controls.Add(Me.TabFactsMain)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.Text = "Private Tier Software"
        Me.TabFactsMain.ResumeLayout(False)
        Me.tabLength.ResumeLayout(False)
        Me.tabLength.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tabMass.ResumeLayout(False)
        Me.tabMass.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.tabVolume_lq.ResumeLayout(False)
        Me.tabVolume_lq.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.tabVolume_dry.ResumeLayout(False)
        Me.tabVolume_dry.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.tabVolume_im.ResumeLayout(False)
        Me.tabVolume_im.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.TabVolume_cu.ResumeLayout(False)
        Me.TabVolume_cu.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.tabTemperature.ResumeLayout(False)
        Me.tabTemperature.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.tabComputer.ResumeLayout(False)
        Me.tabComputer.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.tabTime.ResumeLayout(False)
        Me.tabTime.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.tabVelocity.ResumeLayout(False)
        Me.tabVelocity.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.tabArea.ResumeLayout(False)
        Me.tabArea.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.tabCustom.ResumeLayout(False)
        Me.tabCustom.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
