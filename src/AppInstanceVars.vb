''' <summary>
''' Two plain data holders with blank or False defaults and no methods, so callers read and set
''' their fields directly.
''' </summary>
Friend Class TagExtend
    Friend SubID As Integer = 0
    Friend HasFocus As Boolean = False
    Friend Identification As String = ""
    Friend LinkLabel As String = ""
    Friend InTrial As Boolean = False

End Class
''' <summary>
''' Display starts False and Tab starts as Nothing until a caller assigns a page.
''' </summary>
Friend Class TabSettingClass
    Friend Display As Boolean = False
    Friend Label As String = ""
    Friend Tab As TabPage
End Class
