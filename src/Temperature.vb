''' <summary>
''' Converts a temperature typed into one of four text boxes into Celsius, Kelvin, Fahrenheit and
''' Rankine. Initialize registers each box as a row of the module's Table. When a box is validated,
''' ProcessText parses its text and stores the value through ToParent in the shared MasterData
''' table. CrossConvert then derives the other three scales from that stored value, and
''' PopulateFields writes the PreProcess and Process rows back to their boxes in decimal form.
''' Initialize must run before ProcessText, because the rows that ProcessText and PopulateFields
''' walk come from it.
''' </summary>
Public Module Temperature
#Region "Measurement"
#Region "Constant Variables"
    ''' <summary>
    ''' Negated Kelvin offset, so that Kelvin2Celsius undoes Celsius2Kelvin: 373.15 K with this
    ''' offset gives 100 C.
    ''' </summary>
    Private Const Celsius2KelvinOff As Double = -273.15
    ''' <summary>
    ''' Negated Rankine offset for Rankine2Farenhight: 671.67 R with this offset gives 212 F.
    ''' </summary>
    Private Const Farenhight2RankineOff As Double = -459.66999999999996
#End Region '/Constant Variables
#Region "Master Table"
    Friend Table As New MeasureUnitTable
#End Region 'Master Table
#End Region ' /Measurement

#Region "Initialize"
    Friend Sub Initialize()
        ' Every temperature row has factor 1 and is PreProcess. The table therefore holds each
        ' scale unscaled, and the offsets between scales are applied only in CrossConvert.
        AddMeasureUnit(Table, "Celsius", "Celsius", 1, Main.txtCelsius, PMC.PreProcess, "Celsius", "Celsius", "C", Main.lblCelsius, , True)
        AddMeasureUnit(Table, "Kelvin", "Kelvin", 1, Main.txtKelvin, PMC.PreProcess, "Kelvin", "Kelvin", "K", Main.lblKelvin)
        AddMeasureUnit(Table, "Fahrenheit", "Fahrenheit", 1, Main.txtFahrenheit, PMC.PreProcess, "Fahrenheit", "Fahrenheit", "F", Main.lblFahrenheit, , True)
        AddMeasureUnit(Table, "Rankine", "Rankine", 1, Main.txtRankine, PMC.PreProcess, "Rankine", "Rankine", "R", Main.lblRankine)
    End Sub
#End Region '/Initialize
#Region "Text Processing"
#Region "On Validated"
    Friend Sub ProcessText(ByRef txtBox As TextBox, ByRef MasterData As MeasureUnitTable)
        Dim InValue As String = txtBox.Text
        Dim ID As String = DirectCast(txtBox.Tag, TagExtend).Identification
        Dim Value As Double
        ' If ValueText rejects the text, MasterData and every box are left unchanged.
        If ValueText(InValue, Value) Then
            'Update MasterData
            ToParent(Table, DirectCast(txtBox.Tag, TagExtend).Identification, Value, MasterData)
            ' Order matters here. CrossConvert reads the value that ToParent has just stored in
            ' MasterData, and PopulateFields must come last so the boxes show the recomputed
            ' values.
            CrossConvert(Value, txtBox, MasterData)
            PopulateFields(MasterData)
        End If
    End Sub
#End Region '/On Validated
#Region "Populate"
    Friend Sub PopulateFields(ByRef Master As MeasureUnitTable)
        For Each MeasureUnit In Table.List
            ' Only PreProcess and Process rows are filled from the table here.
            If MeasureUnit.ProcessMethod = PMC.PreProcess Or MeasureUnit.ProcessMethod = PMC.Process Then
                PopulateField(MeasureUnit, FromParent(Table, MeasureUnit.Label, MasterData), "Dec")
            End If
        Next MeasureUnit
        For Each MeasureUnit In Table.List
            If MeasureUnit.ProcessMethod = PMC.PostProcess Then
            End If
        Next MeasureUnit
    End Sub
