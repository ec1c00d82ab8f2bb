Partial Module Calculator

    ''' <summary>
    ''' Rows 1 to compn hold the components and row compn+2 holds the totals; row 0 and row compn+1
    ''' are not written here. The second loop needs the completed GrandAmount and RunningTotal from
    ''' the first, so the two passes cannot be merged into one.
    ''' </summary>
    Public Sub RecalculateSheetFull()
        ' Both an error and the normal end reach errr, so ReportError runs after every call; an error
        ' stops the work midway and leaves the cells written so far in place.
        On Error GoTo errr

        'искомая комбинация

        Dim rx As DataGridView
        Dim k As Integer, i As Integer, n As Integer

        rx = MainForm.DefInstance.DataGrid

        ' compn.Text is converted on every use, and a non-numeric count raises an error that jumps
        ' straight to errr.
        For i = 1 To CInt(MainForm.DefInstance.compn.Text)
            k = 2
            n = i
            QuantityValue = rx.Item(k, n).Value
            k = 3
            n = i
            PercentValue = rx.Item(k, n).Value
            k = 1
            n = i
            ' The total in _data_1_0 is text that is converted implicitly for the multiplication;
            ' a total of 200 with a column 3 percent of 25 puts 50 in column 1.
            rx.Item(k, n).Value = MainForm.DefInstance._data_1_0.Text * (PercentValue / 100) 'искомая команбинация
            RowAmount = rx.Item(k, n).Value
            k = 4
            n = i
            ItemAmount = rx.Item(k, n).Value
            ' GrandAmount sums column 4 and RunningTotal sums the column 1 masses; both become
            ' divisors in the second loop.
            GrandAmount = GrandAmount + rx.Item(k, n).Value 'сумма количеств
            RunningTotal = RunningTotal + RowAmount
            k = 1
            ' The totals row is rewritten on every pass, so it only holds the complete sums after
            ' the last row.
            n = CInt(MainForm.DefInstance.compn.Text) + 2
            rx.Item(k, n).Value = RunningTotal


            k = 4
            n = CInt(MainForm.DefInstance.compn.Text) + 2
            rx.Item(k, n).Value = GrandAmount

            k = 7
            n = i
            ' With column 4 = 3, column 2 = 2 and column 1 = 50 this gives 0.12. A zero mass gives
            ' Infinity or NaN, because Double division does not raise, so the error handler is not
            ' triggered.
            rx.Item(k, n).Value = ItemAmount * QuantityValue / RowAmount
            k = 8
            n = i
            rx.Item(k, n).Value = ItemAmount * QuantityValue
            SumColumnEight = SumColumnEight + rx.Item(k, n).Value
            'сумма атомных весов
        Next i
        For i = 1 To CInt(MainForm.DefInstance.compn.Text)
            k = 1
            n = i
            RowAmount = rx.Item(k, n).Value
            k = 2
            n = i
            QuantityValue = rx.Item(k, n).Value
            k = 4
            n = i
            ItemAmount = rx.Item(k, n).Value
            k = 5
            n = i
            ' Column 5 is the row's share of the column 4 total in percent; for example, 3 out of
            ' 12 gives 25.
            rx.Item(k, n).Value = ItemAmount / GrandAmount * 100
            SumColumnFive = SumColumnFive + rx.Item(k, n).Value
            'сумма процентов грамм-атом вещества
            k = 5
            n = CInt(MainForm.DefInstance.compn.Text) + 2
            rx.Item(k, n).Value = SumColumnFive
            k = 6
            n = i
            ' Column 6 divides column 4 by GrandAmount, as column 5 does, but without the
            ' factor 100.
            rx.Item(k, n).Value = ItemAmount / GrandAmount ' доли по молям
            SumColumnSix = SumColumnSix + rx.Item(k, n).Value
            ' сумма долей т.е. чтобы проверить должна быть 1

            k = 4
            n = CInt(MainForm.DefInstance.compn.Text) + 2
            rx.Item(k, n).Value = GrandAmount
            k = 2
            n = i
            ' Columns 2 and 3 are summed only in this second loop, so their totals appear only if
            ' the first loop finished without an error.
            SumColumnTwo = SumColumnTwo + rx.Item(k, n).Value 'сумма грамм-атомов
            k = 2
            n = CInt(MainForm.DefInstance.compn.Text) + 2
            rx.Item(k, n).Value = SumColumnTwo

            k = 3
            n = i
            SumColumnThree = SumColumnThree + rx.Item(k, n).Value 'сумма грамм-атомов
            k = 3
            n = CInt(MainForm.DefInstance.compn.Text) + 2
            rx.Item(k, n).Value = SumColumnThree

            k = 8
            n = CInt(MainForm.DefInstance.compn.Text) + 2
            rx.Item(k, n).Value = SumColumnEight
        Next i
        rx = Nothing
errr:
        ApplicationHelper.ReportError()
    End Sub

    ''' <summary>
    ''' This routine starts from column 2 and column 3 and derives column 4 itself, instead of
    ''' taking column 1 from the total as the other two routines do; the totals row gets the entered
    ''' total in column 1 rather than a sum.
    ''' </summary>
    Public Sub RecalculateSheetRatios()
        On Error GoTo errr

        Dim rx As DataGridView
        Dim k As Integer, i As Integer, n As Integer

        rx = MainForm.DefInstance.DataGrid

        For i = 1 To CInt(MainForm.DefInstance.compn.Text)
            k = 2
            n = i
            QuantityValue = rx.Item(k, n).Value
            k = 3
            n = i
            PercentValue = rx.Item(k, n).Value
            k = 4
            n = i
            ' For example, column 3 = 10 and column 2 = 2 give 5. A zero in column 2 gives
            ' Infinity or NaN rather than an error.
            rx.Item(k, n).Value = PercentValue / QuantityValue 'искомая комбинация
            RowAmount = rx.Item(k, n).Value
            GrandAmount = GrandAmount + RowAmount
            k = 6
            n = i
            ' The ratio is column 4 over the entered total; 5 with a total of 20 gives 0.25.
            rx.Item(k, n).Value = RowAmount / MainForm.DefInstance._data_1_0.Text ' доли по молям
            RatioValue = rx.Item(k, n).Value
            k = 7
            n = i
            ' Because RowAmount / RatioValue equals the total, this reduces to column 3 over the
            ' total: 10 / (5 / 0.25) = 0.5. When column 4 is 0 the inner division is 0/0 and the
            ' cell gets NaN.
            rx.Item(k, n).Value = (PercentValue / (RowAmount / RatioValue))
            ' молярная масса
        Next i
        For i = 1 To CInt(MainForm.DefInstance.compn.Text)
            k = 3
            n = i
            ' RowAmount is reused here for the column 3 value, not the column 4 value it held in
            ' the first loop.
            RowAmount = rx.Item(k, n).Value
            k = 2
            n = i
            QuantityValue = rx.Item(k, n).Value
            k = 5
            n = i
            ' Column 3 over column 2 recomputes the column 4 value, so this is the row's percent
            ' of GrandAmount; 5 out of 20 gives 25.
            rx.Item(k, n).Value = RowAmount / QuantityValue / GrandAmount * 100
            SumColumnFive = SumColumnFive + rx.Item(k, n).Value

            'сумма процентов грамм-атом вещества
            k = 5
            n = CInt(MainForm.DefInstance.compn.Text) + 2
            rx.Item(k, n).Value = SumColumnFive
            k = 4
            n = CInt(MainForm.DefInstance.compn.Text) + 2
            rx.Item(k, n).Value = GrandAmount

            k = 2
            n = i
            SumColumnTwo = SumColumnTwo + rx.Item(k, n).Value 'сумма грамм-атомов
            k = 2
            n = CInt(MainForm.DefInstance.compn.Text) + 2
            rx.Item(k, n).Value = SumColumnTwo

            k = 3
            n = i
            SumColumnThree = SumColumnThree + rx.Item(k, n).Value 'сумма масс
            k = 3
            n = CInt(MainForm.DefInstance.compn.Text) + 2
            rx.Item(k, n).Value = SumColumnThree
            k = 1
            n = CInt(MainForm.DefInstance.compn.Text) + 2
            ' The text is stored as it was entered and is rewritten on every pass.
            rx.Item(k, n).Value = MainForm.DefInstance._data_1_0.Text

        Next i
        rx = Nothing
