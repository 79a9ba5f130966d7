' Length conversion for the form's text boxes: each unit is registered with a parent (Meter or
' Foot) and a factor, and an edit in one box is validated, stored against its parent, bridged
' across to the other parent, and then every box is refilled. ProcessText drives the steps in a
' fixed order: ToParent, then CrossConvert, then PopulateFields. The feet-and-inches pair is not
' converted through the table. Its two halves are kept in private fields that CrossConvert writes
' and PopulatePostFields reads.
Option Explicit On
Option Infer Off
Option Strict On

Imports System.Math

Public Module Length
#Region "Constants"
    ''' <summary>
    ''' International foot in metres; the metre and foot families are bridged only through this
    ''' factor and its reciprocal.
    ''' </summary>
    Friend Const Foot2MeterFact As Double = 0.3048
    Friend Const Yard2FootFact As Double = 3
    Friend Const Foot2InchFact As Double = 12
    Friend Const Mile2FootFact As Double = 5280
#End Region
#Region "Properties"
    Friend BoxArray As New List(Of TextBox)
    ''' <summary>
    ''' Every length unit registered by Initialize; the other routines find entries here by their
    ''' label string.
    ''' </summary>
    Friend Table As New MeasureUnitTable ' Measure Unit Table
#End Region

#Region "Conversion Routines"
#Region "Initialize Data"
    ''' <summary>
    ''' The factor is how many of the unit make one parent, e.g. 1 m = 1000 mm and 1 ft = 1/3 yd.
    ''' PMC.PreProcess marks a parent, Process a unit derived from it, and PostProcess the
    ''' feet-and-inches pair. That pair's factor 0 and parent "FootInches" keep it out of the table
    ''' conversion.
    ''' </summary>
    Friend Sub Initialize()
        AddMeasureUnit(Table, "Milimeter", "Meter", 1000, Main.txtMilimeter, PMC.Process, "Milimeter", "Milimeters", "mm", Main.lblMillimeter, "", True) ' -- Milimeter
        AddMeasureUnit(Table, "Centimeter", "Meter", 100, Main.txtCentimeter, PMC.Process, "Centimeter", "Centimeters", "cm", Main.lblCentimeter, "", True) ' -- Centimeter
        AddMeasureUnit(Table, "Meter", "Meter", 1, Main.txtMeter, PMC.PreProcess, "Meter", "Meters", "m", Main.lblMeter, "", True) ' -- Meter
        ' 1/1000 km per metre, so a Meter value of 2500 shows as 2.5 km.
        AddMeasureUnit(Table, "Kilometer", "Meter", 1 / 1000.0#, Main.txtKilometer, PMC.Process, "Kilometer", "Kilometer", "km", Main.lblKilometer, "", True) ' -- Kilometer
        AddMeasureUnit(Table, "Foot", "Foot", 1, Main.txtFoot, PMC.PreProcess, "Foot", "Feet", "ft", Main.lblFoot, "", True) ' -- Foot
        AddMeasureUnit(Table, "Inch", "Foot", Foot2InchFact, Main.txtInch, PMC.Process, "Inch", "Inches", "in", Main.lblInch, "", True) ' -- Inches
        AddMeasureUnit(Table, "Yard", "Foot", 1 / Yard2FootFact, Main.txtYard, PMC.Process, "Yard", "Yards", "yd", Main.lblYard, "", True) ' -- Yards
        AddMeasureUnit(Table, "Mile", "Foot", 1 / Mile2FootFact, Main.txtMile, PMC.Process, "Mile", "Miles", "mi", Main.lblMile, "", True) ' -- Mile
        ' AU and light-year factors are the reciprocals of their lengths in metres, so both
        ' factors are very small.
        AddMeasureUnit(Table, "AU", "Meter", 1 / 149600000000.0#, Main.txtAU, PMC.Process, "AU", "AUs", "", Main.lblAU, "", False) ' -- Au
        AddMeasureUnit(Table, "LightYear", "Meter", 1 / 9461000000000000.0#, Main.txtLightYear, PMC.Process, "Light Year", "Light Years", "", Main.lblLightYear, "", False) ' -- Light Year
        ' 12 in per foot × 1000 thou per inch gives 12000 thou per foot, while furlong, league and
        ' fathom are 660, 15840 and 6 ft long.
        AddMeasureUnit(Table, "Thou", "Foot", 12000, Main.txtThou, PMC.Process, "Thou", "Thous", "mil", Main.lblThou, "", False) ' -- Thou
        AddMeasureUnit(Table, "Furlong", "Foot", 1 / 660.0#, Main.txtFurlong, PMC.Process, "Furlong", "Furlongs", "", Main.lblFurlong, "", False) ' -- Furlong
        AddMeasureUnit(Table, "League", "Foot", 1 / 15840.0#, Main.txtLeague, PMC.Process, "League", "Leagues", "", Main.lblLeague, "", False) ' -- League
        AddMeasureUnit(Table, "Fathom", "Foot", 1 / 6.0#, Main.txtFathom, PMC.Process, "Fathom", "Fathoms", "", Main.lblFathom, "", False) ' -- Fathom
        AddMeasureUnit(Table, "FootInchesFeet", "FootInches", 0, Main.txtFootInchesFeet, PMC.PostProcess, "Foot", "Feet", "", Main.lblFootInchesFeet, "FootInches", False) ' -- FootInchesFeet
        AddMeasureUnit(Table, "FootInchesInches", "FootInches", 0, Main.txtFootInchesInches, PMC.PostProcess, "Inch", "Inches", "", Main.lblFootInchesInches, "FootInches", False) ' -- FootInchesInches
    End Sub
#End Region
#Region "Process Text"
    ''' <summary>
    ''' Does nothing unless ValueText accepts the text, so a rejected entry leaves every box
    ''' unchanged.
    ''' </summary>
    Friend Sub ProcessText(ByRef txtBox As TextBox, ByRef MasterData As MeasureUnitTable)
        Dim stLabel As String
        Dim stValue As String = txtBox.Text
        stLabel = CType(txtBox.Tag, TagExtend).Identification
        Dim dValue As Double
        ' Validation
        If ValueText(stValue, dValue) Then
            ' CrossConvert reads the Meter and Foot entries of MasterData, so it must follow
            ' ToParent; PopulateFields then redraws every box from those entries.
            ToParent(Table, CType(txtBox.Tag, TagExtend).Identification, dValue, MasterData)
            CrossConvert(dValue, txtBox, MasterData)
            PopulateFields(MasterData)
        End If
    End Sub
#End Region
#Region "Populate Fields"
    ''' <summary>
    ''' Units with a table factor are shown through FromParent from their parent's value, and the
    ''' feet-and-inches pair is filled afterwards from the cached halves.
    ''' </summary>
    Friend Sub PopulateFields(ByRef Master As MeasureUnitTable) ' -- Length
        ' Calculate all values and populate fields
        For Each lenunit As MeasureUnit In Table.List.Where(Function(itm) itm.ProcessMethod = PMC.PreProcess Or itm.ProcessMethod = PMC.Process)
            PopulateField(lenunit, FromParent(Table, lenunit.Label, MasterData), "Dec")
        Next
        For Each lenunit As MeasureUnit In Table.List.Where(Function(itm) itm.ProcessMethod = PMC.PostProcess)
            PopulatePostFields(lenunit, Master)
        Next
    End Sub
#End Region
#Region "Cross Conversion"
    ''' <summary>
    ''' The two halves of the feet-and-inches display persist between edits. Editing one half keeps
    ''' the other half's last value.
    ''' </summary>
    Private FootInchesFeet As Double = 0
    Private FootInchesInches As Double = 0
    Friend Sub CrossConvert(ByRef Value As Double, ByRef txtBox As TextBox, ByRef MasterData As MeasureUnitTable)
        Dim stValue As String = txtBox.Text
        Dim stLabel As String = CType(txtBox.Tag, TagExtend).Identification
        Dim stLabelParent As String = ""
        Dim dFoot As Double = 0
        stLabelParent = GetParentLabel(stLabel, Table)
        ' The parent of the edited unit decides which way to bridge. Either parent's update also
        ' re-splits the foot value into whole feet and inches.
        Select Case stLabelParent
            Case "Meter" ' -- Meter to Foot
                SetValue("Foot", MasterData, Meter2Foot(GetValue("Meter", MasterData))) ' Set Foot value from updated Meter
                ' For example, 5.75 ft splits into 5 ft and 9 in.
                FootInchesFeet = FeetOnly(GetValue("Foot", MasterData))
                FootInchesInches = InchesOnly(GetValue("Foot", MasterData))
            Case "Foot" ' -- Foot to Meter
                SetValue("Meter", MasterData, Foot2Meter(GetValue("Foot", MasterData))) ' Set meter value from updated foot
                FootInchesFeet = FeetOnly(GetValue("Foot", MasterData))
                FootInchesInches = InchesOnly(GetValue("Foot", MasterData))
            ' Only the edited half is replaced. With 5 ft cached and 6 typed as inches, the foot
            ' value becomes 5 + 6/12 = 5.5, and the metre value is then derived from it.
            Case "FootInches"
                If stLabel = "FootInchesFeet" Then
                    FootInchesFeet = Value
                ElseIf stLabel = "FootInchesInches" Then
                    FootInchesInches = Value
                End If
                dFoot = FootInchesFeet + FootInchesInches / Foot2InchFact
                SetValue("Foot", MasterData, dFoot)
                SetValue("Meter", MasterData, Foot2Meter(GetValue("Foot", MasterData))) ' Set meter value from updated foot
        End Select
    End Sub

    ''' <summary>
    ''' Writes the cached halves rather than table values, because these rows have factor 0.
    ''' </summary>
    Private Sub PopulatePostFields(ByRef Unit As MeasureUnit, ByRef MasterData As MeasureUnitTable)
        ' Calculate all values and populate fields
        Select Case Unit.Label
            Case "FootInchesFeet"
                PopulateField(Unit, FootInchesFeet, "Dec")
            Case "FootInchesInches"
                PopulateField(Unit, FootInchesInches, "Dec")
        End Select
    End Sub
#End Region
#Region "Direct Conversion Functions"
    Private Function Foot2Meter(ByVal Input As Double) As Double ' Foot To Meter conversion
        Return DirectConversion(Input, Foot2MeterFact)
    End Function

    Private Function Meter2Foot(ByVal Input As Double) As Double ' Meter to Foot Conversion
        ' The reciprocal factor of about 3.2808 ft per metre keeps both directions tied to the one
        ' constant.
        Return DirectConversion(Input, 1 / Foot2MeterFact) ' 3.2808
    End Function
#End Region
#Region "Feet and Inches"
    ''' <summary>
    ''' Floor rounds toward negative infinity, so −1.25 ft gives −2 here and 9 in from InchesOnly.
    ''' </summary>
    Private Function FeetOnly(Feet As Double) As Double
        Return Math.Floor(Feet)
    End Function
    Private Function InchesOnly(Feet As Double) As Double
        ' Rounding to 13 decimals trims binary fraction noise left by subtracting the floor and
        ' multiplying by 12.
        Return Math.Round((Feet - Math.Floor(Feet)) * Foot2InchFact, 13)
    End Function
#End Region


#End Region
End Module
