' Shared global state for the program: an ExpiredMilkClass object, the master unit table, tab
' settings, a timer, focus colours and numeric constants, all as module fields.
' InitializeMasterVars fills MasterData through one AddMeasureUnit call per unit and binds each
' unit to a text box and a label on the Main form. Until that routine runs, MasterData keeps its
' freshly constructed, empty lists unless other code fills them.
Imports ScreenAssist
Friend Module Definitions
    ''' <summary>
    ''' Built by the module's field initialisers on first use of Definitions, taking its application
    ''' details from My.Application.Info.
    ''' </summary>
    Friend ExpiredMilk As New ExpiredMilkClass(My.Application.Info, ExpiredMilkClass.Product.UnitConversionTool, False, #8/17/2010#, 3)
    Friend MasterData As New MeasureUnitTable
    ''' <summary>
    ''' Starts empty, and no code in this module adds to it.
    ''' </summary>
    Friend TabSettings As New List(Of TabSettingClass)
    Friend StartTime As New TimerMonitor

    ''' <summary>
    ''' The window colour marks a box that has focus and light steel blue marks one that lost it;
    ''' these are plain fields, so assigning either changes the colour for every later use.
    ''' </summary>
    Friend clrBoxHasFocus As Color = SystemColors.Window
    Friend clrBoxHasLostFocus As Color = Color.LightSteelBlue

    ''' <summary>
    ''' Plain multipliers: 1500 times Kilo gives 1.5.
    ''' </summary>
    Friend Const Kilo As Double = 0.001
    Friend Const Centi As Double = 1000
    Friend Const Milli As Double = 10000
    ''' <summary>
    ''' Chr maps through the system ANSI code page, so the characters produced for 178 and 179
    ''' depend on that code page.
    ''' </summary>
    Friend Squared As String = Chr(178)
    Friend Cubed As String = Chr(179)

    '----------------------------------------------

    Friend Sub InitializeMasterVars()

        '----------------------------  Start Listing input/target screen vars  ------------------

        AddMeasureUnit(MasterData, "Meter", "Meter", 1, Main.txtMeter, PMC.PreProcess, "Meter", "", "m", Main.lblBit, "", False)
        ' Each call reaches a control on Main through the form's default instance. Every call
        ' passes 1, PMC.PreProcess, an empty string and False in the same positions.
        AddMeasureUnit(MasterData, "Foot", "Foot", 1, Main.txtFoot, PMC.PreProcess, "Foot", "", "ft", Main.lblBit, "", False)
        ' Kilometer and Mile reuse the Meter and Foot text boxes, and Hour reuses Minute's, so one
        ' box serves each pair.
        AddMeasureUnit(MasterData, "Kilometer", "Kilometer", 1, Main.txtMeter, PMC.PreProcess, "Meter", "", "km", Main.lblBit, "", False)
        AddMeasureUnit(MasterData, "Mile", "Mile", 1, Main.txtFoot, PMC.PreProcess, "Foot", "", "mi", Main.lblBit, "", False)
        AddMeasureUnit(MasterData, "Minute", "Minute", 1, Main.txtMinute, PMC.PreProcess, "Minute", "", "m", Main.lblBit, "", False)
        AddMeasureUnit(MasterData, "Hour", "Hour", 1, Main.txtMinute, PMC.PreProcess, "Minute", "", "h", Main.lblBit, "", False)
        AddMeasureUnit(MasterData, "Bit", "Bit", 1, Main.txtBit, PMC.PreProcess, "Bit", "", "b", Main.lblBit, "", False)
        AddMeasureUnit(MasterData, "Decimal", "Decimal", 1, Main.txtBit, PMC.PreProcess, "Decimal", "", "d", Main.lblBit, "", False)
        AddMeasureUnit(MasterData, "Celsius", "Celsius", 1, Main.txtCelsius, PMC.PreProcess, "Celsius", "", "C", Main.lblBit, "", False)
        AddMeasureUnit(MasterData, "Kelvin", "Kelvin", 1, Main.txtKelvin, PMC.PreProcess, "Kelvin", "", "K", Main.lblBit, "", False)
        AddMeasureUnit(MasterData, "Fahrenheit", "Fahrenheit", 1, Main.txtFahrenheit, PMC.PreProcess, "Fahrenheit", "", "F", Main.lblBit, "", False)
        AddMeasureUnit(MasterData, "Rankine", "Rankine", 1, Main.txtFahrenheit, PMC.PreProcess, "Rankine", "", "R", Main.lblBit, "", False)
        AddMeasureUnit(MasterData, "Gram", "Gram", 1, Main.txtGram, PMC.PreProcess, "Gram", "", "g", Main.lblBit, "", False)
        AddMeasureUnit(MasterData, "Pound", "Pound", 1, Main.txtPound, PMC.PreProcess, "Pound", "", "lb", Main.lblBit, "", False)
        AddMeasureUnit(MasterData, "Liter", "Liter", 1, Main.txtLiter_lq, PMC.PreProcess, "Liter", "", "L", Main.lblBit, "", False)
        ' The gallon entries pass an empty abbreviation. Gallon_lq binds to txtCup_lq, while the
        ' other gallon entries and both per-hour entries bind to txtBushel_dry.
        AddMeasureUnit(MasterData, "Gallon_lq", "Gallon_lq", 1, Main.txtCup_lq, PMC.PreProcess, "Gallon", "", "", Main.lblBit, "", False)
        AddMeasureUnit(MasterData, "Gallon_dry", "Gallon_dry", 1, Main.txtBushel_dry, PMC.PreProcess, "Gallon", "", "", Main.lblBit, "", False)
        AddMeasureUnit(MasterData, "Gallon_im", "Gallon_im", 1, Main.txtBushel_dry, PMC.PreProcess, "Gallon", "", "", Main.lblBit, "", False)
        AddMeasureUnit(MasterData, "Gallon_cu", "Gallon_cu", 1, Main.txtBushel_dry, PMC.PreProcess, "Gallon", "", "", Main.lblBit, "", False)
        ' This entry and SquareMeter are the only ones that fill the plural label position; all
        ' others pass an empty string there.
        AddMeasureUnit(MasterData, "MetersPerHour", "MetersPerHour", 1, Main.txtBushel_dry, PMC.PreProcess, "Meter / Hour", "Meters / Hour", "m/hr", Main.lblBit, "", False)
        AddMeasureUnit(MasterData, "FootPerHour", "FootPerHour", 1, Main.txtBushel_dry, PMC.PreProcess, "Gallon", "", "f/hr", Main.lblBit, "", False)
        ' The square units pass their own labels instead of lblBit, which every earlier entry
        ' uses.
        AddMeasureUnit(MasterData, "SquareMeter", "SquareMeter", 1, Main.txtMeter, PMC.PreProcess, "Square Metre", "Square Metre", "m", Main.lblSquareMetre, "", False)
        AddMeasureUnit(MasterData, "SquareFoot", "SquareFoot", 1, Main.txtFoot, PMC.PreProcess, "SquareFoot", "", "f", Main.lblSquareFoot, "", False)
        ' All four custom entries share txtCustRatio1. Ratio and value 1 use lblCustRatio1, and
        ' ratio and value 2 use lblCustRatio2.
        AddMeasureUnit(MasterData, "CustRatio1", "CustRatio1", 1, Main.txtCustRatio1, PMC.PreProcess, "CustomRatio1", "", "", Main.lblCustRatio1, "", False)
        AddMeasureUnit(MasterData, "CustRatio2", "CustRatio2", 1, Main.txtCustRatio1, PMC.PreProcess, "CustomRatio2", "", "", Main.lblCustRatio2, "", False)
        AddMeasureUnit(MasterData, "CustValue1", "CustValue1", 1, Main.txtCustRatio1, PMC.PreProcess, "CustomValue1", "", "", Main.lblCustRatio1, "", False)
        AddMeasureUnit(MasterData, "CustValue2", "CustValue2", 1, Main.txtCustRatio1, PMC.PreProcess, "CustomValue2", "", "", Main.lblCustRatio2, "", False)

        '----------------------------  End Listing input/target screen vars  ------------------

    End Sub

End Module
