''' <summary>
''' Each tab converts as a user types into it, through Main as the program loads it.
''' </summary>
Public Class ConversionTests
    ''' <summary>
    ''' Parses the box in the current culture; an empty or non-numeric box throws, which fails the
    ''' check rather than reading as zero.
    ''' </summary>
    Private Shared Function Number(ByVal Box As TextBox) As Double
        Return Double.Parse(Box.Text)
    End Function

    <Fact>
    Public Sub LengthFillsBothSystemsAndTheFeetInchesPair()
        Ui.Run(
            Sub()
                Dim Main = My.Forms.Main
                Ui.TypeInto(Main.txtMeter, "2.5")
                Assert.Equal(250, Number(Main.txtCentimeter), 9)
                ' From 2.5 m, 2.5 / 0.3048 gives 8.2021 ft and 2.5 / 0.0254 gives 98.425 in; a
                ' fathom is six feet, so 8.2021 / 6 gives 1.367.
                Assert.Equal(8.2021, Number(Main.txtFoot), 4)
                Assert.Equal(98.425, Number(Main.txtInch), 3)
                Assert.Equal(1.367, Number(Main.txtFathom), 3)
                ' The feet and inches pair splits 8.2021 ft into 8 whole feet and 0.2021 × 12 =
                ' 2.4252 in.
                Assert.Equal(8, Number(Main.txtFootInchesFeet))
                Assert.Equal(2.4252, Number(Main.txtFootInchesInches), 4)
                ' Typing into the pair works backwards: 5 ft 6 in is 66 in, and 66 × 0.0254 gives
                ' 1.6764 m.
                Ui.TypeInto(Main.txtFootInchesFeet, "5")
                Ui.TypeInto(Main.txtFootInchesInches, "6")
                Assert.Equal(1.6764, Number(Main.txtMeter), 9)
            End Sub)
    End Sub

    <Fact>
    Public Sub WeightConvertsPoundsToGramsAndOunces()
        Ui.Run(
            Sub()
                Ui.TypeInto(My.Forms.Main.txtPound, "2")
                ' A pound is 453.59237 g and 16 oz, so 2 lb gives 907.18474 g and 32 oz.
                Assert.Equal(907.18474, Number(My.Forms.Main.txtGram), 9)
                Assert.Equal(32, Number(My.Forms.Main.txtOunce), 9)
            End Sub)
    End Sub

    <Fact>
    Public Sub VolumeTabsShareOneLiter()
        Ui.Run(
            Sub()
                Dim Main = My.Forms.Main
                Ui.TypeInto(Main.txtGallon_lq, "1")
                ' One US liquid gallon is 3.785411784 L and 128 fl oz.
                Assert.Equal(3.785411784, Number(Main.txtLiter_lq), 9)
                Assert.Equal(128, Number(Main.txtFluidOunce_lq), 9)
                ' The dry and imperial tabs read the same liter, so the dry liter matches, and
                ' 3.785411784 / 4.54609 gives 0.8327 imperial gallons.
                Assert.Equal(3.785411784, Number(Main.txtLiter_dry), 9)
                Assert.Equal(0.8327, Number(Main.txtGallon_im), 4)
                ' An oil barrel is 42 US gallons, so one gallon shows as 1/42 of a barrel.
                Assert.Equal(1 / 42, Number(Main.txtOilBarrel_cu), 6)
                ' AddMeasureUnit keeps the label it is given in LabelBox, found here through the
                ' unit's Label.
                Assert.Same(Main.lblUSCranberryBarrel_cu, Volume.Table.List(Volume.Table.FindIndex("USCranberryBarrel_cu")).LabelBox)
            End Sub)
    End Sub

    <Fact>
    Public Sub TemperatureConvertsAllFourScales()
        Ui.Run(
            Sub()
                Dim Main = My.Forms.Main
                Ui.TypeInto(Main.txtCelsius, "100")
                ' 100 °C is 100 + 273.15 K and 100 × 9/5 + 32 °F; Rankine adds 459.67 to
                ' Fahrenheit, giving 671.67.
                Assert.Equal(373.15, Number(Main.txtKelvin), 9)
                Assert.Equal(212, Number(Main.txtFahrenheit), 9)
                Assert.Equal(671.67, Number(Main.txtRankine), 9)
                ' -40 is where Celsius and Fahrenheit meet, so the Celsius box must show the same
                ' number.
                Ui.TypeInto(Main.txtFahrenheit, "-40")
                Assert.Equal(-40, Number(Main.txtCelsius), 9)
            End Sub)
    End Sub

    <Fact>
    Public Sub MemoryConvertsSizesAndNumberBases()
        Ui.Run(
            Sub()
                Dim Main = My.Forms.Main
                ' A kilobyte here is 1024 bytes, and 1024 × 8 gives 8192 bits.
                Ui.TypeInto(Main.txtKilobyte, "1")
                Assert.Equal("8192", Main.txtBit.Text)
                Assert.Equal("1024", Main.txtByte.Text)
                Ui.TypeInto(Main.txtDecimal, "255")
                Assert.Equal({"11111111", "377", "FF"}, {Main.txtBinary.Text, Main.txtOctidecimal.Text, Main.txtHexidecimal.Text})
                Ui.TypeInto(Main.txtHexidecimal, "1F")
                Assert.Equal("31", Main.txtDecimal.Text)
                ' 102 is not a binary number, so the Decimal box keeps the 31 from the hex entry.
                Ui.TypeInto(Main.txtBinary, "102")
                Assert.Equal("31", Main.txtDecimal.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub TimeSplitsMinutesAndReadsDatesFromNow()
        Ui.Run(
            Sub()
                Dim Main = My.Forms.Main
                ' 1500.5 min is one day (1440 min), one hour (60 min), no whole minutes and half a
                ' minute, shown as 30 seconds.
                Ui.TypeInto(Main.txtMinute, "1500.5")
                Assert.Equal({"1", "1", "0", "30"}, {Main.txtYDHDay.Text, Main.txtYDHHour.Text, Main.txtYDHMinute.Text, Main.txtYDHSecond.Text})
                ' For a negative count each part keeps the sign: -90.5 min splits into 0 days, -1
                ' hour, -30 minutes and -30 seconds.
                Ui.TypeInto(Main.txtMinute, "-90.5")
                Assert.Equal(New Double() {0, -1, -30, -30}, {Number(Main.txtYDHDay), Number(Main.txtYDHHour), Number(Main.txtYDHMinute), Number(Main.txtYDHSecond)})
                Ui.TypeInto(Main.txtHour, "25")
                Assert.Equal(1500, Number(Main.txtMinute), 9)
                ' The From Now box reads its own text as a date; seven days is 10080 min, and the
                ' lower bound allows for the time that passes and the fraction of a second that
                ' ToString drops.
                Ui.TypeInto(Main.txtFromNowFuter, Now.AddDays(7).ToString())
                Assert.InRange(Number(Main.txtMinute), 10079, 10080)
            End Sub)
    End Sub

    <Fact>
    Public Sub VelocityConvertsKilometersPerHour()
        Ui.Run(
            Sub()
                Ui.TypeInto(My.Forms.Main.txtKilometersPerHour, "100")
                ' 100 km/h over 1.609344 km per mile gives 62.137 mph, and 100 / 3.6 gives 27.78
                ' m/s.
                Assert.Equal(62.137, Number(My.Forms.Main.txtMilePerHour), 3)
                Assert.Equal(27.78, Number(My.Forms.Main.txtMetersPerSec), 2)
            End Sub)
    End Sub

    <Fact>
    Public Sub AreaConvertsAcresAndHectares()
        Ui.Run(
            Sub()
                Dim Main = My.Forms.Main
                Ui.TypeInto(Main.txtAcre, "1")
                ' An acre is 4046.8564224 m², and a hectare exactly 10000 m².
                Assert.Equal(4046.86, Number(Main.txtSquareMetre), 2)
                Ui.TypeInto(Main.txtHectare, "1")
                Assert.Equal(10000, Number(Main.txtSquareMetre), 9)
            End Sub)
    End Sub

    <Fact>
    Public Sub CustomAppliesTheSavedRatiosAndSavesATypedOneAtClose()
        Ui.Run(
            Sub()
                Dim Main = My.Forms.Main
                ' The saved ratios make the second value twice the first, so 5 gives 10; a second
                ' ratio of 3 makes it 15.
                Ui.TypeInto(Main.txtCustValue1, "5")
                Assert.Equal("10", Main.txtCustValue2.Text)
                Ui.TypeInto(Main.txtCustRatio2, "3")
                Assert.Equal("15", Main.txtCustValue2.Text)
                ' Main_FormClosing is private, so it is called through reflection without closing
                ' the shared Main; Reload then reads the stored settings back, showing the typed
                ' ratio was saved.
                GetType(Main).GetMethod("Main_FormClosing", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Main, {Main, New FormClosingEventArgs(CloseReason.UserClosing, False)})
                My.Settings.Reload()
                Assert.Equal("3", My.Settings.CustomRatio2)
                ' Puts the second ratio back to 2 so the shared Main holds the ratio this check
                ' began with.
                Ui.TypeInto(Main.txtCustRatio2, "2")
            End Sub)
    End Sub

    <Fact>
    Public Sub EnteringABoxHighlightsItAndAChangeOfTabClearsThat()
        Ui.Run(
            Sub()
                Dim Main = My.Forms.Main
                ' Entering a box runs AdjustAppearance over its table: the entered box gets the
                ' focus colour and HasFocus, the others the lost focus colour.
                Ui.TypeInto(Main.txtGram, "1")
                Assert.True(CType(Main.txtGram.Tag, TagExtend).HasFocus)
                Assert.Equal(Definitions.clrBoxHasFocus, Main.txtGram.BackColor)
                Assert.Equal(Definitions.clrBoxHasLostFocus, Main.txtPound.BackColor)
                ' A change of tab runs ResetAppearance, which gives every box the focus colour and
                ' clears HasFocus.
                Main.TabFactsMain.SelectedTab = Main.tabLength
                Assert.False(CType(Main.txtGram.Tag, TagExtend).HasFocus)
                Assert.Equal(Definitions.clrBoxHasFocus, Main.txtPound.BackColor)
            End Sub)
    End Sub

    <Fact>
    Public Sub EmptyBoxOrLettersChangeNothingAndTheTypedBoxIsLeftAlone()
        Ui.Run(
            Sub()
                Dim Main = My.Forms.Main
                ' 2. parses as 2, so the other boxes update, while the focused Meter box keeps its
                ' text because PopulateField skips the focused box.
                Ui.TypeInto(Main.txtMeter, "2.")
                Assert.Equal("2.", Main.txtMeter.Text)
                Assert.Equal("200", Main.txtCentimeter.Text)
                ' Neither an empty box nor letters pass ValueText, so the other boxes and the
                ' Meter value in MasterData stay as they were.
                For Each Typed In {"", "abc"}
                    Ui.TypeInto(Main.txtMeter, Typed)
                    Assert.Equal("200", Main.txtCentimeter.Text)
                    Assert.Equal(2, GetValue("Meter", Definitions.MasterData))
                Next
            End Sub)
    End Sub
End Class

''' <summary>
''' The rules the tabs rest on, on tables of their own.
''' </summary>
Public Class ConversionRuleTests
    ''' <summary>
    ''' MasterData holds only Meter, its own parent with factor 1; the table holds Milimeter at 1000
    ''' per meter, and FootInchesFeet with factor 0, whose parent FootInches MasterData lacks.
    ''' </summary>
    Private Shared Function MakeTables(ByRef MasterData As MeasureUnitTable) As MeasureUnitTable
        Dim Table As New MeasureUnitTable
        MasterData = New MeasureUnitTable
        AddMeasureUnit(MasterData, "Meter", "Meter", 1, New TextBox, 0, "Meter", "")
        AddMeasureUnit(Table, "Milimeter", "Meter", 1000, New TextBox, 1, "Milimeter", "Milimeters", "mm")
        AddMeasureUnit(Table, "FootInchesFeet", "FootInches", 0, New TextBox, 2, "Foot", "Feet", , , "FootInches")
        Return Table
    End Function

    <Fact>
    Public Sub TheFactorIsUnitsPerParentAndAnAbsentParentIsLeftAlone()
        Ui.Run(
            Sub()
                Dim MasterData As MeasureUnitTable = Nothing
                Dim Table = MakeTables(MasterData)
                ' 2500 mm / 1000 stores 2.5 m, and FromParent turns it back with 2.5 × 1000.
                ToParent(Table, "Milimeter", 2500, MasterData)
                Assert.Equal(2.5, GetValue("Meter", MasterData))
                Assert.Equal(2500, FromParent(Table, "Milimeter", MasterData))
                ' ToParent returns before dividing when the parent is absent, so the zero factor
                ' is never used and Meter stays 2.5; the absent label reads 0.
                ToParent(Table, "FootInchesFeet", 7, MasterData)
                Assert.Equal(2.5, GetValue("Meter", MasterData))
                Assert.Equal(0, GetValue("FootInches", MasterData))
                ' SetValue on an absent label adds nothing, so MasterData still holds one unit.
                SetValue("FootInches", MasterData, 3)
                Assert.Equal(1, MasterData.List.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub ValueTextTakesNumbersAndDatesAndRefusesTheRest()
        ' Value starts at 9 so each call shows whether ValueText wrote to it.
        Dim Value As Double = 9
        Assert.True(ValueText("2.5", Value))
        Assert.Equal(2.5, Value)
        Assert.True(ValueText(New Date(2026, 12, 25).ToString(), Value))
        Assert.Equal(2.5, Value)
        Assert.False(ValueText("abc", Value))
        Assert.False(ValueText("", Value))
        Assert.Equal(2.5, Value)
    End Sub

    <Fact>
    Public Sub PopulateFieldWritesEachFormat()
        Ui.Run(
            Sub()
                Dim Unit As New MeasureUnit
                ' A new TextBox has no focus, so PopulateField writes each format into it.
                Unit.TextBox = New TextBox
                Dim Shown = Function(Value As Object, Format As String)
                                PopulateField(Unit, Value, Format)
                                Return Unit.TextBox.Text
                            End Function
                ' 255 is 11111111, 377 and FF in bases 2, 8 and 16; Dec falls to Case Else and
                ' prints the double.
                Assert.Equal("11111111", Shown(255.0, "Bin"))
                Assert.Equal("377", Shown(255.0, "Oct"))
                Assert.Equal("FF", Shown(255.0, "Hex"))
                Assert.Equal("2.5", Shown(2.5, "Dec"))
                Dim Day As New Date(2026, 12, 25, 8, 30, 0)
                ' The Date format writes ToString in the current culture, which CDate reads back
                ' to the same moment since the seconds are whole.
                Assert.Equal(Day, CDate(Shown(Day, "Date")))
            End Sub)
    End Sub
End Class