errr:
        ApplicationHelper.ReportError()
    End Sub

    ''' <summary>
    ''' The first loop builds the masses in column 1 and the column 4 quotients; the second loop
    ''' turns those quotients into percentages and fractions of their sum, and unlike the other
    ''' routines it also writes the column 6 total.
    ''' </summary>
    Public Sub RecalculateSheetShares()
        On Error GoTo errr

        Dim rx As DataGridView
        Dim k As Integer, i As Integer, n As Integer

        rx = MainForm.DefInstance.DataGrid

        For i = 1 To CInt(MainForm.DefInstance.compn.Text)
            k = 2
            n = i
            QuantityValue = rx.Item(k, n).Value
            k = 3
            n = i
            PercentValue = rx.Item(k, n).Value
            k = 1
            n = i
            rx.Item(k, n).Value = MainForm.DefInstance._data_1_0.Text * (PercentValue / 100)
            RowAmount = rx.Item(k, n).Value
            k = 4
            n = i
            rx.Item(k, n).Value = RowAmount / QuantityValue
            ' Example: total 100, percents 60 and 40, column 2 values 30 and 20. Column 1 becomes
            ' 60 and 40, column 4 becomes 2 and 2, GrandAmount is 4 and RunningTotal is 100.
            GrandAmount = GrandAmount + RowAmount / QuantityValue
            RunningTotal = RunningTotal + RowAmount
            k = 1
            n = CInt(MainForm.DefInstance.compn.Text) + 2
            rx.Item(k, n).Value = RunningTotal
        Next i
        For i = 1 To CInt(MainForm.DefInstance.compn.Text)
            k = 1
            n = i
            RowAmount = rx.Item(k, n).Value
            k = 2
            n = i
            QuantityValue = rx.Item(k, n).Value
            k = 5
            n = i
            ' Continuing the example, each row gets 2 / 4 * 100 = 50.
            rx.Item(k, n).Value = (RowAmount / QuantityValue) / GrandAmount * 100
            SumColumnFive = SumColumnFive + rx.Item(k, n).Value
            'сумма процентов грамм-атом вещества
            k = 5
            n = CInt(MainForm.DefInstance.compn.Text) + 2
            rx.Item(k, n).Value = SumColumnFive
            k = 6
            n = i
            ' This is the column 5 value without the factor 100, so 0.5 for each row in the
            ' example.
            rx.Item(k, n).Value = (RowAmount / QuantityValue) / GrandAmount ' доли по молям
            SumColumnSix = SumColumnSix + rx.Item(k, n).Value
            ' сумма долей т.е. чтобы проверить должна быть 1
            k = 6
            n = CInt(MainForm.DefInstance.compn.Text) + 2
            rx.Item(k, n).Value = SumColumnSix

            k = 4
            n = CInt(MainForm.DefInstance.compn.Text) + 2
            rx.Item(k, n).Value = GrandAmount
            k = 2
            n = i
            SumColumnTwo = SumColumnTwo + rx.Item(k, n).Value 'сумма грамм-атомов
            k = 2
            n = CInt(MainForm.DefInstance.compn.Text) + 2
            rx.Item(k, n).Value = SumColumnTwo

            k = 3
            n = i
            SumColumnThree = SumColumnThree + rx.Item(k, n).Value 'сумма грамм-атомов
            k = 3
            n = CInt(MainForm.DefInstance.compn.Text) + 2
            rx.Item(k, n).Value = SumColumnThree

        Next i
        rx = Nothing
errr:
        ApplicationHelper.ReportError()
    End Sub

    ''' <summary>
    ''' The two captions are arranged in one of three ways. While the selection box is visible, both
    ''' get resource prefixes, with the box text and itemName. Otherwise checkBox1 decides whether
    ''' Label5 shows the LabelEleven text and Label6 shows itemName, or the reverse, each with its
    ''' own suffix.
    ''' </summary>
    Public Sub ShowStatusLabels(ByVal itemName As String)

        With MainForm.DefInstance
            If .GetSelectionBox().Visible = True Then
                .Label5.Text = ResourceStrings.GetString(133306419) + .GetSelectionBox().Text
                .Label6.Text = ResourceStrings.GetString(133306461) + itemName

            ElseIf .checkBox1.Checked = True Then
                .Label5.Text = .GetLabelEleven().Text + ResourceStrings.GetString(133306393)
                .Label6.Text = itemName + ResourceStrings.GetString(133306374)
            Else
                .Label5.Text = itemName + ResourceStrings.GetString(133306374)
                .Label6.Text = .GetLabelEleven().Text + ResourceStrings.GetString(133306393)
            End If
        End With
    End Sub

    ''' <summary>
    ''' This zeroes every accumulator, returns the counters and the four _data inputs to 1, and sets
    ''' compn to 1 so the recalculation loops cover one row. It removes every grid column and row,
    ''' unchecks weights, massv and volume, and disables Command4.
    ''' </summary>
    Public Sub ResetCalculationState()
        ' Resume Next skips any failing statement and carries on with the rest, so a partly failed
        ' reset can leave some controls unchanged.
        On Error Resume Next
        Dim k As Integer, i As Integer
        With MainForm.DefInstance
            CalcMode = 1
            CumulativeRatio = 0
            CumulativeValue = 0
            SubtotalP = 0
            QuantityValue = 0
            PercentValue = 0
            RowAmount = 0
            RunningTotal = 0
            GrandAmount = 0
            SumColumnEight = 0
            SumColumnSix = 0
            SumColumnFive = 0
            SumColumnTwo = 0
            SumColumnThree = 0
            AttemptCount = 1
            .compn.Text = 1
            .comp_name.Text = ""
            ._data_1_0.Text = 1
            ._data_1_1.Text = 1
            ._data_1_2.Text = 1
            ._data_1_3.Text = 1
            k = 1
            i = 1
            .DataGrid.Text = ""
            k = 1
            i = 0
            .DataGrid.Text = ""
            k = 0
            i = 1
            .DataGrid.Text = ""

            ' With no columns or rows left, a recalculation that runs before the grid is rebuilt
            ' fails on its first cell access and jumps to its error handler.
            .DataGrid.Columns.Clear()
            .DataGrid.Rows.Clear()


            .weights.Checked = False
            .massv.Checked = False
            .volume.Checked = False
            .Command4.Enabled = False
        End With
    End Sub

    ''' <summary>
    ''' This resets the same fields as ResetCalculationState, but it keeps compn, the check boxes
    ''' and Command4, and it leaves a 2 by 2 grid.
    ''' </summary>
    Public Sub ResetSheetState()

        On Error Resume Next
        With MainForm.DefInstance
            CalcMode = 1
            CumulativeRatio = 0
            CumulativeValue = 0
            SubtotalP = 0
            QuantityValue = 0
            PercentValue = 0
            RowAmount = 0
            RunningTotal = 0
            GrandAmount = 0
            SumColumnEight = 0
            SumColumnSix = 0
            SumColumnFive = 0
            SumColumnTwo = 0
            SumColumnThree = 0
            AttemptCount = 1
            .comp_name.Text = ""
            ._data_1_0.Text = 1
            ._data_1_1.Text = 1
            ._data_1_2.Text = 1
            ._data_1_3.Text = 1

            ' These cell writes run before the clear; if the grid has fewer than two rows or
            ' columns, the access raises and Resume Next skips it.
            .DataGrid.Item(1, 1).Value = ""
            .DataGrid.Item(1, 0).Value = ""
            .DataGrid.Item(0, 1).Value = ""

            .DataGrid.Columns.Clear()
            .DataGrid.Rows.Clear()

            ' Afterwards, only indices 0 and 1 exist in each direction, so the grid still has to
            ' grow before a recalculation with compn of 1 or more can reach its totals row.
            .DataGrid.ColumnCount = 2
            .DataGrid.RowCount = 2
        End With
    End Sub


    ''' <summary>
    ''' Each of the ten input boxes whose text equals resource string 133194484 is given the value
    ''' 1; boxes with any other text, including empty ones, are left unchanged.
    ''' </summary>
    Public Sub FillEmptyInputsWithOne()
        ' nr holds the Integer 1 as an Object and is converted to the text "1" when it is
        ' assigned.
        Dim nr As Object = 1
        With MainForm.DefInstance
            If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                .GetInputBox10().Text = nr
            End If
            If .GetInputBox09().Text = ResourceStrings.GetString(133194484) Then
                .GetInputBox09().Text = nr
            End If
            If .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                .GetInputBox01().Text = nr
            End If
            If .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                .GetInputBox02().Text = nr
            End If
            If .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                .GetInputBox03().Text = nr
            End If
            If .GetInputBox04().Text = ResourceStrings.GetString(133194484) Then
                .GetInputBox04().Text = nr
            End If
            If .GetInputBox05().Text = ResourceStrings.GetString(133194484) Then
                .GetInputBox05().Text = nr
            End If
            If .GetInputBox06().Text = ResourceStrings.GetString(133194484) Then
                .GetInputBox06().Text = nr
            End If
            If .GetInputBox07().Text = ResourceStrings.GetString(133194484) Then
                .GetInputBox07().Text = nr
            End If
            If .GetInputBox08().Text = ResourceStrings.GetString(133194484) Then
                .GetInputBox08().Text = nr
            End If

            ' Help entry 8 is cleared whether or not any box was changed.
            SetHelpText(8, "")
        End With
    End Sub

    ''' <summary>
    ''' Visible boxes are scanned in the order 10, 01 to 08, then 09, and each match sets HasValue
    ''' and copies that box's text. A later match therefore wins, and box 09 beats all the others
    ''' within a pass.
    ''' </summary>
    Public Sub CaptureNonEmptyField(ByVal mode As Byte)

        With MainForm.DefInstance

            ' And evaluates both sides, but a hidden box never matches, whatever its text.
            If .GetInputBox10().Visible And .GetInputBox10().Text = "" Then
                LastFilledText = .GetInputBox10().Text
                HasValue = True
            End If

            If .GetInputBox01().Visible And .GetInputBox01().Text = "" Then
                LastFilledText = .GetInputBox01().Text
                HasValue = True
            End If

            If .GetInputBox02().Visible And .GetInputBox02().Text = "" Then
                LastFilledText = .GetInputBox02().Text
                HasValue = True
            End If

            If .GetInputBox03().Visible And .GetInputBox03().Text = "" Then
                LastFilledText = .GetInputBox03().Text
                HasValue = True
            End If

            If .GetInputBox04().Visible And .GetInputBox04().Text = "" Then
                LastFilledText = .GetInputBox04().Text
                HasValue = True
            End If

            If .GetInputBox05().Visible And .GetInputBox05().Text = "" Then
                LastFilledText = .GetInputBox05().Text
                HasValue = True
            End If

            If .GetInputBox06().Visible And .GetInputBox06().Text = "" Then
                LastFilledText = .GetInputBox06().Text
                HasValue = True
            End If

            If .GetInputBox07().Visible And .GetInputBox07().Text = "" Then
                LastFilledText = .GetInputBox07().Text
                HasValue = True
            End If

            If .GetInputBox08().Visible And .GetInputBox08().Text = "" Then
                LastFilledText = .GetInputBox08().Text
                HasValue = True
            End If

            If .GetInputBox09().Visible And .GetInputBox09().Text = "" Then
                LastFilledText = .GetInputBox09().Text
                HasValue = True
            End If
            ' Only mode 1 adds the resource-string test; any other mode value checks only for
            ' empty text. Because this pass runs second, a box that matches the resource string
            ' overrides an empty box found in the first pass.
            Select Case mode
                Case 1
                    If .GetInputBox10().Visible And .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        LastFilledText = .GetInputBox10().Text
                        HasValue = True
                    End If

                    If .GetInputBox01().Visible And .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        LastFilledText = .GetInputBox01().Text
                        HasValue = True
                    End If

                    If .GetInputBox02().Visible And .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        LastFilledText = .GetInputBox02().Text
                        HasValue = True
                    End If

                    If .GetInputBox03().Visible And .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                        LastFilledText = .GetInputBox03().Text
                        HasValue = True
                    End If

                    If .GetInputBox04().Visible And .GetInputBox04().Text = ResourceStrings.GetString(133194484) Then
                        LastFilledText = .GetInputBox04().Text
                        HasValue = True
                    End If

                    If .GetInputBox05().Visible And .GetInputBox05().Text = ResourceStrings.GetString(133194484) Then
                        LastFilledText = .GetInputBox05().Text
                        HasValue = True
                    End If

                    If .GetInputBox06().Visible And .GetInputBox06().Text = ResourceStrings.GetString(133194484) Then
                        LastFilledText = .GetInputBox06().Text
                        HasValue = True
                    End If

                    If .GetInputBox07().Visible And .GetInputBox07().Text = ResourceStrings.GetString(133194484) Then
                        LastFilledText = .GetInputBox07().Text
                        HasValue = True
                    End If

                    If .GetInputBox08().Visible And .GetInputBox08().Text = ResourceStrings.GetString(133194484) Then
                        LastFilledText = .GetInputBox08().Text
                        HasValue = True
                    End If

                    If .GetInputBox09().Visible And .GetInputBox09().Text = ResourceStrings.GetString(133194484) Then
                        LastFilledText = .GetInputBox09().Text
                        HasValue = True
                    End If

            End Select
        End With
    End Sub

End Module