#End Region '/Populate
#Region "Cross Convert"
    Friend Sub CrossConvert(ByRef Value As Double, ByRef txtBox As TextBox, ByRef MasterData As MeasureUnitTable)
        Dim InValue As String = txtBox.Text
        Dim ID As String = DirectCast(txtBox.Tag, TagExtend).Identification
        Dim Label As String = ""
        ' The edited box's ID is mapped to its parent label, which here equals the unit name, to
        ' choose the conversion chain.
        Label = GetParentLabel(ID, Table)
        ' Each branch reads values written earlier in the same branch, so Rankine always comes
        ' from Fahrenheit and Kelvin from Celsius. For example, Celsius 100 gives Kelvin 373.15,
        ' then Fahrenheit 212, then Rankine 671.67.
        Select Case Label
            Case "Celsius"
                SetValue("Kelvin", MasterData, Celsius2Kelvin(GetValue("Celsius", MasterData)))
                SetValue("Fahrenheit", MasterData, Celsius2Farenhight(GetValue("Celsius", MasterData)))
                SetValue("Rankine", MasterData, Farenhight2Rankine(GetValue("Fahrenheit", MasterData)))
            Case "Kelvin"
                SetValue("Celsius", MasterData, Kelvin2Celsius(GetValue("Kelvin", MasterData)))
                SetValue("Fahrenheit", MasterData, Celsius2Farenhight(GetValue("Celsius", MasterData)))
                SetValue("Rankine", MasterData, Farenhight2Rankine(GetValue("Fahrenheit", MasterData)))
            Case "Fahrenheit"
                SetValue("Celsius", MasterData, Farenhight2Celsius(GetValue("Fahrenheit", MasterData)))
                SetValue("Kelvin", MasterData, Celsius2Kelvin(GetValue("Celsius", MasterData)))
                SetValue("Rankine", MasterData, Farenhight2Rankine(GetValue("Fahrenheit", MasterData)))
            Case "Rankine"
                ' Rankine is first turned into Fahrenheit, and the other two scales follow from
                ' that: 0 R gives -459.67 F, -273.15 C and 0 K.
                SetValue("Fahrenheit", MasterData, Rankine2Farenhight(GetValue("Rankine", MasterData)))
                SetValue("Celsius", MasterData, Farenhight2Celsius(GetValue("Fahrenheit", MasterData)))
                SetValue("Kelvin", MasterData, Celsius2Kelvin(GetValue("Celsius", MasterData)))
        End Select
    End Sub
#End Region '/Cross Convert
#Region "Helper Calculation Methods"
#Region "Kelvin / Celsius"
    Private Function Celsius2Kelvin(ByVal Input As Double) As Double
        ' This uses the positive offset 273.15, while Kelvin2Celsius uses the negated constant.
        Return DirectOffset(Input, 273.15)
    End Function
    Private Function Kelvin2Celsius(ByVal Input As Double) As Double
        Return DirectOffset(Input, Celsius2KelvinOff)
    End Function
#End Region
#Region "Farenhight"
    Private Function Celsius2Farenhight(ByVal Input As Double) As Double
        ' Scales and shifts: 100 C gives 212 F, and -40 C gives -40 F.
        Return (Input * 1.8 + 32)
    End Function
    Private Function Farenhight2Celsius(ByVal Input As Double) As Double
        ' Inverse of Celsius2Farenhight: 212 F gives 100 C.
        Return (Input - 32) / 1.8
    End Function
    Private Function Farenhight2Rankine(ByVal Input As Double) As Double
        Return DirectOffset(Input, 459.66999999999996)
    End Function
    Private Function Rankine2Farenhight(ByVal Input As Double) As Double
        Return DirectOffset(Input, Farenhight2RankineOff)
    End Function
#End Region '/Farenhight
#End Region '/Helper Calculations
#End Region
End Module '/Temperature
