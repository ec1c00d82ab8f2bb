Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the material-balance result labels for three streams. Streams 1 and 2 are reduced to
    ''' per-width component amounts and compared through the molar ratios amol:bmol:cmol to find
    ''' which one limits. When only stream 3 is given, stream 3 is back-calculated into the amounts
    ''' of streams 1 and 2. Text boxes are used directly in arithmetic, so each value is converted
    ''' from its text where it is used.
    ''' </summary>
    Private Sub CalculateResults(ByVal sender As Object, ByVal e As System.EventArgs) Handles calch.Click

        Dim ff As Double
        Dim scaleByWidths As Boolean = mmswap.Checked
        ' Any runtime error, such as a box whose text cannot be converted to a number, jumps to
        ' L0. Normal completion also ends at L0, so ApplicationHelper.ReportError() runs on every path
        ' except the early Exit Sub returns.
        On Error GoTo L0
        '-----------------------------------------------------------------------
        If Channel1MaxText.Text = ("") And Channel3MaxText.Text = ("") Then
            MsgBox(("Calculation can't be performed with insufficient data!"), MsgBoxStyle.Exclamation, "Outage")
            Exit Sub
        End If
        If Channel2MaxText.Text = ("") And Channel3MaxText.Text = ("") Then
            MsgBox(("Calculation can't be performed with insufficient data!"), MsgBoxStyle.Exclamation, "Outage")
            Exit Sub
        End If
        If amol.Text = ("") Or bmol.Text = ("") Or cmol.Text = ("") Then
            MsgBox(("Calculation can't be performed without molar ratio of individual stream!"), MsgBoxStyle.Exclamation, "Outage")
            Exit Sub
        End If
        '-----------------------------------------------------------------------
        If scaleByWidths = False Then
            Label12.Text = ("Material balance")
            Label13.Text = ("Massive flow rate [ kg/h ] / molar ratio")
            Label14.Text = ("( Molar flow rate [ kmol/h ] / volumes as flow rate [ m3/h ] )")
        End If
        ' Copies the four channel text boxes into the result headings, so each result column shows
        ' its stream.
        _Label7_5.Text = Channel1Text.Text
        _Label8_7.Text = Channel2Text.Text
        _Label9_5.Text = Channel3Text.Text
        _Label10_0.Text = Channel4Text.Text
        '-----------------------------------------------------------------------
        If Channel3MaxText.Text = ("") Then
            ' Gives stream 1's component amount per unit width as maximum divided by width times
            ' concentration percent, e.g. 100 / 2 × (50 / 100) = 25; stream 2 follows the same
            ' pattern.
            _Label7_1.Text = (Channel1MaxText.Text / (1 * Channel1MaxWidthText.Text) * (_aconBox.Text / 100))
            _Label8_6.Text = (Channel2MaxText.Text / (1 * Channel2MaxWidthText.Text) * (_bconBox.Text / 100))
            '-----------------------------------------------------------------------
            Dim df, xf As Double
            Dim pf, nf As Double
            ' df is the stream 1 amount the ratio demands for stream 2's amount, and xf is the
            ' stream 2 amount demanded by stream 1's amount. With amol 1, bmol 2, stream 1 = 25
            ' and stream 2 = 30, df = 0.5 × 30 = 15 and xf = 2 × 25 = 50.
            df = ((amol.Text / (1 * bmol.Text)) * _Label8_6.Text)
            xf = ((bmol.Text / (1 * amol.Text)) * _Label7_1.Text)
            _Label7_2.Text = Format(df, Calculator.NumberFormat)
            _Label8_5.Text = Format(xf, Calculator.NumberFormat)
            ' pf and nf are required minus available amounts. Format rounds them to
            ' Calculator.NumberFormat before they are stored as Double, so differences that round
            ' to zero count as exact balance in the tests below. In the example, pf = 15 − 25 =
            ' −10 and nf = 50 − 30 = 20.
            pf = Format((df - _Label7_1.Text), Calculator.NumberFormat)
            nf = Format((xf - _Label8_6.Text), Calculator.NumberFormat)
            ' Here stream 1 holds more than stream 2 can pair with, so stream 2 sets the product:
            ' the stream 3 result is cmol/bmol times stream 2's amount, and the stream 1 remainder
            ' is 25 − 15 = 10 in the example. The cmol/bmol ratio is rounded before the
            ' multiplication, and the product itself is left unformatted.
            If pf < 0 And nf >= 0 Then
                _Label9_3.Text = Format((cmol.Text / (1 * bmol.Text)), Calculator.NumberFormat) * _Label8_6.Text
                Dim lf As Double
                lf = Format(_Label7_1.Text - df, Calculator.NumberFormat)
                _Label7_3.Text = Format(lf, Calculator.NumberFormat)
                ' Stream 2 limits, so none of it is left.
                _Label8_3.Text = 0
            ElseIf pf >= 0 And nf < 0 Then
                _Label9_3.Text = Format(cmol.Text / (1 * amol.Text) * _Label7_1.Text, Calculator.NumberFormat)
                Dim kf As Double
                kf = Format(_Label8_6.Text - xf, Calculator.NumberFormat)
                _Label8_3.Text = Format(kf, Calculator.NumberFormat)
                _Label7_3.Text = 0
            ElseIf pf = 0 And nf = 0 Then
                _Label9_3.Text = Format(cmol.Text / (1 * bmol.Text) * _Label8_6.Text, Calculator.NumberFormat)
                _Label8_3.Text = 0
                _Label7_3.Text = 0
            ElseIf Val(Channel1Text.Text) > nf Then
                _Label9_3.Text = Format((cmol.Text / (1 * bmol.Text) * _Label8_6.Text), Calculator.NumberFormat)
                Dim jf As Double
                jf = Format(_Label7_1.Text - df, Calculator.NumberFormat)
                _Label7_3.Text = Format(jf, Calculator.NumberFormat)
                _Label8_3.Text = 0
            Else
                _Label9_3.Text = Format(cmol.Text / (1 * amol.Text) * _Label7_1.Text, Calculator.NumberFormat)
                Dim hf As Double
                hf = Format(_Label8_6.Text - xf, Calculator.NumberFormat)
                _Label8_3.Text = Format(hf, Calculator.NumberFormat)
                _Label7_3.Text = 0
            End If
        ElseIf Channel1MaxText.Text = ("") Or Channel2MaxText.Text = ("") And Not Channel3MaxText.Text = ("") Then
            ' Takes stream 3's per-width amount, then derives streams 2 and 1 from it as that
            ' amount × (own mol / cmol) divided by the stream's concentration fraction. Example:
            ' 40 / 4 × 0.5 = 5, and with bmol 2, cmol 1 and bcon 50, stream 2 = 5 × 2 / 0.5 = 20.
            _Label9_3.Text = Format(Channel3MaxText.Text / (1 * Channel3MaxWidthText.Text) * (_cconBox.Text / 100), Calculator.NumberFormat)
            _Label8_5.Text = Format(_Label9_3.Text * (bmol.Text / (1 * cmol.Text)) / (_bconBox.Text / 100), Calculator.NumberFormat)
            _Label7_2.Text = Format(_Label9_3.Text * (amol.Text / (1 * cmol.Text)) / (_aconBox.Text / 100), Calculator.NumberFormat)
        End If
        '-----------------------------------------------------------------------
        If scaleByWidths = True Then
            Label12.Text = ("Material balance")
            Label13.Text = ("Massive flow rate [ kg/h ] / molar ratio")
            Label14.Text = ("( Molar flow rate [ kmol/h ] / volumes as flow rate [ m3/h ] )")
            ' Scales the per-width results back to totals by multiplying each by its stream's
            ' width, reversing the earlier division; e.g. 25 at width 2 becomes 50.
            If Not IsNothing(CDbl(_Label7_1.Text)) Then
                _Label7_1.Text = (_Label7_1.Text * 1 * Channel1MaxWidthText.Text)
                _Label8_6.Text = (_Label8_6.Text * 1 * Channel2MaxWidthText.Text)
            End If
            '------------------------------------------------------------------------
            If Not IsNothing(CDbl(_Label7_2.Text)) Then
                _Label7_2.Text = (_Label7_2.Text * 1 * Channel1MaxWidthText.Text)
                _Label8_5.Text = (_Label8_5.Text * 1 * Channel2MaxWidthText.Text)
            End If
            '------------------------------------------------------------------------
            If Not IsNothing(CDbl(_Label7_3.Text)) Then
                _Label7_3.Text = (_Label7_3.Text * 1 * Channel1MaxWidthText.Text)
                _Label8_3.Text = (_Label8_3.Text * 1 * Channel2MaxWidthText.Text)
            End If
            '------------------------------------------------------------------------
            If Not IsNothing(CDbl(ff)) Then _Label9_3.Text = (_Label9_3.Text * 1 * Channel3MaxWidthText.Text)
            scaleByWidths = False
            mmswap.CheckState = CheckState.Unchecked
        End If
L0:     ApplicationHelper.ReportError()

    End Sub
    ''' <summary>
    ''' Sets an 8-column, 2-decimal layout before ExportGridToFile is called. The row count is the
    ''' component count plus two, and compn.Text + 2 adds numerically because one operand is a
    ''' number: compn 3 gives 5, the row index where RecordRowEntry writes TOTAL.
    ''' </summary>
    Private Sub ConfigureSession(ByVal sender As Object, ByVal e As System.EventArgs) Handles mol_save.Click

        Calculator.SecondTableColumns = 8
        Calculator.SecondTableRows = compn.Text + 2
        Calculator.DecimalPlaces = 2
        Calculator.ExportGridToFile()
    End Sub
    ''' <summary>
    ''' Stores one component per click into grid row Calculator.CalcMode, then advances CalcMode.
    ''' When that row equals the component count, it also labels the TOTAL row, disables the button
    ''' and runs the recalculation for the checked mode. Errors, such as a row index beyond the
    ''' grid, jump to L0.
    ''' </summary>
    Private Sub RecordRowEntry(ByVal sender As Object, ByVal e As System.EventArgs) Handles Command4.Click

        On Error GoTo L0
        Dim j As Integer
        Dim ff As DataGridView = DataGrid()
        '------------------------------------------------------------------------------------------------------------------------------------------------
        If weights.Checked = True Then
            ff(0, Calculator.CalcMode).Value = comp_name.Text
            ff(2, Calculator.CalcMode).Value = _data_1_1.Text
            ff(3, Calculator.CalcMode).Value = _data_1_2.Text
        ElseIf massv.Checked = True Then
            ff(0, Calculator.CalcMode).Value = comp_name.Text
            ff(2, Calculator.CalcMode).Value = _data_1_1.Text
            ff(3, Calculator.CalcMode).Value = _data_1_2.Text
        ElseIf volume.Checked = True Then
            ff(0, Calculator.CalcMode).Value = comp_name.Text
            ff(2, Calculator.CalcMode).Value = _data_1_1.Text
            ff(3, Calculator.CalcMode).Value = _data_1_2.Text
            ff(4, Calculator.CalcMode).Value = _data_1_3.Text
        End If
        ff = Nothing
        '------------------------------------------------------------------------------------------------------------------------------------------------
        If Calculator.CalcMode = Val(compn.Text) Then
            Dim fff As DataGridView = DataGrid()
            Command4.Text = ("Save all data")
            j = Val(compn.Text) + 2
            fff(0, j).Value = ("TOTAL")
            Command4.Enabled = False
            fff = Nothing
            '------------------------------------------------------------------------------------------------------------------------------------------------
            If massmol.Checked = True Then
                Calculator.RecalculateGridTotals()
                Calculator.ResetDisplay()
            End If
            If volume.Checked = True Then
                Calculator.RecalculateSheetFull()
                Calculator.ResetDisplay()
            End If
            If massv.Checked = True Then
                Calculator.RecalculateSheetRatios()
                Calculator.ResetDisplay()
            End If
            If weights.Checked = True Then
                Calculator.RecalculateSheetShares()
                Calculator.ResetDisplay()
            End If

        End If
        ' CalcMode advances after every stored row, including the final one, and IsSolved is set
        ' on every click that gets this far.
        Calculator.CalcMode = Calculator.CalcMode + 1
        Calculator.IsSolved = True
