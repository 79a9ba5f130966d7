' Registers velocity units against two base units, meters per hour and feet per hour, and keeps
' their text boxes showing the same speed. Initialize must run first to fill Table, which every
' other routine here reads. ProcessText parses an edited box and turns its value into its base
' unit through ToParent. CrossConvert then mirrors that base into the other base, and
' PopulateFields rewrites each unit's box from its base.
Imports System.Math
Imports System.Collections.Generic
Imports UnitConversionTool.ConversionRoutines
Imports UnitConversionTool.Routines
Imports UnitConversionTool.Definitions


Public Module Velocity

    ''' <summary>
    ''' Turns a per-hour rate into a per-second rate: 3600 m/hr times 1/3600 gives 1 m/s.
    ''' </summary>
    Friend Const Hours2Seconds As Double = 1 / 3600

    Friend BoxArray As New List(Of TextBox)
    ''' <summary>
    ''' Unit definitions keyed by unit name, shared by the lookups in ProcessText, PopulateFields
    ''' and CrossConvert.
    ''' </summary>
    Friend Table As New MeasureUnitTable


    ''' <summary>
    ''' Each factor is how many of the unit equal one of its base unit, as the entries show: 0.001
    ''' km/hr or 100 cm/hr per m/hr.
    ''' </summary>
    Friend Sub Initialize()
        Call AddMeasureUnit(Table, "KilometersPerHour", "MetersPerHour", 0.001, Main.txtKilometersPerHour, PMC.Process, "Kilometer/ Hour", "Kilometers / Hour", "km/hr", Main.lblKilometersPerHour, "", True)
        Call AddMeasureUnit(Table, "MetersPerHour", "MetersPerHour", 1, Main.txtMetersPerHour, PMC.Process, "Meter / Hour", "Meters / Hour", "m/hr", Main.lblMetersPerHour, "", False)
        Call AddMeasureUnit(Table, "CentimetersPerHour", "MetersPerHour", 100, Main.txtCentimetersPerHour, PMC.Process, "Centimeter / Hour", "Centimeters / Hour", "cm/hr", Main.lblCentimetersPerHour, "", False)
        Call AddMeasureUnit(Table, "MilimetersPerHour", "MetersPerHour", 1000, Main.txtMilimetersPerHour, PMC.Process, "Milimeter / Hour", "Milimeters / Hour", "mm/hr", Main.lblMilimetersPerHour, "", False)
        ' 1 m/hr is 1/3600 m/s, which is 1/3,600,000 km/s, about 2.78e-7.
        Call AddMeasureUnit(Table, "KilometersPerSec", "MetersPerHour", 2.777777777777777777777778 * (10 ^ -7), Main.txtKilometersPerSec, PMC.Process, "Kilometer / Sec", "Kilometers / Sec", "km/s", Main.lblKilometersPerSec, "", False)
        Call AddMeasureUnit(Table, "MetersPerSec", "MetersPerHour", Hours2Seconds, Main.txtMetersPerSec, PMC.Process, "Meter / Sec", "Meters / Sec", "m/s", Main.lblMetersPerSec, "", True)
        Call AddMeasureUnit(Table, "CentimetersPerSec", "MetersPerHour", 0.02777777777777777777777778, Main.txtCentimetersPerSec, PMC.Process, "Centimeter / Sec", "Centimeters / Sec", "cm/s", Main.lblCentimetersPerSec, "", False)
        Call AddMeasureUnit(Table, "MilimetersPerSec", "MetersPerHour", 0.2777777777777777777777778, Main.txtMilimetersPerSec, PMC.Process, "Milimeter / Sec", "Milimeters / Sec", "mm/s", Main.lblMilimetersPerSec, "", False)
        Call AddMeasureUnit(Table, "InchPerHour", "FootPerHour", Foot2InchFact, Main.txtInchPerHour, PMC.Process, "Inch / Hour", "Inchs / Hour", "in/hr", Main.lblInchPerHour, "", False)
        Call AddMeasureUnit(Table, "FootPerHour", "FootPerHour", 1, Main.txtFootPerHour, PMC.Process, "Foot / Hour", "Feet / Hour", "ft/hr", Main.lblFootPerHour, "", False)
        Call AddMeasureUnit(Table, "YardPerHour", "FootPerHour", 1 / Yard2FootFact, Main.txtYardPerHour, PMC.Process, "Yard / Hour", "Yards / Hour", "yd/hr", Main.lblYardPerHour, "", False)
        ' One mile is 5280 feet, so 1 ft/hr is 1/5280 mi/hr, about 1.894e-4.
        Call AddMeasureUnit(Table, "MilesPerHour", "FootPerHour", 1.893939393939394 * (10 ^ -4), Main.txtMilePerHour, PMC.Process, "Mile / Hour", "Miles / Hour", "mi/hr", Main.lblMilePerHour, "", True)
        Call AddMeasureUnit(Table, "InchPerSec", "FootPerHour", 3.333333333333333333333333 / 1000, Main.txtInchPerSec, PMC.Process, "Inch / Sec", "Inchs / Sec", "in/s", Main.lblInchPerSec, "", False)
        Call AddMeasureUnit(Table, "FootPerSec", "FootPerHour", Hours2Seconds, Main.txtFootPerSec, PMC.Process, "Foot / Sec", "Feet / Sec", "ft/s", Main.lblFootPerSec, "", True)
        Call AddMeasureUnit(Table, "YardPerSec", "FootPerHour", 9.259259259259259259259259 / (10 ^ 5), Main.txtYardPerSec, PMC.Process, "Yard / Sec", "Yards / Sec", "yd/s", Main.lblYardPerSec, "", False)
        Call AddMeasureUnit(Table, "MilePerSec", "FootPerHour", 5.260942760942760942760942 * (10 ^ -8), Main.txtMilePerSec, PMC.Process, "Mile / Sec", "Miles / Sec", "mi/s", Main.lblMilePerSec, "", False)
        Call AddMeasureUnit(Table, "TheSpeedOfLight", "MetersPerHour", 9.265669311059779 * (10 ^ -13), Main.txtLightSpeed, PMC.Process, "Times the Speed Of Light", "Times The Speed Of Light", "", Main.lblLightSpeed, "", True)
        ' 1 m/hr is 0.001 km/hr, and dividing by 1.852 km per nautical mile gives knots.
        Call AddMeasureUnit(Table, "Knot", "MetersPerHour", 1 / (10 ^ 3) / 1.852, Main.txtKnot, PMC.Process, "Knot", "Knots", "", Main.lblKnot, "", False)

    End Sub

    ''' <summary>
    ''' Order matters: ToParent stores the base value that CrossConvert reads, and PopulateFields
    ''' runs last so both bases are set. Text that ValueText rejects leaves every field unchanged.
    ''' </summary>
    Friend Sub ProcessText(ByRef txtBox As TextBox, ByRef MasterData As MeasureUnitTable)
        Dim Value As Double, Identification As String
        Dim MyText As String = txtBox.Text
        Identification = DirectCast(txtBox.Tag, TagExtend).Identification

        If ValueText(MyText, Value) Then
            Call ToParent(Table, DirectCast(txtBox.Tag, TagExtend).Identification, Value, MasterData)
            Call CrossConvert(Value, txtBox, MasterData)
            Call PopulateFields(MasterData)
        End If

    End Sub
    Friend Sub PopulateFields(ByRef Master As MeasureUnitTable)
        ' Calculate the next level up
        For Each Unit As MeasureUnit In Table.List
            ' Every unit registered in Initialize uses PMC.Process, so each box is rewritten here,
            ' including the one just edited.
            If Unit.ProcessMethod = PMC.PreProcess Or Unit.ProcessMethod = PMC.Process Then
                Call PopulateField(Unit, FromParent(Table, Unit.Label, MasterData), "Dec")
            End If
        Next Unit
        ' Calculate ant post conversion data
        For Each Unit As MeasureUnit In Table.List
            If Unit.ProcessMethod = PMC.PostProcess Then
                Call PopulatePostFields(Unit, Master)
            End If
        Next Unit
    End Sub

    ''' <summary>
    ''' Only the edited unit's base decides the direction, so both base entries hold the same speed
    ''' before the fields refresh.
    ''' </summary>
    Friend Sub CrossConvert(ByRef Value As Double, ByRef txtBox As TextBox, ByRef MasterData As MeasureUnitTable)
        Dim MyText As String, Identity As String, ObjectType As String, MyValue As Double
        MyText = txtBox.Text
        Identity = CType(txtBox.Tag, TagExtend).Identification
        ObjectType = ""
        MyValue = 0#

        ' A base label matching neither case leaves the master table untouched.
        ObjectType = GetParentLabel(Identity, Table)

        Select Case ObjectType

            Case "MetersPerHour"
                Call SetValue("FootPerHour", MasterData, Meter2Foot(GetValue("MetersPerHour", MasterData)))
            Case "FootPerHour"
                Call SetValue("MetersPerHour", MasterData, Foot2Meter(GetValue("FootPerHour", MasterData)))
        End Select

    End Sub

    Private Sub PopulatePostFields(ByRef Unit As MeasureUnit, ByRef MasterData As MeasureUnitTable)


    End Sub



    Private Function Foot2Meter(ByVal Input As Double) As Double

        Return DirectConversion(Input, Foot2MeterFact)

    End Function

    ''' <summary>
    ''' Uses 3.28084 feet per meter, so 1000 m/hr gives about 3280.84 ft/hr.
    ''' </summary>
    Private Function Meter2Foot(ByVal Input As Double) As Double

        Return DirectConversion(Input, 3.280839895013123)

    End Function
    ''' <summary>
    ''' Floor rounds toward negative infinity, so -1.25 feet gives -2 here.
    ''' </summary>
    Private Function FeetOnly(ByVal Feet As Double) As Double

        FeetOnly = Floor(Feet)

    End Function

    ''' <summary>
    ''' Takes the fractional feet times Foot2InchFact and rounds to 9 decimals to drop
    ''' floating-point noise. For -1.25 feet the fraction is 0.75, so the inches stay positive and
    ''' pair with the -2 from FeetOnly.
    ''' </summary>
    Private Function InchesOnly(ByVal Feet As Double) As Double

        InchesOnly = Round((Feet - Floor(Feet)) * Foot2InchFact, 9)

    End Function

End Module
