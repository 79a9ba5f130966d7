''' <summary>
''' Shows the current values of a fixed set of quantities and evaluates a user-typed formula against
''' them. UpdateVars reads each value and abbreviation from Definitions.MasterData into paired
''' labels, then calls UpdateFormula. UpdateFormula swaps each quantity token in the formula for its
''' number and hands the text to the MCCalc evaluator. Any entry point that refreshes the values
''' (load, Display, UpdateDisplay) therefore also re-evaluates the formula. The formula text is
''' stored in My.Settings.Formula, so it is restored on the next load.
''' </summary>
Public Class AllVariables

    Private Sub AllVariables_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "Solution Explorer"
        Me.Icon = My.Forms.Main.Icon
        ' Restores the saved formula before the values are drawn, so the UpdateVars call below
        ' evaluates it at once.
        txtFormula.Text = My.Settings.Formula
        UpdateVars()

    End Sub

    ''' <summary>
    ''' Friend entry point for code outside the form to re-read the values and re-evaluate the
    ''' formula without showing the form.
    ''' </summary>
    Friend Sub UpdateDisplay()

        UpdateVars()

    End Sub

    ''' <summary>
    ''' Shows the form, then refreshes it so it never displays values left over from an earlier time
    ''' it was shown.
    ''' </summary>
    Friend Sub Display()

        Me.Show()
        UpdateVars()

    End Sub

    ''' <summary>
    ''' Fills each caption/value label pair. The value label holds the number from GetValue plus the
    ''' unit from GetAbbr, looked up by key string. These keys must match the ones UpdateFormula
    ''' uses, or the shown value and the substituted value will disagree.
    ''' </summary>
    Private Sub UpdateVars()

        lblMeterL.Text = "Length (Meter) ="
        lblMeter.Text = ConversionRoutines.GetValue("Meter", Definitions.MasterData).ToString & " " & ConversionRoutines.GetAbbr("Meter", Definitions.MasterData)
        lblFootL.Text = "Length (Foot) ="
        lblFoot.Text = ConversionRoutines.GetValue("Foot", Definitions.MasterData).ToString & " " & ConversionRoutines.GetAbbr("Foot", Definitions.MasterData)
        lblLiterL.Text = "Volume (Liter) ="
        lblLiter.Text = ConversionRoutines.GetValue("Liter", Definitions.MasterData).ToString & " " & ConversionRoutines.GetAbbr("Liter", Definitions.MasterData)
        lblCelsiusL.Text = "Temp (Celsius) ="
        lblCelsius.Text = ConversionRoutines.GetValue("Celsius", Definitions.MasterData).ToString & " " & ConversionRoutines.GetAbbr("Celsius", Definitions.MasterData)
        lblKelvinL.Text = "Temp (Kelvin) ="
        lblKelvin.Text = ConversionRoutines.GetValue("Kelvin", Definitions.MasterData).ToString & " " & ConversionRoutines.GetAbbr("Kelvin", Definitions.MasterData)
        lblGramL.Text = "Mass (Gram) ="
        lblGram.Text = ConversionRoutines.GetValue("Gram", Definitions.MasterData).ToString & " " & ConversionRoutines.GetAbbr("Gram", Definitions.MasterData)
        lblPoundL.Text = "Mass (Pound) ="
        lblPound.Text = ConversionRoutines.GetValue("Pound", Definitions.MasterData).ToString & " " & ConversionRoutines.GetAbbr("Pound", Definitions.MasterData)
        lblSquareMeterL.Text = "Area (SqrM) ="
        lblSquareMeter.Text = ConversionRoutines.GetValue("SquareMeter", Definitions.MasterData).ToString & " " & ConversionRoutines.GetAbbr("SquareMeter", Definitions.MasterData)
        lblSquareFootL.Text = "Area (SqrF) ="
        lblSquareFoot.Text = ConversionRoutines.GetValue("SquareFoot", Definitions.MasterData).ToString & " " & ConversionRoutines.GetAbbr("SquareFoot", Definitions.MasterData)
        lblMetersPerHourL.Text = "Velocity (MPH) ="
        lblMetersPerHour.Text = ConversionRoutines.GetValue("MetersPerHour", Definitions.MasterData).ToString & " " & ConversionRoutines.GetAbbr("MetersPerHour", Definitions.MasterData)
        lblFootPerHourL.Text = "Velocity (FPH) ="
        lblFootPerHour.Text = ConversionRoutines.GetValue("FootPerHour", Definitions.MasterData).ToString & " " & ConversionRoutines.GetAbbr("FootPerHour", Definitions.MasterData)
        lblCustomValue1L.Text = "Custom 1 (C1) ="
        lblCustomValue1.Text = ConversionRoutines.GetValue("CustValue1", Definitions.MasterData).ToString & " " & ConversionRoutines.GetAbbr("CustValue1", Definitions.MasterData)
        lblCustomValue2L.Text = "Custom 2 (C2) ="
        lblCustomValue2.Text = ConversionRoutines.GetValue("CustValue2", Definitions.MasterData).ToString & " " & ConversionRoutines.GetAbbr("CustValue2", Definitions.MasterData)
        lblMinuteL.Text = "Time (Mnt) ="
        lblMinute.Text = ConversionRoutines.GetValue("Minute", Definitions.MasterData).ToString & " " & ConversionRoutines.GetAbbr("Minute", Definitions.MasterData)

        ' Re-evaluates last, so the answer uses the values just displayed.
        UpdateFormula()

    End Sub

    ''' <summary>
    ''' Runs on every edit: the answer is recomputed and the text saved after each keystroke, not
    ''' only when editing ends.
    ''' </summary>
    Private Sub txtFormula_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFormula.TextChanged

        UpdateFormula()
        My.Settings.Formula = txtFormula.Text

    End Sub

    ''' <summary>
    ''' The tokens are the caption abbreviations (SqrM, MPH, C1, ...). Each match is replaced by its
    ''' value padded with spaces. For example, with Meter = 5, "Meter*2" becomes " 5 *2". Replace is
    ''' ordinal and case-sensitive, so "meter" is left for the evaluator as it stands.
    ''' </summary>
    Private Sub UpdateFormula()

        Dim Evaluator As New MCCalc.mcCalc
        Dim needRedBG As Boolean = False
        Dim work As String

        work = txtFormula.Text
        ' Full names are replaced before the short tokens, in this fixed order; each Replace acts
        ' on the output of the one before it.
        work = work.Replace("Meter", " " & ConversionRoutines.GetValue("Meter", Definitions.MasterData).ToString & " ")
        work = work.Replace("Foot", " " & ConversionRoutines.GetValue("Foot", Definitions.MasterData).ToString & " ")
        work = work.Replace("Liter", " " & ConversionRoutines.GetValue("Liter", Definitions.MasterData).ToString & " ")
        work = work.Replace("Celsius", " " & ConversionRoutines.GetValue("Celsius", Definitions.MasterData).ToString & " ")
        work = work.Replace("Kelvin", " " & ConversionRoutines.GetValue("Kelvin", Definitions.MasterData).ToString & " ")
        work = work.Replace("Gram", " " & ConversionRoutines.GetValue("Gram", Definitions.MasterData).ToString & " ")
        work = work.Replace("Pound", " " & ConversionRoutines.GetValue("Pound", Definitions.MasterData).ToString & " ")
        work = work.Replace("SqrM", " " & ConversionRoutines.GetValue("SquareMeter", Definitions.MasterData).ToString & " ")
        work = work.Replace("SqrF", " " & ConversionRoutines.GetValue("SquareFoot", Definitions.MasterData).ToString & " ")
        work = work.Replace("MPH", " " & ConversionRoutines.GetValue("MetersPerHour", Definitions.MasterData).ToString & " ")
        work = work.Replace("FPH", " " & ConversionRoutines.GetValue("FootPerHour", Definitions.MasterData).ToString & " ")
        work = work.Replace("C1", " " & ConversionRoutines.GetValue("CustValue1", Definitions.MasterData).ToString & " ")
        work = work.Replace("C2", " " & ConversionRoutines.GetValue("CustValue2", Definitions.MasterData).ToString & " ")
        work = work.Replace("Mnt", " " & ConversionRoutines.GetValue("Minute", Definitions.MasterData).ToString & " ")

        ' Shows the expanded text so the user can see exactly what was evaluated.
        lblFormula.Text = work
        ' The evaluator sets needRedBG; when it comes back true, the answer box turns salmon
        ' instead of light gray.
        txtAnswer.Text = Evaluator.evaluate(work, needRedBG).ToString
        If needRedBG Then
            txtAnswer.BackColor = Color.Salmon
        Else
            txtAnswer.BackColor = Color.LightGray
        End If

    End Sub

    Private Sub btnAboutTheEvaluator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAboutTheEvaluator.Click

        ' Opens the evaluator's documentation page through the Main form's process component,
        ' which opens the address given as its file name.
        My.Forms.Main.prcWebPage.StartInfo.FileName = "http://www.codeproject.com/KB/vb/math_expression_evaluator.aspx"
        My.Forms.Main.prcWebPage.Start()

    End Sub

End Class
