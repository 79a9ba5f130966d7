''' <summary>
''' Keeps a table of volume units, each tied to a parent unit by a factor, and keeps the boxes on
''' the main form in step when one of them is edited. Initialize registers the units with their
''' textbox, label and factor into the shared Table, and must run before the other methods here.
''' When a box changes, ProcessText parses it, stores the value under the unit's parent in
''' MasterData, and has CrossConvert derive the other parents (liter and the three gallon kinds)
''' from it. PopulateFields then rewrites each registered box from its parent's stored value, and
''' liters act as the hub for every gallon conversion.
''' </summary>
Public Module Volume

#Region "Declarations"

    ''' <summary>
    ''' Liters in one gallon of each kind: the Liters2Gallons functions divide by these and the
    ''' Gallons2Liters functions multiply by them, despite the constant names.
    ''' </summary>
    Const Liters2Gallons_lqFact As Double = 3.785411784
    Const Liters2Gallons_dryFact As Double = 4.40488377486
    Const Liters2Gallons_imFact As Double = 4.54609
    ''' <summary>
    ''' Cubic inches per liter, used as the factor of every cubic-inch unit below.
    ''' </summary>
    Const LitersCubicInchesFact As Double = 61.0237440947323

    ''' <summary>
    ''' The dry-barrel factors in Initialize equal 1/115.6 = 0.00865051903..., the reciprocal of
    ''' this value.
    ''' </summary>
    Const USDryBarrel21Liter As Double = 115.6 'US dry barrel = 115.6 Liters

