''' <summary>
''' Converts a time span between units from milliseconds to centuries, splits it into day, hour,
''' minute, second and millisecond parts, and relates it to a date in the future or the past
''' measured from now. Every table-scaled unit is stored relative to Minute. ProcessText parses an
''' edited box and stores the value through ToParent in the shared MasterData table. CrossConvert
''' then either splits the Minute value into parts or rebuilds Minute from an edited part or date,
''' and PopulateFields writes every box back. The split parts and the two dates live in module
''' fields rather than the table, so they persist between edits.
''' </summary>
Public Module Time
#Region "Measurement"
#Region "Constant Variables"
    Private Const AvgLengthOfYear As Double = 365.2425
#End Region '/Constant Variables
#Region "Not Table Defined"
    ''' <summary>
    ''' Current split parts of the span. When one part is edited, the other four keep their values
    ''' from the previous conversion and are recombined with it.
    ''' </summary>
    Private YDHDay As Double = 0
    Private YDHHour As Double = 0
    Private YDHMinute As Double = 0
    Private YDHSecond As Double = 0
    Private YDHMillisecond As Double = 0
    ''' <summary>
    ''' Last dates entered. Both start at the time the module's fields are initialized, and each
    ''' keeps its old value when newly typed text cannot be parsed as a date.
    ''' </summary>
    Private FromNowFuture As Date = Now
    Private FromNowPast As Date = Now
#End Region '/Not Table Defined
#Region "Master Table"
    Friend Table As New MeasureUnitTable
#End Region 'Master Table
#End Region ' /Measurement

#Region "Initialize"
    Friend Sub Initialize()
        ' The third argument is how many of this unit make one minute: 60000 ms, 60 s, 1/60 hour,
        ' 1/1440 day and 1/10080 week. Year is 1/(365.2425×1440), about 1.9013e-6, and Decade and
        ' Century are a tenth and a hundredth of that.
        AddMeasureUnit(Table, "Milisecond", "Minute", 60000,
                       Main.txtMilisecond, PMC.Process, "Milisecond", "Miliseconds", "",
                       Main.lblMillisecond)
        AddMeasureUnit(Table, "Second", "Minute", 60, Main.txtSecond, PMC.Process, "Second", "Seconds", "s",
                       Main.lblSecond, , True)
        AddMeasureUnit(Table, "Minute", "Minute", 1, Main.txtMinute, PMC.PreProcess, "Minute", "Minutes", , Main.lblMinute, , True)
        AddMeasureUnit(Table, "Hour", "Minute", 0.016666666666666666, Main.txtHour, PMC.Process, "Hour", "Hours", , Main.lblHour, , True)
        AddMeasureUnit(Table, "Day", "Minute", 0.0006944444444444445, Main.txtDay, PMC.Process, "Day", "Days", , Main.lblDay, , True)
        AddMeasureUnit(Table, "Week", "Minute", 9.92063492063492E-05, Main.txtWeek, PMC.Process, "Week", "Weeks", , Main.lblWeek)
        AddMeasureUnit(Table, "Year", "Minute", 1.901324310408686E-06, Main.txtYear, PMC.Process, "Year", "Years", , Main.lblYear)
        AddMeasureUnit(Table, "Decade", "Minute", 1.901324310408686E-07, Main.txtDecade, PMC.Process, "Decade", "Decades", , Main.lblDecade)
        AddMeasureUnit(Table, "Century", "Minute", 1.901324310408686E-08, Main.txtCentury, PMC.Process, "Century", "Centuries", , Main.lblCentury)

        ' Split parts and FromNow dates have factor 0 and are PostProcess. PopulateFields skips
        ' them in its table pass and fills them from the module fields instead.
        AddMeasureUnit(Table, "YDHDay", "YDH", 0, Main.txtYDHDay, PMC.PostProcess, "Day", "Days", , Main.lblYDHDay, "YDH", True)
        AddMeasureUnit(Table, "YDHHour", "YDH", 0, Main.txtYDHHour, PMC.PostProcess, "Hour", "Hours", , Main.lblYDHHour, "YDH", True)
        AddMeasureUnit(Table, "YDHMinute", "YDH", 0, Main.txtYDHMinute, PMC.PostProcess, "Minute", "Minutes", , Main.lblYDHMinute, "YDH", True)
        AddMeasureUnit(Table, "YDHSecond", "YDH", 0, Main.txtYDHSecond, PMC.PostProcess, "Second", "Seconds", , Main.lblYDHSecond, "YDH", True)
        AddMeasureUnit(Table, "YDHMillisecond", "YDH", 0, Main.txtYDHMillisecond, PMC.PostProcess, "Millisecond", "Milliseconds", , Main.lblYDHMillisecond, "YDH")

        AddMeasureUnit(Table, "FromNowFuture", "FromNow", 0, Main.txtFromNowFuter, PMC.PostProcess, "Futer", "Futer", , Main.lblFromNowFuter)
        AddMeasureUnit(Table, "FromNowPast", "FromNow", 0, Main.txtFromNowPast, PMC.PostProcess, "Past", "Past", , Main.lblFromNowPast)
    End Sub '/Initialize
#End Region
#Region "Text Processing"
#Region "On Validated"
    Friend Sub ProcessText(ByRef txtBox As TextBox, ByRef MasterData As MeasureUnitTable)
        Dim InValue As String = txtBox.Text
        Dim ID As String = DirectCast(txtBox.Tag, TagExtend).Identification
        Dim Value As Double
        If ValueText(InValue, Value) Then
            'Update MasterData
            ToParent(Table, DirectCast(txtBox.Tag, TagExtend).Identification, Value, MasterData)
            ' CrossConvert must follow ToParent, since its Minute branch reads the value ToParent
            ' has just stored.
            CrossConvert(Value, txtBox, MasterData)
            PopulateFields(MasterData)
        End If
    End Sub
#End Region '/On Validated
#Region "Populate Fields"
    Friend Sub PopulateFields(ByRef Master As MeasureUnitTable)
        For Each MeasureUnit In Table.List
            If MeasureUnit.ProcessMethod = PMC.PreProcess Or MeasureUnit.ProcessMethod = PMC.Process Then
                PopulateField(MeasureUnit, FromParent(Table, MeasureUnit.Label, MasterData), "Dec")
            End If
        Next MeasureUnit
        For Each MeasureUnit In Table.List
            If MeasureUnit.ProcessMethod = PMC.PostProcess Then
                PopulatePostFields(MeasureUnit, Master)
            End If
        Next MeasureUnit
    End Sub ' /PopulateFields
#End Region '/Populate Fields
#Region "Cross Convert"
    Friend Sub CrossConvert(ByRef Value As Double, ByRef txtBox As TextBox, ByRef MasterData As MeasureUnitTable)
        Dim InValue As String = txtBox.Text
        Dim ID As String = DirectCast(txtBox.Tag, TagExtend).Identification
        Dim InVal As Double = 0
        Dim Label As String = ""
        Label = GetParentLabel(ID, Table)
        Select Case Label
            Case "Minute"
                ' Splits the stored minutes into parts. For example, 90.5 minutes gives 0 days, 1
                ' hour, 30 minutes, 30 seconds and 0 ms, and 1500 minutes gives 1 day, 1 hour and
                ' 0 minutes.
                YDHDay = DayOnly(GetValue("Minute", MasterData))
                YDHHour = HourOnly(GetValue("Minute", MasterData))
                YDHMinute = MinuteOnly(GetValue("Minute", MasterData))
                YDHSecond = SecondOnly(GetValue("Minute", MasterData))
                YDHMillisecond = MillisecondOnly(GetValue("Minute", MasterData))
            Case "YDH"
                ' Only the edited part is replaced, and the total is then recomposed into Minute
                ' from all five parts.
                If ID = "YDHDay" Then
                    YDHDay = Value
                ElseIf ID = "YDHHour" Then
                    YDHHour = Value
                ElseIf ID = "YDHMinute" Then
                    YDHMinute = Value
                ElseIf ID = "YDHSecond" Then
                    YDHSecond = Value
                ElseIf ID = "YDHMillisecond" Then
                    YDHMillisecond = Value
                End If
                ' Example: 1 day, 2 hours, 3 minutes and 30 s give 1440 + 120 + 3 + 0.5 = 1563.5
                ' minutes. A part entered beyond its usual range, such as 90 minutes, is simply
                ' added in.
                InVal = YDHDay * 24 * 60 + YDHHour * 60 + YDHMinute + YDHSecond / 60 + YDHMillisecond / 60000
                SetValue("Minute", MasterData, InVal)
            Case "FromNow"
                If ID = "FromNowFuture" Then
                    ' If CDate throws, the previous FromNowFuture is kept and the span is computed
                    ' from that date.
                    Try
                        FromNowFuture = CDate(InValue)
                    Catch ex As Exception

                    End Try
                    ' Minutes until the chosen date. A date that has already passed gives a
                    ' negative span.
                    InVal = (FromNowFuture - Now).TotalMinutes
                    SetValue("Minute", MasterData, InVal)
                ElseIf ID = "FromNowPast" Then
                    Try
                        FromNowPast = CDate(InValue)
                    Catch ex As Exception

                    End Try
                    ' Minutes since the chosen date, which is positive for dates in the past.
                    InVal = (Now - FromNowPast).TotalMinutes
                    SetValue("Minute", MasterData, InVal)
                End If
            Case Else
        End Select
    End Sub '/Cross Convert
#End Region '/Cross Convert
#Region "Populate Post Fields"
    Private Sub PopulatePostFields(ByRef Unit As MeasureUnit, ByRef MasterData As MeasureUnitTable)
        ' The split parts come from the module fields set in CrossConvert. The two date boxes are
        ' recomputed from Now and the current Minute value on every call, so they follow the clock
        ' rather than echoing the typed date.
        Select Case Unit.Label
            Case "YDHDay"
                PopulateField(Unit, YDHDay, "Dec")
            Case "YDHHour"
                PopulateField(Unit, YDHHour, "Dec")
            Case "YDHMinute"
                PopulateField(Unit, YDHMinute, "Dec")
            Case "YDHSecond"
                PopulateField(Unit, YDHSecond, "Dec")
            Case "YDHMillisecond"
                PopulateField(Unit, YDHMillisecond, "Dec")
                PopulateField(Unit, YDHMillisecond, "Dec")
            Case "FromNowFuture"
                PopulateField(Unit, Now + TimeSpan.FromMinutes(GetValue("Minute", MasterData)), "Date")
            Case "FromNowPast"
                PopulateField(Unit, Now - TimeSpan.FromMinutes(GetValue("Minute", MasterData)), "Date")
        End Select
    End Sub ' /PopulatePostFields
#End Region '/Populate Post Fields
#Region "Helper Calculations"
    Private Function DayOnly(ByVal Minute As Double) As Double
        ' There are 1440 minutes per day. Truncate rounds toward zero, so a negative span gives
        ' negative parts.
        Return Math.Truncate(Minute / 1440)
    End Function
    Private Function HourOnly(ByVal Minute As Double) As Double
        ' Mod binds more loosely than /, so this is (Minute/60) Mod 24. For example, 1500 gives 25
        ' Mod 24, which is 1.
        Return Math.Truncate(Minute / 60 Mod 24)
    End Function
    Private Function MinuteOnly(ByVal Minute As Double) As Double
        ' Whole minutes within the hour: 90.5 Mod 60 is 30.5, which truncates to 30.
        Return Math.Truncate(Minute Mod 60)
    End Function
    Private Function SecondOnly(ByVal Minute As Double) As Double
        ' Whole seconds within the minute: 90.5 × 60 = 5430, and 5430 Mod 60 is 30.
        Return Math.Truncate(Minute * 60 Mod 60)
    End Function
    ''' <summary>
    ''' Milliseconds within the second: 1.5005 minutes is 90030 ms, and 90030 Mod 1000 is 30.
    ''' </summary>
    Private Function MillisecondOnly(ByVal Minute As Double) As Double
        ' This part is not truncated, so fractions of a millisecond remain.
        Return Minute * 60 * 1000 Mod 1000
    End Function
#End Region '/Helper Calculations
#End Region
End Module
