''' <summary>
''' Measure units held in List alongside IndexList, a list of identification strings whose positions
''' callers use to index List.
''' </summary>
Friend Class MeasureUnitTable
    Friend List As New List(Of MeasureUnit)
    Friend IndexList As New List(Of String)

    ''' <summary>
    ''' List.IndexOf gives the first exact, case-sensitive match, or -1 when the string is absent.
    ''' </summary>
    Friend Function FindIndex(ByVal Identification As String) As Integer
        Return IndexList.IndexOf(Identification)

    End Function

End Class

Friend Class MeasureUnit
    Friend Label As String = ""
    Friend Value As Double = 0
    Friend ParentLabel As String = ""
    Friend DisplayLabel As String = ""
    Friend DisplayLabelPl As String = ""
    Friend Abbr As String = ""
    Friend ConvFactor As Double = 1
    Friend TextBox As TextBox
    Friend LabelBox As Label
    Friend ProcessMethod As Integer = PMC.PreProcess
    Friend LinkID As String = ""

End Class