L0:     ApplicationHelper.ReportError()

    End Sub
    ''' <summary>
    ''' Lays out the input grid for the selected mode. Row 0 holds the column names, the matching
    ''' input labels and boxes are shown, and Calculator.Tolerance takes the component count.
    ''' Columns 1 to 8 widen by 500 on every click, so repeated clicks keep growing them.
    ''' </summary>
    Private Sub BuildInputGrid(ByVal sender As Object, ByVal e As System.EventArgs) Handles mol_okay.Click

        If Val(compn.Text) <= 0 Then
            MsgBox(("Calculation can't be performed with insufficient data!"), MsgBoxStyle.OkOnly, Nothing)
            Exit Sub
        End If
        Dim ii, j As Integer
        Dim k As Byte
        Dim ff As DataGridView = DataGrid()
        ff.Columns(0).Width = 200
        ff(0, 0).Value = ("Components")
        ii = CInt(Val(compn.Text)) + 3
        j = 9
        Calculator.Tolerance = Val(compn.Text)
        ' Tolerance holds the component count here, so compn 3 gives an 8-row grid.
        ff.RowCount = Calculator.Tolerance + 5
        '**********************************************************************************************************
        If weights.Checked = True Then
            Calculator.SelectedLevel = 2
            _data_label_0.Visible = True
            _data_label_1.Visible = True
            _data_label_2.Visible = True
            _data_label_3.Visible = False
            _data_1_0.Visible = True
            _data_1_1.Visible = True
            _data_1_2.Visible = True
            _data_1_3.Visible = False
            _data_label_0.Text = ("Weight flow rate ")
            _data_label_1.Text = ("Molar flow rate ")
            _data_label_2.Text = ("Volume flow rate ")
            ff(1, 0).Value = ("Molar weight")
            'oo---------------------------------------------------------
            ff(2, 0).Value = ("Weight flow rate")
            'oo---------------------------------------------------------
            ff(3, 0).Value = ("Molar flow rate")
            'oo---------------------------------------------------------
            ff(4, 0).Value = ("Mole percent")
            'oo---------------------------------------------------------
            ff(5, 0).Value = ("Weight percent")
            'oo---------------------------------------------------------
            ff(6, 0).Value = ("Volume percent")
            'oo---------------------------------------------------------
        ElseIf massv.Checked = True Then
            Calculator.SelectedLevel = 2
            _data_label_0.Visible = True
            _data_label_1.Visible = True
            _data_label_2.Visible = True
            _data_label_3.Visible = False
            _data_1_0.Visible = True
            _data_1_1.Visible = True
            _data_1_2.Visible = True
            _data_1_3.Visible = False
            _data_label_0.Text = ("Molar flow rate")
            _data_label_1.Text = ("Molar flow rate ")
            _data_label_2.Text = ("Volume flow rate ")
            ff(1, 0).Value = ("Molar weight")
            'oo---------------------------------------------------------
            ff(2, 0).Value = ("Molar flow rate")
            'oo---------------------------------------------------------
            ff(3, 0).Value = ("Weight flow rate")
            'oo---------------------------------------------------------
            ff(4, 0).Value = ("Mole percent")
            'oo---------------------------------------------------------
            ff(5, 0).Value = ("Weight percent")
            'oo---------------------------------------------------------
            ff(6, 0).Value = ("Volume percent")
            'oo---------------------------------------------------------
            ff(7, 0).Value = ("Volume flow rate")
            'oo---------------------------------------------------------
        ElseIf volume.Checked = True Then
            Calculator.SelectedLevel = 2
            _data_label_0.Visible = True
            _data_label_1.Visible = True
            _data_label_2.Visible = True
            _data_label_3.Visible = True
            _data_1_0.Visible = True
            _data_1_1.Visible = True
            _data_1_2.Visible = True
            _data_1_3.Visible = True
            _data_label_0.Text = ("Volume flow rate")
            _data_label_1.Text = ("Molar flow rate ")
            _data_label_2.Text = ("Volume flow rate ")
            _data_label_3.Text = ("Total density")
            ff(1, 0).Value = ("Molar weight")
            'oo---------------------------------------------------------
            ff(2, 0).Value = ("Molar flow rate")
            'oo---------------------------------------------------------
            ff(3, 0).Value = ("Weight flow rate")
            'oo---------------------------------------------------------
            ff(4, 0).Value = ("Mole percent")
            'oo---------------------------------------------------------
            ff(5, 0).Value = ("Weight percent")
            'oo---------------------------------------------------------
            ff(6, 0).Value = ("Volume percent")
            'oo---------------------------------------------------------
            ff(7, 0).Value = ("Volume flow rate")
            'oo---------------------------------------------------------
            ff(8, 0).Value = ("Component density")
            'oo---------------------------------------------------------
        End If
        ff = Nothing
        k = 1
        Do
            DataGrid().Columns(k).Width = DataGrid().Columns(k).Width + 500
            k = k + 1
        Loop Until k > 8
        ' The button is relabelled and mol_okay is locked only when there is more than one
        ' component; next_comp is enabled either way.
        If Val(compn.Text) > 1 Then
            next_comp.Text = ("Next component")
            mol_okay.Enabled = False
        End If
        next_comp.Enabled = True

    End Sub
    ''' <summary>
    ''' Resets Calculator's calculation state and disables the clear button; the mode setup handlers
    ''' enable it again.
    ''' </summary>
    Private Sub ClearCalculation(ByVal sender As Object, ByVal e As System.EventArgs) Handles mol_clear.Click

        Calculator.ResetCalculationState()
        mol_clear.Enabled = False

    End Sub
    ''' <summary>
    ''' Runs on every change of the weights option, whether it becomes checked or unchecked. The
    ''' sheet is reset and the grid laid out again either way, while the weights headings and inputs
    ''' are applied only when the option becomes checked.
    ''' </summary>
    Private Sub SetupWeightsMode(ByVal sender As Object, ByVal e As System.EventArgs) Handles weights.CheckedChanged

        ' Val reads only a leading number, so empty or non-numeric text gives 0 and stops here
        ' before CInt below sees it.
        If Val(compn.Text) <= 0 Then
            MsgBox(("Calculation can't be performed with insufficient data!"), MsgBoxStyle.OkOnly, Nothing)
            Exit Sub
        End If
        Calculator.ResetSheetState()
        Dim g, k As Integer
        Dim j As Byte
        Dim ff As DataGridView = DataGrid()
        '-----------------------------------------------------------------------
        g = 0
        k = 0
        ' The layout is rebuilt unless the grid control's Text is TOTAL. It creates rows 0 to
        ' compn + 2, the last being where RecordRowEntry writes TOTAL, plus 9 columns whose data
        ' columns are 100 wide.
        If Not ff.Text = ("TOTAL") Then
            ff.Columns(0).Width = 200
            ff.Text = ("Components")
            ff.RowCount = CInt(compn.Text) + 3
            ff.ColumnCount = 9
            j = 1
            Do
                ff.Columns(j).Width = 100
                j = j + 1
            Loop Until j > 8
        End If
        ' Assigning the text to Tolerance converts it implicitly, so Tolerance mirrors the
        ' component count.
        Calculator.Tolerance = compn.Text
        If weights.Checked = True Then
            Calculator.SelectedLevel = 2
            _data_label_0.Visible = True
            _data_label_1.Visible = True
            _data_label_2.Visible = True
            _data_label_3.Visible = False
            _data_1_0.Visible = True
            _data_1_1.Visible = True
            _data_1_2.Visible = True
            _data_1_3.Visible = False
            _data_label_0.Text = ("Weight flow rate ")
            _data_label_1.Text = ("Molar flow rate ")
            _data_label_2.Text = ("Volume flow rate ")
            ff(1, 0).Value = ("Molar weight")
            ff(2, 0).Value = ("Weight flow rate")
            ff(3, 0).Value = ("Molar flow rate")
            ff(4, 0).Value = ("Mole percent")
            ff(5, 0).Value = ("Weight percent")
            ff(6, 0).Value = ("Volume percent")
        End If
        ff = Nothing
        ' With more than one component, the entry button is relabelled for stepping through
        ' components and mol_okay is locked; the clear and entry buttons are enabled in every
        ' case.
        If Val(compn.Text) > 1 Then
            Command4.Text = ("Next component")
            mol_okay.Enabled = False
        End If
        mol_clear.Enabled = True
        Command4.Enabled = True

    End Sub
    ''' <summary>
    ''' Follows the same sequence as SetupWeightsMode for the mass option: reset, lay out again,
    ''' then apply the molar-flow headings with a volume flow column 7 when checked. It also runs
    ''' when the option is unchecked.
    ''' </summary>
    Private Sub SetupMassMode(ByVal sender As Object, ByVal e As System.EventArgs) Handles massv.CheckedChanged

        If Val(compn.Text) <= 0 Then
            MsgBox(("Calculation can't be performed without component number "), MsgBoxStyle.OkOnly, Nothing)
            Exit Sub
        End If

        Calculator.ResetSheetState()
        '------------------------------------------------------------------------
        Dim g, k As Integer
        Dim j As Byte
        Dim ff As DataGridView = DataGrid()
        '------------------------------------------------------------------------------
        g = 0
        k = 0
        ' Here the Components heading goes into cell (0, 0), since g and k are both zero.
        If Not ff.Text = ("TOTAL") Then
            ff.Columns(0).Width = 200
            ff(g, k).Value = ("Components")
            ff.RowCount = CInt(compn.Text) + 3
            ff.ColumnCount = 9
            j = 1
            Do
                ff.Columns(j).Width = 100
                j = j + 1
            Loop Until j > 8
        End If
        Calculator.Tolerance = compn.Text
        If massv.Checked = True Then
            Calculator.SelectedLevel = 2
            _data_label_0.Visible = True
            _data_label_1.Visible = True
            _data_label_2.Visible = True
            _data_label_3.Visible = False
            _data_1_0.Visible = True
            _data_1_1.Visible = True
            _data_1_2.Visible = True
            _data_1_3.Visible = False
            _data_label_0.Text = ("Molar flow rate")
            _data_label_1.Text = ("Molar flow rate ")
            _data_label_2.Text = ("Volume flow rate ")
            ff(1, 0).Value = ("Molar weight")
            ff(2, 0).Value = ("Molar flow rate")
            ff(3, 0).Value = ("Weight flow rate")
            ff(4, 0).Value = ("Mole percent")
            ff(5, 0).Value = ("Weight percent")
            ff(6, 0).Value = ("Volume percent")
            ff(7, 0).Value = ("Volume flow rate")
        End If
        ff = Nothing
        If Val(compn.Text) > 1 Then
            Command4.Text = ("Next component")
            mol_okay.Enabled = False
        End If
        mol_clear.Enabled = True
        Command4.Enabled = True

    End Sub
    ''' <summary>
    ''' This is the volume counterpart: data columns are 500 wide, and all four inputs are shown,
    ''' the fourth labelled Total density, with component density in column 8.
    ''' </summary>
    Private Sub SetupVolumeMode(ByVal sender As Object, ByVal e As System.EventArgs) Handles volume.CheckedChanged

        If Val(compn.Text) <= 0 Then
            MsgBox(("Calculation can't be performed with insufficient data!"), MsgBoxStyle.OkOnly, Nothing)
            Exit Sub
        End If
        Calculator.ResetSheetState()
        '---------------------------------------------------------------------
        Dim g, k As Integer
        Dim j As Byte
        Dim ff As DataGridView = DataGrid()
        '---------------------------------------------------------------------
        g = 0
        k = 0
        If Not ff.Text = ("TOTAL") Then
            ff.Columns(0).Width = 200
            ff(g, k).Value = ("Components")
            ff.RowCount = CInt(compn.Text) + 3
            ff.ColumnCount = 9
            j = 1
            Do
                ff.Columns(j).Width = 500
                j = j + 1
            Loop Until j > 8
        End If
        Calculator.Tolerance = compn.Text
        If volume.Checked = True Then
            Calculator.SelectedLevel = 2
            _data_label_0.Visible = True
            _data_label_1.Visible = True
            _data_label_2.Visible = True
            _data_label_3.Visible = True
            _data_1_0.Visible = True
            _data_1_1.Visible = True
            _data_1_2.Visible = True
            _data_1_3.Visible = True
            _data_label_0.Text = ("Volume flow rate")
            _data_label_1.Text = ("Molar flow rate ")
            _data_label_2.Text = ("Volume flow rate ")
            _data_label_3.Text = ("Total density")
            ff(1, 0).Value = ("Molar weight")
            ff(2, 0).Value = ("Molar flow rate")
            ff(3, 0).Value = ("Weight flow rate")
            ff(4, 0).Value = ("Mole percent")
            ff(5, 0).Value = ("Weight percent")
            ff(6, 0).Value = ("Volume percent")
            ff(7, 0).Value = ("Volume flow rate")
            ff(8, 0).Value = ("Component density")
        End If
        ff = Nothing
        If Val(compn.Text) > 1 Then
            Command4.Text = ("Next component")
            mol_okay.Enabled = False
        End If
        Command4.Enabled = True
        mol_clear.Enabled = True

    End Sub
    ''' <summary>
    ''' The handler is empty, so selecting massmol sets up nothing here; that mode takes effect only
    ''' at the last row in RecordRowEntry, where it selects RecalculateGridTotals.
    ''' </summary>
    Private Sub HandleBlankClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles massmol.CheckedChanged

    End Sub
    ''' <summary>
    ''' Computes stage counts for the rectifying and stripping sections. Each section's operating
    ''' line y = FactorI·x + ReferenceFactorK is intersected with the equilibrium curve y = αx / (1
    ''' + (α − 1)x), and the resulting quadratic's coefficients go to SplitSolver.SolveEquilibrium,
    ''' whose ResultLogS is shown formatted. Errors, such as an empty box, jump to L0.
    ''' </summary>
    Private Sub CalculateFluxStrip(ByVal sender As Object, ByVal e As System.EventArgs) Handles Command5.Click

        On Error GoTo L0
        SplitSolver.IsSecondRootRequested = False
        SplitSolver.IsFirstRootRequested = True
        '--------------------------------------------------------------------------------
        SplitSolver.FactorI = R_flux.Text / (R_flux.Text + 1)
        SplitSolver.ReferenceFactorK = tops_text.Text / (R_flux.Text + 1)
        ' Expanding (I·x + K)(1 + (α − 1)x) = αx gives I(α − 1)x² + (I + K(α − 1) − α)x + K = 0.
        ' With α = 2.5, the example becomes 1.0x² − 1.383x + 0.3 = 0.
        SplitSolver.QuadraticCoefficient = SplitSolver.FactorI * (RelativeVolumeBox.Text - 1)
        SplitSolver.LinearCoefficient = (SplitSolver.FactorI + SplitSolver.ReferenceFactorK * (RelativeVolumeBox.Text - 1)) - RelativeVolumeBox.Text
        SplitSolver.ConstantTerm = SplitSolver.ReferenceFactorK
        SplitSolver.RatioJ = RelativeVolumeBox.Text
        SplitSolver.UnitLabel = "Please assign a value to Rel_vol ..."
        SplitSolver.SolveEquilibrium()
        Rect_num.Text = Format(SplitSolver.ResultLogS, Calculator.NumberFormat)
        '-----------------------------------------------------------------------------------
        SplitSolver.FactorI = ((R_flux.Text * f_text.Text + tops_text.Text - (R_flux.Text + 1) * bots_text.Text) / ((R_flux.Text + 1) * (f_text.Text - bots_text.Text)))
        SplitSolver.ReferenceFactorK = ((f_text.Text - tops_text.Text) * bots_text.Text / ((R_flux.Text + 1) * (f_text.Text - bots_text.Text)))
        SplitSolver.QuadraticCoefficient = SplitSolver.FactorI * (rel_strip.Text - 1)
        SplitSolver.LinearCoefficient = (SplitSolver.FactorI + SplitSolver.ReferenceFactorK * (rel_strip.Text - 1)) - rel_strip.Text
        SplitSolver.ConstantTerm = SplitSolver.ReferenceFactorK
        ' The second-root flag is turned on only at this point, so the rectifying solve ran with
        ' it off, while the first-root flag stays on for both solves.
        SplitSolver.IsSecondRootRequested = True
        SplitSolver.RatioJ = rel_strip.Text
        SplitSolver.UnitLabel = "Please assign a value to rel_strip or slope_strip ..."
        SplitSolver.SolveEquilibrium()
        strip_num.Text = Format(SplitSolver.ResultLogS, Calculator.NumberFormat)
L0:     ApplicationHelper.ReportError()

    End Sub
End Class
