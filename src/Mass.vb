' Mass conversion, built the same way as length: units hang off a Gram or Pound parent with a
' per-parent factor. ProcessText validates the edit, stores it against its parent, bridges grams
' and pounds in CrossConvert, and then refreshes every box. No unit is registered as PostProcess,
' so only the table-converted rows are displayed.
Option Explicit On
Option Infer Off
Option Strict On

Public Module Mass
#Region "Constants"
    ''' <summary>
    ''' Grams in one international pound; the metric and imperial families are linked only through
    ''' this factor.
    ''' </summary>
    Private Const Pound2GrammesFact As Double = 453.59237
#End Region
#Region "Properties"
    Friend Table As New MeasureUnitTable ' Measure Unit Table
#End Region

#Region "Conversion Routines"
#Region "Initialize Data"
    ''' <summary>
    ''' Gram and Pound are the parents. Each factor is how many of the unit make one parent, e.g.
    ''' 0.001 kg per gram and 16 oz per pound.
    ''' </summary>
    Friend Sub Initialize()
        AddMeasureUnit(Table, "Gram", "Gram", 1, Main.txtGram, PMC.PreProcess, "Gram", "Grams", "g", Main.lblGram, "", False) ' -- Gram
        AddMeasureUnit(Table, "Kilogram", "Gram", 0.001, Main.txtKilogram, PMC.Process, "Kilogram", "Kilograms", "kg", Main.lblKilogram, "", True) ' -- Kilogram
        AddMeasureUnit(Table, "MetricTon", "Gram", 0.000001, Main.txtMetricTon, PMC.Process, "Metric Ton", "Metric Tons", "tonne", Main.lblMetricTon, "", False) ' -- tonne
        AddMeasureUnit(Table, "Pound", "Pound", 1, Main.txtPound, PMC.PreProcess, "Pound", "Pounds", "lb", Main.lblPound, "", True) ' -- Pound
        AddMeasureUnit(Table, "Ounce", "Pound", 16, Main.txtOunce, PMC.Process, "Ounce", "Ounces", "oz", Main.lblOunce, "", False) ' -- Ounce
        AddMeasureUnit(Table, "ShortTon", "Pound", 0.0005, Main.txtShortTon, PMC.Process, "Short Ton", "Short Tons", "", Main.lblShortTon, "", False) ' -- Short Ton
        ' Long ton is 1/2240 per pound, stone is 1/14, and short ton (line above) is 1/2000.
        AddMeasureUnit(Table, "LongTon", "Pound", 0.0004464285714285714, Main.txtLongTon, PMC.Process, "Long Ton", "Long Tons", "t", Main.lblLongTon, "", False) ' -- Long Ton
        AddMeasureUnit(Table, "Stone", "Pound", 0.07142857142857142, Main.txtStone, PMC.Process, "Stone", "Stones", "st", Main.lblStone, "", False) ' -- Stone
    End Sub
#End Region
#Region "Process Text"
    ''' <summary>
    ''' Follows the same order as length: validate, store against the parent, bridge the other
    ''' parent, and then redraw all boxes.
    ''' </summary>
    Friend Sub ProcessText(ByRef txtBox As TextBox, ByRef MasterData As MeasureUnitTable)
        Dim stLabel As String
        Dim stValue As String = txtBox.Text
        stLabel = CType(txtBox.Tag, TagExtend).Identification
        Dim dValue As Double
        ' Validation
        If ValueText(stValue, dValue) Then
            ToParent(Table, CType(txtBox.Tag, TagExtend).Identification, dValue, MasterData)
            CrossConvert(dValue, txtBox, MasterData)
            PopulateFields(MasterData)
        End If
    End Sub
#End Region
#Region "Populate Fields"
    ''' <summary>
    ''' Each Gram- or Pound-family unit is redrawn from its parent value in MasterData.
    ''' </summary>
    Friend Sub PopulateFields(ByRef Master As MeasureUnitTable) ' -- Mass
        ' Calculate all values and populate fields
        For Each massUnit As MeasureUnit In Table.List.Where(Function(itm) itm.ProcessMethod = PMC.PreProcess Or itm.ProcessMethod = PMC.Process)
            PopulateField(massUnit, FromParent(Table, massUnit.Label, MasterData), "Dec")
        Next
        For Each massUnit As MeasureUnit In Table.List.Where(Function(itm) itm.ProcessMethod = PMC.PostProcess)
        Next
    End Sub
#End Region
#Region "Cross Conversion"
    ''' <summary>
    ''' Only the parent opposite the edit is recomputed. An edit under Pound sets Gram, e.g. 2 lb
    ''' with factor 453.59237 gives 907.18474 g.
    ''' </summary>
    Friend Sub CrossConvert(ByRef Value As Double, ByRef txtBox As TextBox, ByRef MasterData As MeasureUnitTable)
        Dim stValue As String = txtBox.Text
        Dim stLabel As String = CType(txtBox.Tag, TagExtend).Identification
        Dim stLabelParent As String = ""
        stLabelParent = GetParentLabel(stLabel, Table)
        Select Case stLabelParent
            Case "Pound" ' -- Pound to Gram
                SetValue("Gram", MasterData, Pound2Gram(GetValue("Pound", MasterData))) ' Set gram value 
            Case "Gram" ' -- gram to Pound
                SetValue("Pound", MasterData, Gram2Pound(GetValue("Gram", MasterData))) ' Set Pound value from updated gram
        End Select
    End Sub
#End Region
#Region "Direct Conversion Functions"
    Private Function Pound2Gram(ByVal Input As Double) As Double ' Pound To Gram conversion
        Return DirectConversion(Input, Pound2GrammesFact)
    End Function

    Private Function Gram2Pound(ByVal Input As Double) As Double ' Gram to Pound conversion
        ' Uses the reciprocal of the same constant, so a gram-to-pound-to-gram round trip returns
        ' the start value up to floating-point error.
        Return DirectConversion(Input, 1 / Pound2GrammesFact)
    End Function
#End Region

#End Region
End Module
