''' <summary>
''' Each test opens the real frmMain, so frmMain_Load runs, and drives its controls as a user does.
''' Expected values are worked out by hand from the formulas in frmMain.vb.
''' </summary>
Public Class frmMainTests
    ''' <summary>
    ''' Creates and shows a new frmMain; Show raises the Load event first, so the defaults set there
    ''' are already on the controls when the test reads them. Each caller disposes the form through
    ''' its Using block.
    ''' </summary>
    Private Shared Function Shown() As frmMain
        Dim form As New frmMain()
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Passes when the text, parsed by CDbl, lies within 0.1% of expected; for 253.32 that is
    ''' 253.067 to 253.573. Text that is not numeric makes CDbl throw, so the test fails.
    ''' </summary>
    Private Shared Sub Near(ByVal expected As Double, ByVal actual As String)
        Assert.InRange(CDbl(actual), expected * 0.999, expected * 1.001)
    End Sub

    <Fact>
    Public Sub Start_ShowsTitleConstantsAndBothTabsFromDefaults()
        Using form = Shown()
            ' The version part accepts any run of digits and dots, so a version change does not
            ' break the title check.
            Assert.Matches("^Electronics Calculator v[0-9.]+ ::: almerex™$", form.Text)
            Assert.Equal({"0.024", "0.44", "0.725", "0.048", "0.44", "0.725"},
                         {form.lblKI.Text, form.lblBI.Text, form.lblCI.Text, form.lblKE.Text, form.lblBE.Text, form.lblCE.Text})
            ' 40 A, 0.5 oz/ft², 10 ℃ rise, 25 ℃ ambient, 30 mm, width in mm
            Near(253.32, form.txtTraceWidthInternal.Text)
            Near(97.375, form.txtTraceWidthExternal.Text)
            ' AWG 10, 25 ℃, Copper
            Near(2.5882, form.txtAWGCopperDiameter.Text)
            Near(5.2612, form.txtAWGCopperArea.Text)
            Near(0.0033018, form.txtAWGResistance.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TraceWidth_FromOtherUnits()
        Using form = Shown()
            ' No recalculation is called between these assignments and the asserts, so each change
            ' to a control must update the results by itself.
            form.txtCurrent.Text = "2"
            form.txtThickness.Text = "70"
            form.cboThicknessUnit.SelectedIndex = 3 ' um
            form.valTemperatureRise.Value = 20
            form.valTemperatureAmbient.Value = 40
            form.txtTraceLength.Text = "0.05"
            form.cboTraceLengthUnit.SelectedIndex = 6 ' m
            form.cboTraceWidthUnit.SelectedIndex = 2 ' um
            Near(667.40, form.txtTraceWidthInternal.Text)
            Near(256.55, form.txtTraceWidthExternal.Text)
            ' The results are consistent with each other: drop = 2 A × 0.020678 Ω = 0.041356 V,
            ' and loss = 2² × 0.020678 = 0.082712 W. The external figures follow the same rule
            ' from 0.053792 Ω.
            Near(0.020678, form.txtResistanceInternal.Text)
            Near(0.053792, form.txtResistanceExternal.Text)
            Near(0.041356, form.txtVoltageDropInternal.Text)
            Near(0.10758, form.txtVoltageDropExternal.Text)
            Near(0.082712, form.txtPowerLossInternal.Text)
            Near(0.21517, form.txtPowerLossExternal.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TraceWidth_EmptyOrNonNumericInputKeepsResults()
        Using form = Shown()
            Dim results() As TextBox = {form.txtTraceWidthInternal, form.txtTraceWidthExternal, form.txtResistanceInternal, form.txtResistanceExternal,
                                        form.txtVoltageDropInternal, form.txtVoltageDropExternal, form.txtPowerLossInternal, form.txtPowerLossExternal}
            ' Takes the result texts as they stand now, so they can be compared after the bad
            ' inputs.
            Dim before = results.Select(Function(box) box.Text).ToArray()
            form.txtCurrent.Text = ""
            form.txtThickness.Text = "abc"
            form.valTemperatureRise.Value = 30
            ' The valid temperature change comes after the bad inputs, yet no result may change.
            ' Results are kept, not cleared or zeroed, while any input cannot be parsed.
            Assert.Equal(before, results.Select(Function(box) box.Text).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub TraceWidth_EachUnitArrayFollowsItsComboItems()
        Using form = Shown()
            ' 1 oz/ft² = 1.378 mil = 0.035 mm = 35 um: the same width for each.
            Dim thickness() As String = {"1", "1.377953", "0.035", "35"}
            ' Array position i must match combo item i. A reordered unit list shows up as a
            ' different external width.
            For i = 0 To thickness.Length - 1
                form.cboThicknessUnit.SelectedIndex = i
                form.txtThickness.Text = thickness(i)
                Near(48.688, form.txtTraceWidthExternal.Text)
            Next
            ' inch, feet, mil, mm, um, cm, m: 2.54 cm each, the same resistance.
            Dim length() As String = {"1", "0.0833333", "1000", "25.4", "25400", "2.54", "0.0254"}
            ' After the first loop the thickness is left at 35 um, so every resistance here uses
            ' that thickness.
            For i = 0 To length.Length - 1
                form.cboTraceLengthUnit.SelectedIndex = i
                form.txtTraceLength.Text = length(i)
                Near(0.00010120, form.txtResistanceInternal.Text)
            Next
            ' mil, mm, um, turned back into mm.
            Dim mmPerUnit() As Double = {0.0254, 1, 0.001}
            For i = 0 To mmPerUnit.Length - 1
                form.cboTraceWidthUnit.SelectedIndex = i
                ' Turns the shown width back into mm before checking it. In mil, 48.688 mm is
                ' about 1916.9 mil, and 1916.9 × 0.0254 gives 48.688 again.
                Near(48.688, CStr(CDbl(form.txtTraceWidthExternal.Text) * mmPerUnit(i)))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AWG_OtherSizeMaterialAndTemperature()
        Using form = Shown()
            form.valAWG.Value = 24
            form.cboAWGMetrial.SelectedIndex = 8 ' Nichrome
            form.valAWGTemp.Value = 80
            Near(0.51056, form.txtAWGCopperDiameter.Text)
            Near(0.20473, form.txtAWGCopperArea.Text)
            Near(5.0017, form.txtAWGResistance.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AWG_EveryMaterialItemHasItsOwnResistivity()
        Using form = Shown()
            Dim seen As New List(Of String)
            For i = 0 To form.cboAWGMetrial.Items.Count - 1
                form.cboAWGMetrial.SelectedIndex = i
                ' Checks the formatted text, not the numbers. Two materials whose values round to
                ' the same text count as duplicates.
                Assert.NotEqual(0.0, CDbl(form.txtAWGResistance.Text))
                Assert.DoesNotContain(form.txtAWGResistance.Text, seen)
                seen.Add(form.txtAWGResistance.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Resources_FillTheAWGTableAndTheIcon()
        Using form = Shown()
            ' Splits only on line feeds and drops empty lines. With 27 entries, the header is
            ' followed by 26 rows.
            Dim table() As String = form.Label30.Text.Split(New Char() {ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
            Assert.Contains("Current[A]", table(0))
            Assert.Equal(27, table.Length)
            ' A width of 16 confirms the icon was loaded from resources rather than left as the
            ' default.
            Assert.Equal(16, form.Icon.Width)
        End Using
    End Sub
End Class
