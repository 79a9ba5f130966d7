''' <summary>
''' Drives the formula window AllVariables from Main. Values typed on the tabs show there with their
''' abbreviations. A formula that names units has each name replaced by its value, and mcCalc
''' evaluates it through DataTable.Compute. The window follows later typing into Main and keeps the
''' formula in My.Settings, and a formula that cannot be evaluated shows its error on Salmon.
''' </summary>
Public Class SolutionExplorerTests
    <Fact>
    Public Sub ShowsTheValuesAndEvaluatesTheFormulaOverThem()
        Ui.Run(
            Sub()
                Dim Main = My.Forms.Main
                Ui.TypeInto(Main.txtMeter, "2.5")
                Ui.TypeInto(Main.txtPound, "2")
                Main.SolutionToolStripMenuItem.PerformClick()
                Dim Explorer = My.Forms.AllVariables
                Assert.Equal({"2.5 m", "2 lb"}, {Explorer.lblMeter.Text, Explorer.lblPound.Text})
                Explorer.txtFormula.Text = "Meter * 2 + Pound"
                ' Each unit name is replaced by its value with a space on each side, so the
                ' formula reads 2.5 * 2 + 2, which evaluates to 7.
                Assert.Equal(" 2.5  * 2 +  2 ", Explorer.lblFormula.Text)
                Assert.Equal("7", Explorer.txtAnswer.Text)
                Assert.Equal(Color.LightGray, Explorer.txtAnswer.BackColor)
                Ui.TypeInto(Main.txtMeter, "3")
                ' The open window follows a later entry: with 3 m the same formula gives 3 * 2 + 2
                ' = 8.
                Assert.Equal({"3 m", "8"}, {Explorer.lblMeter.Text, Explorer.txtAnswer.Text})
                Assert.Equal("Meter * 2 + Pound", My.Settings.Formula)
                ' Start can throw on Mono, but the evaluator's link is set on prcWebPage first, so
                ' the FileName check still holds.
                Try
                    Explorer.btnAboutTheEvaluator.PerformClick()
                Catch ex As ComponentModel.Win32Exception
                    ' Mono finds no program here to open a web page with.
                End Try
                Assert.Contains("math_expression_evaluator", Main.prcWebPage.StartInfo.FileName)
                Explorer.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub AFormulaItCannotEvaluateShowsTheErrorOnSalmon()
        Ui.Run(
            Sub()
                My.Forms.Main.SolutionToolStripMenuItem.PerformClick()
                Dim Explorer = My.Forms.AllVariables
                Explorer.txtFormula.Text = "Meter +"
                Assert.Equal(Color.Salmon, Explorer.txtAnswer.BackColor)
                Assert.NotEqual("", Explorer.txtAnswer.Text)
                Explorer.Close()
            End Sub)
    End Sub
End Class
