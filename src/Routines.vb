Imports ScreenAssist

''' <summary>
''' The routines between the boxes and the tables, and the Help menu's about and purchase.
''' </summary>
Public Module Routines

#Region "Boxes"
    ''' <summary>
    ''' A number gives True and sets Value. A date gives True and leaves Value, since the From Now
    ''' boxes read their own text. Anything else, an empty box included, gives False.
    ''' </summary>
    Friend Function ValueText(ByVal Text As String, ByRef Value As Double) As Boolean
        Dim Number As Double
        If Double.TryParse(Text, Number) Then
            Value = Number
            Return True
        End If
        Return IsDate(Text)
    End Function

    ''' <summary>
    ''' Writes Value into the unit's box in the given format: Dec, Bin, Oct, Hex or Date. The
    ''' focused box is the one being typed in, so it is left as the user has it.
    ''' </summary>
    Friend Sub PopulateField(ByVal Unit As MeasureUnit, ByVal Value As Object, ByVal Format As String)
        If Unit.TextBox.Focused Then Exit Sub
        Select Case Format
            Case "Bin"
                Unit.TextBox.Text = Convert.ToString(CLng(Fix(Value)), 2)
            Case "Oct"
                Unit.TextBox.Text = Oct(CLng(Fix(Value)))
            Case "Hex"
                Unit.TextBox.Text = Hex(CLng(Fix(Value)))
            Case "Date"
                Unit.TextBox.Text = CDate(Value).ToString()
            Case Else
                Unit.TextBox.Text = CDbl(Value).ToString()
        End Select
    End Sub

    ''' <summary>
    ''' The entered box shows the focus colour, and the rest of its table the lost focus colour.
    ''' </summary>
    Friend Sub AdjustAppearance(ByVal TextBox As TextBox, ByVal Table As MeasureUnitTable)
        For Each Unit As MeasureUnit In Table.List
            SetAppearance(Unit.TextBox, clrBoxHasLostFocus, False)
        Next
        SetAppearance(TextBox, clrBoxHasFocus, True)
    End Sub

    ''' <summary>
    ''' On a change of tab every box of every category is back to the focus colour.
    ''' </summary>
    Friend Sub ResetAppearance()
        For Each Table As MeasureUnitTable In {Length.Table, Mass.Table, Volume.Table, Temperature.Table, Computer.Table, Time.Table, Velocity.Table, Area.Table, Custom.Table}
            For Each Unit As MeasureUnit In Table.List
                SetAppearance(Unit.TextBox, clrBoxHasFocus, False)
            Next
        Next
    End Sub

    Private Sub SetAppearance(ByVal TextBox As TextBox, ByVal BackColor As Color, ByVal HasFocus As Boolean)
        TextBox.BackColor = BackColor
        CType(TextBox.Tag, TagExtend).HasFocus = HasFocus
    End Sub
#End Region

#Region "Help Menu"
    Friend Sub About()
        Dim frmAbout As New frmSpecialDialogPlain
        Dim Text As String = My.Resources.AboutInfo
        If ExpiredMilk.ThisIsATrialVersion Then Text = My.Resources.AboutInfo___Trial
        frmAbout.Display("About", Text, ExpiredMilk, My.Forms.Main.Icon, My.Resources.Tat2)
    End Sub

    ''' <summary>
    ''' The link is set before Start, so a page opened through prcWebPage before does not open
    ''' again.
    ''' </summary>
    Friend Sub PurchaseProgram()
        My.Forms.Main.prcWebPage.StartInfo.FileName = ExpiredMilk.BuyLink
        My.Forms.Main.prcWebPage.Start()
    End Sub
#End Region

End Module
