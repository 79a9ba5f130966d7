''' <summary>
''' Converts between two user-defined quantities linked by two ratios. The two ratios and the two
''' values are each registered as their own parent with factor 1, so an edit to any box is stored
''' directly. CrossConvert then derives the opposite value from the current ratios. Initialize reads
''' the saved ratios from the application settings, and it must run before editing so the ratio
''' boxes and stored values start out filled.
''' </summary>
Public Module Custom

#Region " PROPERITIES "

    ''' <summary>
    ''' These are working copies of the two ratios. CrossConvert reloads them from MasterData before
    ''' it calls either conversion function, so these starting values are replaced before any
    ''' conversion uses them.
    ''' </summary>
    Private Ratio1 As Double = 1
    Private Ratio2 As Double = 2

    'Expression Container
    Friend BoxArray As New List(Of TextBox)

    'Data Management
    Friend Table As New MeasureUnitTable
    Private FootInchesFeet As Double = 0
    Private FootInchesInches As Double = 0

#End Region


#Region " METHODS "

    Friend Sub Initialize()

        Dim R2, R1 As Double


        With UnitConversionTool.Main

            'Management of Input
            AddMeasureUnit(Table, "CustRatio1", "CustRatio1", 1, .txtCustRatio1, PMC.Process, "Ratio 1", "Ratio 1", "", .lblCustRatio1, , True)
            AddMeasureUnit(Table, "CustRatio2", "CustRatio2", 1, .txtCustRatio2, PMC.Process, "Ratio 2", "Ratio 2", "", .lblCustRatio2, , True)

            AddMeasureUnit(Table, "CustValue1", "CustValue1", 1, .txtCustValue1, PMC.Process, "Value 1", "Value 1", "", .lblCustValue1)
            AddMeasureUnit(Table, "CustValue2", "CustValue2", 1, .txtCustValue2, PMC.Process, "Value 2", "Value 2", "", .lblCustValue2)


            ' The saved ratios are parsed, stored in the shared MasterData table and written back
            ' into the boxes with ToString. The boxes therefore show the parsed numbers rather
            ' than the raw setting text.
            Call ValueText(My.Settings.CustomRatio1, R1)
            Call ValueText(My.Settings.CustomRatio2, R2)

            Call SetValue("CustRatio1", MasterData, R1)
            Call SetValue("CustRatio2", MasterData, R2)

            UnitConversionTool.Main.txtCustRatio1.Text = R1.ToString()
            UnitConversionTool.Main.txtCustRatio2.Text = R2.ToString()


        End With

    End Sub


    Friend Sub ProcessText(ByRef txtBox As TextBox, ByRef MasterData As MeasureUnitTable)

        Dim Value As Double
        Dim ContentText As String = txtBox.Text
        Dim Identification As String = CType(txtBox.Tag, TagExtend).Identification

        If ValueText(ContentText, Value) Then

            ToParent(Table, CType(txtBox.Tag, TagExtend).Identification, Value, MasterData)

            'For Cross Unit Conversions
            CrossConvert(Value, txtBox, MasterData)

            PopulateFields(MasterData)

        End If

    End Sub

    Friend Sub PopulateFields(ByRef Master As MeasureUnitTable)

        For Each ListItem As MeasureUnit In Table.List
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

    Friend Sub CrossConvert(ByRef Value As Double, ByRef txtBox As TextBox, ByRef MasterData As MeasureUnitTable)

        ' 1) Populate PreValue Variables (This Parent & Grandparent values)
        Dim ContentText As String = txtBox.Text
        Dim Identification As String = CType(txtBox.Tag, TagExtend).Identification
        Dim MyParent As String = ""
        Dim GrandParent As Double = 0
        MyParent = GetParentLabel(Identification, Table)

        ' Ratios are read fresh from the table, so a ratio just typed and stored by ProcessText is
        ' the one used.
        Ratio1 = GetValue("CustRatio1", MasterData)
        Ratio2 = GetValue("CustRatio2", MasterData)

        ' A ratio edit keeps the other side fixed. Changing Ratio2 recomputes Value2 from Value1,
        ' and changing Ratio1 recomputes Value1 from Value2. A value edit always converts away
        ' from the edited box.
        Select Case MyParent
            Case "CustRatio2"
                SetValue("CustValue2", MasterData, Custom1toCustom2(GetValue("CustValue1", MasterData)))

            Case "CustRatio1"
                SetValue("CustValue1", MasterData, Custom2toCustom1(GetValue("CustValue2", MasterData)))

            Case "CustValue1"
                SetValue("CustValue2", MasterData, Custom1toCustom2(GetValue("CustValue1", MasterData)))
            Case "CustValue2"
                SetValue("CustValue1", MasterData, Custom2toCustom1(GetValue("CustValue2", MasterData)))

        End Select

    End Sub

    ''' <summary>
    ''' Every unit here is added with PMC.Process, so the second pass in PopulateFields never
    ''' calls this.
    ''' </summary>
    Private Sub PopulatePostFields(ByRef Unit As MeasureUnit, ByRef MasterData As MeasureUnitTable)

    End Sub


#End Region


#Region " FUNCTIONS "

    ''' <summary>
    ''' Scales by Ratio2/Ratio1; with Ratio1 = 4 and Ratio2 = 10 the factor is 2.5. A zero Ratio1
    ''' makes the Double division give Infinity, or NaN if both ratios are zero, rather than raising
    ''' an exception.
    ''' </summary>
    Private Function Custom1toCustom2(ByVal Input As Double) As Double
        Return DirectConversion(Input, Ratio2 / Ratio1)
    End Function

    ''' <summary>
    ''' Uses the inverse factor Ratio1/Ratio2, which is 0.4 for the same ratios. A zero Ratio2 gives
    ''' Infinity or NaN in the same way.
    ''' </summary>
    Private Function Custom2toCustom1(ByVal Input As Double) As Double
        Return DirectConversion(Input, Ratio1 / Ratio2)
    End Function

#End Region

End Module