#End Region

    ''' <summary>
    ''' Shared registry filled by Initialize; ProcessText, PopulateFields and CrossConvert all look
    ''' units up here by label.
    ''' </summary>
    Friend Table As New MeasureUnitTable

    ''' <summary>
    ''' Registers every unit in four groups (liquid, dry, imperial, cubic); each call gives the
    ''' unit's label, its parent label, how many of the unit make one parent unit, its textbox,
    ''' process method, names, abbreviation and label control.
    ''' </summary>
    Friend Sub Initialize()

        ' Each group repeats a liter row parented by "Liter", so all four liter boxes share one
        ' stored liter value.
        AddMeasureUnit(Table, "Liter_lq", "Liter", 1, My.Forms.Main.txtLiter_lq, PMC.PreProcess, "Liter", "Liters", "L", My.Forms.Main.lblLiter_lq, "", True)
        ' Factors count units per parent unit, e.g. 1000 mL per liter and, on the next line, 128
        ' fluid ounces per US liquid gallon.
        AddMeasureUnit(Table, "Milliliter_lq", "Liter", 1000, My.Forms.Main.txtMililiter_lq, PMC.Process, "Milliliter", "Milliliters", "mL", My.Forms.Main.lblMilliliter_lq, "", False)
        AddMeasureUnit(Table, "FluidOunce_lq", "Gallon_lq", 128, My.Forms.Main.txtFluidOunce_lq, PMC.Process, "Ounce", "Ounces", "us fl oz", My.Forms.Main.lblFluidOunce_lq, "", False)
        AddMeasureUnit(Table, "Pint_lq", "Gallon_lq", 8, My.Forms.Main.txtPint_lq, PMC.Process, "Pint", "Pints", "us fl pt", My.Forms.Main.lblPint_lq, "", False)
        AddMeasureUnit(Table, "Quart_lq", "Gallon_lq", 4, My.Forms.Main.txtQuart_lq, PMC.Process, "Quart", "Quarts", "us fl qt", My.Forms.Main.lblQuart_lq, "", False)
        AddMeasureUnit(Table, "Gallon_lq", "Gallon_lq", 1, My.Forms.Main.txtGallon_lq, PMC.PreProcess, "Gallon", "Gallons", "us fl gal", My.Forms.Main.lblGallon_lq, "", True)
        AddMeasureUnit(Table, "Cup_lq", "Gallon_lq", 16, My.Forms.Main.txtCup_lq, PMC.Process, "Cup", "Cups", "us fl cup", My.Forms.Main.lblCup_lq, "", False)
        ' Cubic inches are parented by Liter, not by the group's gallon, so they follow the liter
        ' value.
        AddMeasureUnit(Table, "CubicInches_lq", "Liter", LitersCubicInchesFact, My.Forms.Main.txtCubicInches_lq, PMC.Process, "Cubic Inch", "Cubic Inches", "in" & Cubed, My.Forms.Main.lblCubicInches_lq, "", False)

        AddMeasureUnit(Table, "Liter_dry", "Liter", 1, My.Forms.Main.txtLiter_dry, PMC.PreProcess, "Liter", "Liters", "L", My.Forms.Main.lblLiter_dry, "", True)
        AddMeasureUnit(Table, "Milliliter_dry", "Liter", 1000, My.Forms.Main.txtMililiter_dry, PMC.Process, "Milliliter", "Milliliters", "mL", My.Forms.Main.lblMilliliter_dry, "", False)
        AddMeasureUnit(Table, "Pint_dry", "Gallon_dry", 8, My.Forms.Main.txtPint_dry, PMC.Process, "Pint", "Pints", "us dry pt", My.Forms.Main.lblPint_dry, "", False)
        AddMeasureUnit(Table, "Quart_dry", "Gallon_dry", 4, My.Forms.Main.txtQuart_dry, PMC.Process, "Quart", "Quarts", "us dry qt", My.Forms.Main.lblQuart_dry, "", False)
        AddMeasureUnit(Table, "Gallon_dry", "Gallon_dry", 1, My.Forms.Main.txtGallon_dry, PMC.PreProcess, "Gallon", "Gallons", "us dry gal", My.Forms.Main.lblGallon_dry, "", True)
        ' A factor below 1 means the unit is larger than its parent: 0.125 bushels per dry gallon,
        ' i.e. 8 gallons per bushel.
        AddMeasureUnit(Table, "Bushel_dry", "Gallon_dry", 0.125, My.Forms.Main.txtBushel_dry, PMC.Process, "Bushel", "Bushels", "", My.Forms.Main.lblBushel_dry, "", False)
        AddMeasureUnit(Table, "CubicInches_dry", "Liter", LitersCubicInchesFact, My.Forms.Main.txtCubicInches_dry, PMC.Process, "Cubic Inch", "Cubic Inches", "in" & Cubed, My.Forms.Main.lblCubicInches_dry, "", False)
        ' Parented by Liter with the reciprocal of 115.6, so 115.6 L shows as 1 dry barrel.
        AddMeasureUnit(Table, "USDryBarrel_dry", "Liter", 0.00865051903114187, My.Forms.Main.txtUSDryBarrel_dry, PMC.Process, "Dry Barrel", "Dry Barrels", "", My.Forms.Main.lblUSDryBarrel_dry, "", False)

        AddMeasureUnit(Table, "Liter_im", "Liter", 1, My.Forms.Main.txtLiter_im, PMC.PreProcess, "Liter", "Liters", "L", My.Forms.Main.lblLiter_im, "", True)
        AddMeasureUnit(Table, "Milliliter_im", "Liter", 1000, My.Forms.Main.txtMililiter_im, PMC.Process, "Milliliter", "Milliliters", "mL", My.Forms.Main.lblMilliliter_im, "", False)
        AddMeasureUnit(Table, "FluidOunce_im", "Gallon_im", 160, My.Forms.Main.txtFluidOunce_im, PMC.Process, "Ounce", "Ounces", "us im oz", My.Forms.Main.lblFluidOunce_im, "", False)
        AddMeasureUnit(Table, "Pint_im", "Gallon_im", 8, My.Forms.Main.txtPint_im, PMC.Process, "Pint", "Pints", "us im pt", My.Forms.Main.lblPint_im, "", False)
        AddMeasureUnit(Table, "Quart_im", "Gallon_im", 4, My.Forms.Main.txtQuart_im, PMC.Process, "Quart", "Quarts", "us im qt", My.Forms.Main.lblQuart_im, "", False)
        AddMeasureUnit(Table, "Gallon_im", "Gallon_im", 1, My.Forms.Main.txtGallon_im, PMC.PreProcess, "Gallon", "Gallons", "us im gal", My.Forms.Main.lblGallon_im, "", True)
        AddMeasureUnit(Table, "CubicInches_im", "Liter", LitersCubicInchesFact, My.Forms.Main.txtCubicInches_im, PMC.Process, "Cubic Inch", "Cubic Inches", "in" & Cubed, My.Forms.Main.lblCubicInches_im, "", False)

        ' Every cubic unit except Drum hangs off Liter, each factor being units per liter.
        AddMeasureUnit(Table, "Liter_cu", "Liter", 1, My.Forms.Main.txtLiter_cu, PMC.PreProcess, "Liter", "Liters", "L", My.Forms.Main.lblLiter_cu, "", True)
        AddMeasureUnit(Table, "Milliliter_cu", "Liter", 1000, My.Forms.Main.txtMililiter_cu, PMC.Process, "Milliliter", "Milliliters", "mL", My.Forms.Main.lblMilliliter_cu, "", False)
        AddMeasureUnit(Table, "CubicInches_cu", "Liter", LitersCubicInchesFact, My.Forms.Main.txtCubicInches_cu, PMC.Process, "Cubic Inch", "Cubic Inches", "in" & Cubed, My.Forms.Main.lblCubicInches_cu, "", False)
        AddMeasureUnit(Table, "CubicCentimeter_cu", "Liter", 1000, My.Forms.Main.txtCubicCentimeter_cu, PMC.Process, "Cubic Centimeter", "Cubic Centimeters", "cc", My.Forms.Main.lblCubicCentimeter_cu, "", False)
        AddMeasureUnit(Table, "CubicFoot_cu", "Liter", 0.03531466672148859, My.Forms.Main.txtCubicFoot_cu, PMC.Process, "Cubic Foot", "CubicFeet", "ft" & Cubed, My.Forms.Main.lblCubicFoot_cu, "", False)
        AddMeasureUnit(Table, "CubicYard_cu", "Liter", 0.0013079506193143923, My.Forms.Main.txtCubicYard_cu, PMC.Process, "Cubic Yard", "Cubic Yards", "yd" & Cubed, My.Forms.Main.lblCubicYard_cu, "", False)
        ' Drum is parented by Gallon_lq, so it follows the US liquid gallon value and reaches
        ' liters only through CrossConvert.
        AddMeasureUnit(Table, "Drum_cu", "Gallon_lq", 0.01818181818181818, My.Forms.Main.txtDrum_cu, PMC.PreProcess, "Drum", "Drum", "", My.Forms.Main.lblDrum_cu, "", True)
        AddMeasureUnit(Table, "OilBarrel_cu", "Liter", 0.00628981056977507, My.Forms.Main.txtOilBarrel_cu, PMC.PreProcess, "Oil Barrel", "Oil Barrels", "", My.Forms.Main.lblOilBarrel_cu, "", False)
        AddMeasureUnit(Table, "USDryBarrel_cu", "Liter", 0.00865051903114187, My.Forms.Main.txtUSDryBarrel_cu, PMC.Process, "US Dry Barrel", "US Dry Barrels", "", My.Forms.Main.lblUSDryBarrel_cu, "", False)
        AddMeasureUnit(Table, "UKBeerBarrel_cu", "Liter", 0.006108735491753207, My.Forms.Main.txtUKBeerBarrel_cu, PMC.Process, "UK Beer Barrel", "UK Beer Barrels", "", My.Forms.Main.lblUKBeerBarrel_cu, "", False)
        AddMeasureUnit(Table, "UKWineBarrel_cu", "Liter", 0.008382229673093043, My.Forms.Main.txtUKWineBarrel_cu, PMC.Process, "UK Wine Barrel", "UK Wine Barrels", "", My.Forms.Main.lblUKWineBarrel_cu, "", False)
        AddMeasureUnit(Table, "USLiquidBarrel_cu", "Liter", 0.008389261744966443, My.Forms.Main.txtUSLiquidBarrel_cu, PMC.Process, "US Liquid Barrel", "US Liquid Barrels", "", My.Forms.Main.lblUSLiquidBarrel_cu, "", False)
        AddMeasureUnit(Table, "SomaliWaterBarrel_cu", "Liter", 0.005, My.Forms.Main.txtSomaliWaterBarrel_cu, PMC.Process, "Somali Water Barrel", "Somali Water Barrels", "", My.Forms.Main.lblSomaliWaterBarrel_cu, "", True)
        AddMeasureUnit(Table, "USCranberryBarrel_cu", "Liter", 0.010474494605635279, My.Forms.Main.txtUSCranberryBarrel_cu, PMC.Process, "US Cranberry Barrel", "US Cranberry Barrels", "", My.Forms.Main.lblUSCranberryBarrel_cu, "", False)
        AddMeasureUnit(Table, "USBeerBarrel_cu", "Liter", 0.008525149190110827, My.Forms.Main.txtUSBeerBarrel_cu, PMC.Process, "USBeer Barrel", "US Beer Barrels", "", My.Forms.Main.lblUSBeerBarrel_cu, "", False)

    End Sub

    ''' <summary>
    ''' Handles an edit of one box; the unit is found through the TagExtend stored in the box's Tag,
    ''' which must be set or the cast fails.
    ''' </summary>
    Friend Sub ProcessText(ByRef txtBox As TextBox, ByRef MasterData As MeasureUnitTable)

        Dim dblStr As String = txtBox.Text
        Dim strID As String = CType(txtBox.Tag, TagExtend).Identification
        Dim dblVal As Double

        ' When the text does not parse, nothing is stored or refreshed and the other boxes keep
        ' their old values.
        If ValueText(dblStr, dblVal) Then
            ' Converts the entered value to the unit's parent and stores it under the parent label
            ' in MasterData.
            ToParent(Table, CType(txtBox.Tag, TagExtend).Identification, dblVal, MasterData)
            ' Must follow ToParent, because CrossConvert reads the parent value that ToParent just
            ' stored.
            CrossConvert(dblVal, txtBox, MasterData)
            ' Runs last so every box reflects the liter and gallon values CrossConvert has just
            ' written.
            PopulateFields(MasterData)
        End If

    End Sub

    '******************************************
    '*** Populate Fields
    '******************************************

    Friend Sub PopulateFields(ByRef Master As MeasureUnitTable)

        ' Each unit is recomputed from its parent's stored value through FromParent and written
        ' with the "Dec" format, including the box just edited.
        For Each item As MeasureUnit In Table.List
            If item.ProcessMethod = PMC.PreProcess Or item.ProcessMethod = PMC.Process Then
                PopulateField(item, FromParent(Table, item.Label, MasterData), "Dec")
            End If
        Next
        For Each item As MeasureUnit In Table.List
            If item.ProcessMethod = PMC.PostProcess Then
            End If
        Next

    End Sub

    ''' <summary>
    ''' Given the edited box, finds its parent and fills the three other parent values from it; a
    ''' parent outside the four cases changes nothing.
    ''' </summary>
    Friend Sub CrossConvert(ByRef Value As Double, ByRef txtBox As TextBox, ByRef MasterData As MeasureUnitTable)

        Dim Input As String = txtBox.Text
        Dim ID As String = CType(txtBox.Tag, TagExtend).Identification
        Dim ParentLabel As String = ""
        ParentLabel = GetParentLabel(ID, Table)
        ' Liters are the hub: a gallon entry is first turned into liters, and the other two gallon
        ' kinds are then derived from those liters.
        Select Case ParentLabel
            Case "Liter"
                ' Entering liters needs no hub step, so the three gallon kinds come straight from
                ' the liter value.
                SetValue("Gallon_lq", MasterData, Liters2Gallons_lq(GetValue("Liter", MasterData)))
                SetValue("Gallon_dry", MasterData, Liters2Gallons_dry(GetValue("Liter", MasterData)))
                SetValue("Gallon_im", MasterData, Liters2Gallons_im(GetValue("Liter", MasterData)))
            Case "Gallon_lq"
                ' Liter must be set before the next two lines read it; e.g. 2 US liquid gallons
                ' give 2 * 3.785411784 = 7.570823568 L, then 7.570823568 / 4.54609 ≈ 1.665
                ' imperial gallons.
                SetValue("Liter", MasterData, Gallons2Liters_lq(GetValue("Gallon_lq", MasterData)))
                SetValue("Gallon_dry", MasterData, Liters2Gallons_dry(GetValue("Liter", MasterData)))
                SetValue("Gallon_im", MasterData, Liters2Gallons_im(GetValue("Liter", MasterData)))
            Case "Gallon_dry"
                ' Same order as the liquid case: the liter value first, then the liquid and
                ' imperial gallons from it.
                SetValue("Liter", MasterData, Gallons2Liters_dry(GetValue("Gallon_dry", MasterData)))
                SetValue("Gallon_lq", MasterData, Liters2Gallons_lq(GetValue("Liter", MasterData)))
                SetValue("Gallon_im", MasterData, Liters2Gallons_im(GetValue("Liter", MasterData)))
            Case "Gallon_im"
                ' The dry and liquid gallons below read the liter value written here, so this line
                ' must stay first.
                SetValue("Liter", MasterData, Gallons2Liters_im(GetValue("Gallon_im", MasterData)))
                SetValue("Gallon_dry", MasterData, Liters2Gallons_dry(GetValue("Liter", MasterData)))
                SetValue("Gallon_lq", MasterData, Liters2Gallons_lq(GetValue("Liter", MasterData)))
        End Select

    End Sub

#Region "Cross Conversion Methods"

    ''' <summary>
    ''' Liters to US liquid gallons; the factor is the inverse of the one Gallons2Liters_lq passes,
    ''' so the two undo each other.
    ''' </summary>
    Private Function Liters2Gallons_lq(Input As Double) As Double
        Liters2Gallons_lq = DirectConversion(Input, 1 / Liters2Gallons_lqFact)
    End Function

    ''' <summary>
    ''' Liters to dry gallons, using the inverse of the factor Gallons2Liters_dry passes.
    ''' </summary>
    Private Function Liters2Gallons_dry(Input As Double) As Double
        Liters2Gallons_dry = DirectConversion(Input, 1 / Liters2Gallons_dryFact)
    End Function

    ''' <summary>
    ''' Liters to imperial gallons, using the inverse of the factor Gallons2Liters_im passes.
    ''' </summary>
    Private Function Liters2Gallons_im(Input As Double) As Double
        Liters2Gallons_im = DirectConversion(Input, 1 / Liters2Gallons_imFact)
    End Function

    ''' <summary>
    ''' Gallons to liters passes the liters-per-gallon constant as is, e.g. 1 US liquid gallon gives
    ''' 3.785411784 L.
    ''' </summary>
    Private Function Gallons2Liters_lq(Input As Double) As Double
        Gallons2Liters_lq = DirectConversion(Input, Liters2Gallons_lqFact)
    End Function

    Private Function Gallons2Liters_dry(Input As Double) As Double
        Gallons2Liters_dry = DirectConversion(Input, Liters2Gallons_dryFact)
    End Function

    Private Function Gallons2Liters_im(Input As Double) As Double
        Gallons2Liters_im = DirectConversion(Input, Liters2Gallons_imFact)
    End Function

#End Region

End Module
