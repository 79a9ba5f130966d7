''' <summary>
''' Helpers for a list of TabSettingClass entries that pair a label with a tab page and a display
''' flag. New entries start as displayed.
''' </summary>
Module TabRoutines
    Friend Sub AddTabSetting(ByRef Label As String, ByRef Tab As TabPage, ByRef TabControlList As List(Of TabSettingClass))
        Dim newControl As New TabSettingClass
        newControl.Label = Label
        newControl.Display = True
        newControl.Tab = Tab
        TabControlList.Add(newControl)
    End Sub
    ''' <summary>
    ''' Every entry whose label matches is updated, so duplicate labels all change. An unknown label
    ''' changes nothing.
    ''' </summary>
    Friend Sub SetTabSetting(ByRef Label As String, ByRef Display As Boolean, ByRef TabControlList As List(Of TabSettingClass))
        For Each c As TabSettingClass In TabControlList
            If c.Label = Label Then
                c.Display = Display
            End If
        Next
    End Sub
End Module
