''' <summary>
''' Registers data-size units and number-base views, and refreshes all of them when one box is
''' edited. Data sizes hang off the Bit parent in binary multiples. Binary, Octidecimal, Decimal and
''' Hexidecimal all hang off Decimal with factor 1, so they share one stored number and differ only
''' in the format PopulateField is given. ProcessText first turns base-2, base-8 or base-16 text
''' into decimal text, then parses it, stores it against its parent and refreshes every box. The two
''' families are never converted into each other.
''' </summary>
Public Module Computer

#Region " PROPERITIES "

    'Data Management
    Friend Table As New MeasureUnitTable

#End Region

#Region " METHODS "

    Friend Sub Initialize()

        With UnitConversionTool.Main

            ' Factors are in units per bit. Byte is 1/8, and each larger step multiplies by 1024
            ' (2^10), so Kilobyte is 1/2^13 = 1/8192 and Terabyte is 1/2^43.
            AddMeasureUnit(Table, "Bit", "Bit", 1 / 1, .txtBit, PMC.PreProcess, "Bit", "Bits", "", .lblBit)
            AddMeasureUnit(Table, "Byte", "Bit", 1 / 8, .txtByte, PMC.Process, "Byte", "Bytes", "", .lblByte, , True)
            AddMeasureUnit(Table, "Kilobyte", "Bit", 1 / (2 ^ 13), .txtKilobyte, PMC.Process, "Kilobyte", "Kilobytes", "K", .lblKilobyte, , True)
            AddMeasureUnit(Table, "Megabyte", "Bit", 1 / (2 ^ 23), .txtMegabyte, PMC.Process, "Megabyte", "Megabytes", "M", .lblMgabyte, , True)
            AddMeasureUnit(Table, "Gigabyte", "Bit", 1 / (2 ^ 33), .txtGigabyte, PMC.Process, "Gigabyte", "Gigabytes", "G", .lblGigabyte)
            AddMeasureUnit(Table, "Terabyte", "Bit", 1 / (2 ^ 43), .txtTerabyte, PMC.Process, "Terabyte", "Terabytes", "", .lblTerabyte)


            AddMeasureUnit(Table, "Binary", "Decimal", 1 / 1, .txtBinary, PMC.Process, "Binary", "Binary", "", .lblBinary, , True)
            AddMeasureUnit(Table, "Octidecimal", "Decimal", 1 / 1, .txtOctidecimal, PMC.Process, "Octidecimal", "Octidecimal", "", .lblOctidecimal)
            AddMeasureUnit(Table, "Decimal", "Decimal", 1 / 1, .txtDecimal, PMC.Process, "Decimal", "Decimal", "", .lblDecimal, , True)
            AddMeasureUnit(Table, "Hexidecimal", "Decimal", 1 / 1, .txtHexidecimal, PMC.Process, "Hexidecimal", "Hexidecimal", "", .lblHexidecimal)

        End With

    End Sub

    Friend Sub ProcessText(ByRef txtBox As TextBox, ByRef MasterData As MeasureUnitTable)

        Dim Identification As String
        Dim ContentText As String = txtBox.Text
        Identification = CType(txtBox.Tag, TagExtend).Identification
        Dim Value As Double

        'Bring the entered number into decimal form
        Select Case Identification
            Case "Binary"
                Try
                    ContentText = Convert.ToInt64(ContentText, 2).ToString()
                Catch ex As Exception
                    ContentText = ""
                End Try
            Case "Octidecimal"
                Try
                    ContentText = Convert.ToInt64(ContentText, 8).ToString()
                Catch ex As Exception
                    ContentText = ""
                End Try
            ' Decimal text, and the text of every data-size unit, passes through unchanged.
            Case "Decimal"
            Case "Hexidecimal"
                Try
                    ContentText = Convert.ToInt64(ContentText, 16).ToString()
                Catch ex As Exception
                    ContentText = ""
                End Try
        End Select

        ' There is no CrossConvert step, since nothing links the Bit and Decimal parents.
        If ValueText(ContentText, Value) Then

            ToParent(Table, CType(txtBox.Tag, TagExtend).Identification, Value, MasterData)

            PopulateFields(MasterData)

        End If

    End Sub

    Friend Sub PopulateFields(ByRef Master As MeasureUnitTable)

        For Each ListItem As MeasureUnit In Table.List
            If ListItem.ProcessMethod = PMC.PreProcess Or ListItem.ProcessMethod = PMC.Process Then
                ' The format code picks the display base. All four numeral boxes receive the same
                ' value from the Decimal parent, and Case Else covers the Bit family, which is
                ' shown in decimal.
                Select Case ListItem.Label
                    Case "Decimal"
                        PopulateField(ListItem, FromParent(Table, ListItem.Label, MasterData), "Dec")
                    Case "Binary"
                        PopulateField(ListItem, FromParent(Table, ListItem.Label, MasterData), "Bin")
                    Case "Octidecimal"
                        PopulateField(ListItem, FromParent(Table, ListItem.Label, MasterData), "Oct")
                    Case "Hexidecimal"
                        PopulateField(ListItem, FromParent(Table, ListItem.Label, MasterData), "Hex")
                    Case Else
                        PopulateField(ListItem, FromParent(Table, ListItem.Label, MasterData), "Dec")
                End Select
            End If
        Next

    End Sub

#End Region

End Module
