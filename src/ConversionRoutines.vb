''' <summary>
''' The table routines every category module shares. A unit's ConvFactor is how many of the unit
''' make one of its parent, so a parent's value is the unit's value divided by the factor.
''' </summary>
Public Module ConversionRoutines

#Region "Table"
    ''' <summary>
    ''' Adds the unit to List and its Label to IndexList in the same order, and tags its box with
    ''' the Label, which every handler reads back as the box's Identification.
    ''' </summary>
    Friend Sub AddMeasureUnit(ByVal Table As MeasureUnitTable, ByVal Label As String, ByVal ParentLabel As String, ByVal ConvFactor As Double, ByVal TextBox As TextBox, ByVal ProcessMethod As Integer, ByVal DisplayLabel As String, ByVal DisplayLabelPl As String, Optional ByVal Abbr As String = "", Optional ByVal LabelBox As Label = Nothing, Optional ByVal LinkID As String = "", Optional ByVal InTrial As Boolean = False)
        Dim Unit As New MeasureUnit
        Unit.Label = Label
        Unit.ParentLabel = ParentLabel
        Unit.ConvFactor = ConvFactor
        Unit.TextBox = TextBox
        Unit.ProcessMethod = ProcessMethod
        Unit.DisplayLabel = DisplayLabel
        Unit.DisplayLabelPl = DisplayLabelPl
        Unit.Abbr = Abbr
        Unit.LabelBox = LabelBox
        Unit.LinkID = LinkID
        Table.List.Add(Unit)
        Table.IndexList.Add(Label)

        Dim Tag As New TagExtend
        Tag.Identification = Label
        Tag.LinkLabel = LinkID
        Tag.InTrial = InTrial
        TextBox.Tag = Tag
    End Sub

    ''' <summary>
    ''' Stores Value, given in the unit Label, as its parent's value in MasterData. A parent that
    ''' MasterData does not list is left alone.
    ''' </summary>
    Friend Sub ToParent(ByVal Table As MeasureUnitTable, ByVal Label As String, ByVal Value As Double, ByVal MasterData As MeasureUnitTable)
        Dim Index As Integer = Table.FindIndex(Label)
        If Index < 0 Then Exit Sub
        Dim Unit As MeasureUnit = Table.List(Index)
        If MasterData.FindIndex(Unit.ParentLabel) < 0 Then Exit Sub
        SetValue(Unit.ParentLabel, MasterData, Value / Unit.ConvFactor)
    End Sub

    ''' <summary>
    ''' The unit's value from its parent's value in MasterData.
    ''' </summary>
    Friend Function FromParent(ByVal Table As MeasureUnitTable, ByVal Label As String, ByVal MasterData As MeasureUnitTable) As Double
        Dim Index As Integer = Table.FindIndex(Label)
        If Index < 0 Then Return 0
        Return GetValue(Table.List(Index).ParentLabel, MasterData) * Table.List(Index).ConvFactor
    End Function

    ''' <summary>
    ''' An absent label reads 0; SetValue writes nothing for it.
    ''' </summary>
    Friend Function GetValue(ByVal Label As String, ByVal Table As MeasureUnitTable) As Double
        Dim Index As Integer = Table.FindIndex(Label)
        If Index < 0 Then Return 0
        Return Table.List(Index).Value
    End Function

    Friend Sub SetValue(ByVal Label As String, ByVal Table As MeasureUnitTable, ByVal Value As Double)
        Dim Index As Integer = Table.FindIndex(Label)
        If Index >= 0 Then Table.List(Index).Value = Value
    End Sub

    Friend Function GetAbbr(ByVal Label As String, ByVal Table As MeasureUnitTable) As String
        Dim Index As Integer = Table.FindIndex(Label)
        If Index < 0 Then Return ""
        Return Table.List(Index).Abbr
    End Function

    Friend Function GetParentLabel(ByVal Label As String, ByVal Table As MeasureUnitTable) As String
        Dim Index As Integer = Table.FindIndex(Label)
        If Index < 0 Then Return ""
        Return Table.List(Index).ParentLabel
    End Function
#End Region

#Region "Conversion"
    Friend Function DirectConversion(ByVal Input As Double, ByVal Factor As Double) As Double
        Return Input * Factor
    End Function

    Friend Function DirectOffset(ByVal Input As Double, ByVal Offset As Double) As Double
        Return Input + Offset
    End Function
#End Region

End Module
