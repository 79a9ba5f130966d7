' Registers the area units in a table and keeps every area text box in step when one of them is
' edited. Each unit hangs off one of two parents, SquareMeter or SquareFoot, with a factor for how
' many of that unit make one parent unit. ProcessText parses the edited box and stores the value
' against its parent. It then bridges to the other parent with CrossConvert, and PopulateFields
' rewrites every box from the parent values. Initialize must run before ProcessText, because the
' lookups search the table it fills.
Imports Def = UnitConversionTool.Definitions

Public Module Area


#Region " PROPERITIES "

    'Square unit Ratios
    Friend Const SquareFoot2SquareMeterFact As Double = 0.09290304

    'Expression Container
    Friend BoxArray As New List(Of TextBox)

    'Data Management
    Friend Table As New MeasureUnitTable
    Private FootInchesFeet As Double = 0
    Private FootInchesInches As Double = 0

#End Region


#Region " METHODS "

    ''' <summary>
    ''' Each factor is the count of the unit in one parent unit. For example, Hectare is 1/(10^4)
    ''' because one square metre is 0.0001 hectare, and Acre is 1/43560 because an acre is 43,560
    ''' square feet.
    ''' </summary>
    Friend Sub Initialize()

        With UnitConversionTool.Main

            'SquareMeter point
            AddMeasureUnit(Table, "Are", "SquareMeter", 1 / (10 ^ 2), .txtAre, PMC.Process, "Are", "Ares", "a", .lblAre)
            AddMeasureUnit(Table, "Hectare", "SquareMeter", 1 / (10 ^ 4), .txtHectare, PMC.Process, "Hectare", "Hectares", "ha", .lblHectare)
            AddMeasureUnit(Table, "SquareKilometre", "SquareMeter", 1 / (10 ^ 6), .txtSquareKilometre, PMC.Process, "Square Kilometre", "Square Kilometres", "km" & Def.Squared, .lblSquareKilometre, , True)
            AddMeasureUnit(Table, "SquareMegametre", "SquareMeter", 1 / (10 ^ 12), .txtSquareMegametre, PMC.Process, "Square Megametre", "Square Megametres", "Mm" & Def.Squared, .lblSquareMegametre)

            'Square Foot point
            AddMeasureUnit(Table, "SquareFoot", "SquareFoot", 1, .txtSquareFoot, PMC.Process, "Square Foot", "Square Feet", "ft" & Def.Squared, .lblSquareFoot, , True)
            AddMeasureUnit(Table, "SquareYard", "SquareFoot", 1 / 9, .txtSquareYard, PMC.Process, "Square Yard", "Square Yards", "yd" & Def.Squared, .lblSquareYard)
            AddMeasureUnit(Table, "SquarePerch", "SquareFoot", 1 / 272.25, .txtSquarePerch, PMC.Process, "Square Perch", "Square Perchs", "", .lblSquarePerch)
            AddMeasureUnit(Table, "Acre", "SquareFoot", 1 / 43560, .txtAcre, PMC.Process, "Acre", "Acres", "", .lblAcre)
            AddMeasureUnit(Table, "SquareMile", "SquareFoot", 1 / 27878400, .txtSquareMile, PMC.Process, "Square Mile", "SquareMiles", "mi" & Def.Squared, .lblSquareMile, , True)

            'SquareMetre point
            AddMeasureUnit(Table, "SquareMetre", "SquareMeter", 1, .txtSquareMetre, PMC.Process, "Square Metre", "Square Metre", "m" & Def.Squared, .lblSquareMetre, , True)

            'Square Inch point
            AddMeasureUnit(Table, "SquareInch", "SquareFoot", Foot2InchFact ^ 2, .txtSquareInch, PMC.Process, "Square Inch", "Square Inchs", "in" & Def.Squared, .lblSquareInch)

        End With

    End Sub

    Friend Sub ProcessText(ByRef txtBox As TextBox, ByRef MasterData As MeasureUnitTable)

        Dim Value As Double
        Dim ContentText As String = txtBox.Text
        Dim Identification As String = CType(txtBox.Tag, TagExtend).Identification

        ' When the text does not parse, nothing is stored or redrawn, so the other boxes keep
        ' their last values.
        If ValueText(ContentText, Value) Then

            ToParent(Table, CType(txtBox.Tag, TagExtend).Identification, Value, MasterData)

            'For Cross Unit Conversions
            CrossConvert(Value, txtBox, MasterData)

            PopulateFields(MasterData)

        End If

    End Sub

    Friend Sub PopulateFields(ByRef Master As MeasureUnitTable)

        ' PreProcess and Process units are converted straight from their parent. PostProcess
        ' units are filled in a second pass after them.
        For Each ListItem As MeasureUnit In Table.List
            ' The PreProcess/Process check keeps PostProcess units out of this pass. Every unit
            ' added in Initialize uses PMC.Process, so all of them are refilled here.
            If ListItem.ProcessMethod = PMC.PreProcess Or ListItem.ProcessMethod = PMC.Process Then
                PopulateField(ListItem, FromParent(Table, ListItem.Label, MasterData), "Dec")
            End If
        Next

        'For Those Units with a Special Routine
        For Each ListItem As MeasureUnit In Table.List
            If ListItem.ProcessMethod = PMC.PostProcess Then
                PopulatePostFields(ListItem, Master)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Only the two parents are bridged: an edit under SquareMeter recomputes SquareFoot, and an
    ''' edit under SquareFoot recomputes SquareMeter. For example, 10 square metres is scaled by
    ''' 1/0.09290304, giving about 107.64 square feet. A parent label outside the Select leaves the
    ''' other family unchanged.
    ''' </summary>
    Friend Sub CrossConvert(ByRef Value As Double, ByRef txtBox As TextBox, ByRef MasterData As MeasureUnitTable)

        ' 1) Populate PreValue Variables (This Parent & Grandparent values)
        Dim ContentText As String = txtBox.Text
        Dim Identification As String = CType(txtBox.Tag, TagExtend).Identification
        Dim MyParent As String = ""
        Dim GrandParent As Double = 0
        MyParent = GetParentLabel(Identification, Table)

        Select Case MyParent
            Case "SquareMeter"
                SetValue("SquareFoot", MasterData, SquareMeter2SquareFoot(GetValue("SquareMeter", MasterData)))

            Case "SquareFoot"
                SetValue("SquareMeter", MasterData, SquareFoot2SquareMeter(GetValue("SquareFoot", MasterData)))

        End Select

    End Sub

    ''' <summary>
    ''' Only the two foot-and-inches labels are handled. Any other PostProcess unit is left as it is.
    ''' </summary>
    Private Sub PopulatePostFields(ByRef Unit As MeasureUnit, ByRef MasterData As MeasureUnitTable)

        Select Case Unit.Label
            Case "FootInchesFeet"
                PopulateField(Unit, FootInchesFeet, "Dec")
            Case "FootInchesInches"
                PopulateField(Unit, FootInchesInches, "Dec")
        End Select

    End Sub


#End Region


#Region " FUNCTIONS "

    ''' <summary>
    ''' Scales square feet by the 0.09290304 square metres that each one contains.
    ''' </summary>
    Private Function SquareFoot2SquareMeter(ByVal Input As Double) As Double

        Return DirectConversion(Input, SquareFoot2SquareMeterFact)

    End Function

    Private Function SquareMeter2SquareFoot(ByVal Input As Double) As Double

        Return DirectConversion(Input, 1 / SquareFoot2SquareMeterFact)

    End Function

#End Region

End Module
