''' <summary>
''' Everything declared in this Module is shared: one copy of each field exists for the whole
''' program. A value set by any caller stays in place for every later call until something
''' overwrites it.
''' </summary>
Module SplitSolver

    Public ReferenceFactorN As Double, ReferenceFactorO As Double, ReferenceFactorP As Double, ReferenceFactorQ As Double
    ''' <summary>
    ''' The fill variants read Split1Percent to Split6Percent in place of particular input boxes.
    ''' Each must be assigned before its variant runs. Otherwise the variant uses whatever was last
    ''' stored, which is 0 if the field was never set.
    ''' </summary>
    Public Split1Percent As Double, Split2Percent As Double, Split3Percent As Double
    Public Split4Percent As Double, Split5Percent As Double, Split6Percent As Double
    ''' <summary>
    ''' The two request flags decide which branches of SolveEquilibrium run. Each flag is set back
    ''' to False only at the end of a branch that completes, so a branch that stops on a warning
    ''' leaves its flag True for the next call.
    ''' </summary>
    Public IsPendingFlagX As Boolean, IsFirstRootRequested As Boolean, IsSecondRootRequested As Boolean
    ''' <summary>
    ''' SolveEquilibrium overwrites ResultRatioA, BottomDelta, ScaleFactor and Discriminant on every
    ''' branch that gets past the root checks; Discriminant is written even when the branch then
    ''' stops.
    ''' </summary>
    Public ResultRatioA As Double, BottomDelta As Double, ScaleFactor As Double, Discriminant As Double
    ''' <summary>
    ''' ConstantTerm and QuadraticCoefficient are the constant and squared coefficients of the
    ''' quadratic. The caller must set them before a request flag is raised.
    ''' </summary>
    Public ConstantTerm As Double, QuadraticCoefficient As Double, ReferenceFactorG As Double, ReferenceFactorH As Double
    ''' <summary>
    ''' FactorI and RatioJ are inputs that SolveEquilibrium only reads. They enter every formula
    ''' applied after the root is chosen.
    ''' </summary>
    Public FactorI As Double, RatioJ As Double, ReferenceFactorK As Double, ReferenceFactorL As Double, ReferenceFactorM As Double
    ''' <summary>
    ''' SolvedRoot keeps its value between calls. SolveEquilibrium relies on this stale value to
    ''' tell whether a fresh root was accepted, so resetting it elsewhere changes that check.
    ''' </summary>
    Public LinearCoefficient As Double, CorrectionFactor As Double, SolvedRoot As Double, TopDelta As Double
    ''' <summary>
    ''' ResultRatioR and ResultLogS are final outputs; ResultLogS is the logarithm of ResultRatioR
    ''' taken to the base ResultRatioA.
    ''' </summary>
    Public ResultRatioR As Double, ResultLogS As Double
    ''' <summary>
    ''' UnitLabel is appended to the end of each warning text that SolveEquilibrium shows.
    ''' </summary>
    Public UnitLabel As String



    '按原始组成计算当量-气化率-转化率的关系
    Public Sub SolveEquilibrium()

        ' A runtime error, such as tops_text holding non-numeric text, jumps to the error report
        ' at the end. Outputs already assigned keep their new values, later ones keep old values,
        ' and the request flag stays set.
        On Error GoTo out

        ' These locals hold both roots of the quadratic, so each root can be range-tested and then
        ' compared against SolvedRoot.
        Dim firstRoot As Double, secondRoot As Double

        ' The With block is needed only for the text boxes read after a root is found; all other
        ' inputs come from module fields.
        With MainForm.DefInstance

            '先判断当量和气化率或者转化率是否保持着二次项的关系
            If IsFirstRootRequested = True Then
                'QuadraticCoefficient代表二次项，LinearCoefficient代表一次，ConstantTerm代表常数项
                Discriminant = LinearCoefficient ^ 2 - 4 * QuadraticCoefficient * ConstantTerm

                ' A negative discriminant means there are no real roots. Exit Sub leaves straight
                ' from here, so the out label and its error report are skipped on this path, and
                ' IsFirstRootRequested stays True.
                If Discriminant < 0 Then
                    MsgBox(My.Resources._msgbox_text_0105 & UnitLabel, MsgBoxStyle.Exclamation, My.Resources._msgbox_text_0106)
                    Exit Sub
                End If
                '提取<=1的x值方程的根
                firstRoot = (-LinearCoefficient + Math.Sqrt(Discriminant)) / (2 * QuadraticCoefficient)
                ' Both roots use the standard quadratic formula. For example, QuadraticCoefficient
                ' 1, LinearCoefficient -1 and ConstantTerm 0.21 give a discriminant of 0.16 and a
                ' square root of 0.4, so firstRoot is 0.7 and secondRoot is 0.3.
                secondRoot = (-LinearCoefficient - Math.Sqrt(Discriminant)) / (2 * QuadraticCoefficient)

                ' The empty Then branch means a root is accepted only when it lies strictly
                ' between 0 and 1. A root of exactly 0 or exactly 1 is rejected.
                If firstRoot <= 0 Or firstRoot >= 1 Then
                Else
                    SolvedRoot = firstRoot
                End If

                ' This test runs after the firstRoot test, so when both roots lie in range the
                ' second overwrites the first. With roots 0.7 and 0.3, SolvedRoot ends at 0.3.
                If secondRoot <= 0 Or secondRoot >= 1 Then
                Else
                    SolvedRoot = secondRoot
                End If

                ' If neither root was accepted, SolvedRoot still holds its value from before the
                ' call (0 at start, or an earlier root), and that normally matches neither new
                ' root. This comparison, together with the same 0-to-1 window, therefore detects
                ' the no-acceptable-root case without a separate flag.
                If SolvedRoot <= 0 Or SolvedRoot >= 1 Or (SolvedRoot <> firstRoot And SolvedRoot <> secondRoot) Then
                    MsgBox(My.Resources._msgbox_text_0107 & UnitLabel, MsgBoxStyle.Exclamation, My.Resources._msgbox_text_0106)
                    Exit Sub
                End If

                ' ScaleFactor grows linearly with the root. With RatioJ 2 and root 0.3 it is 1 + 1
                ' × 0.3 = 1.3.
                ScaleFactor = 1 + (RatioJ - 1) * SolvedRoot '这个方法是计算x，下面的方法是计算ki
                ' The box text is converted implicitly to Double. In this branch tops_text
                ' supplies the top value and f_text the bottom value; text that cannot convert
                ' raises an error that jumps to out.
                TopDelta = .tops_text.Text - SolvedRoot
                BottomDelta = .f_text.Text - SolvedRoot
                ' With FactorI 1, RatioJ 2 and ScaleFactor 1.3, the denominator is 2 − 1.69 =
                ' 0.31, so CorrectionFactor = 1.3 / 0.31 ≈ 4.19. A zero denominator gives an
                ' infinite Double rather than an error.
                CorrectionFactor = FactorI * ScaleFactor * (RatioJ - 1) / (RatioJ - FactorI * ScaleFactor ^ 2)
                ' ResultRatioR weights each delta by one minus CorrectionFactor times the other
                ' delta. A BottomDelta of zero, where f_text equals the root, makes the
                ' denominator zero.
                ResultRatioR = TopDelta * (1 - CorrectionFactor * BottomDelta) / (BottomDelta * (1 - CorrectionFactor * TopDelta))
                ' Continuing the example, ResultRatioA = 2 / (1 × 1.69) ≈ 1.183.
                ResultRatioA = RatioJ / (FactorI * ScaleFactor ^ 2)
                ' This recomputes the ResultRatioR and ResultRatioA expressions inside Math.Log,
                ' so it equals the log of ResultRatioR to base ResultRatioA. A non-positive ratio
                ' makes Math.Log return NaN or negative infinity instead of throwing, and a base
                ' of exactly 1 divides by zero.
                ResultLogS = Math.Log(TopDelta * (1 - CorrectionFactor * BottomDelta) / (BottomDelta * (1 - CorrectionFactor * TopDelta))) / Math.Log(RatioJ / (FactorI * ScaleFactor ^ 2))
                ' The flag is cleared only here, after every output of this branch is written, so
                ' the same request is not repeated on the next call.
                IsFirstRootRequested = False
            End If

            ' When both flags are set, this branch runs after the first in the same call and
            ' overwrites every output the first produced. If the first branch stopped on a
            ' warning, this branch does not run at all.
            If IsSecondRootRequested = True Then
                'QuadraticCoefficient代表二次项，LinearCoefficient代表一次，ConstantTerm代表常数项
                Discriminant = LinearCoefficient ^ 2 - 4 * QuadraticCoefficient * ConstantTerm

                If Discriminant < 0 Then
                    ' The negative-discriminant warning here uses a different resource text from
                    ' the first branch; the out-of-range warning below shares its text with the
                    ' first branch.
                    MsgBox(My.Resources._msgbox_text_0108 & UnitLabel, MsgBoxStyle.Exclamation, My.Resources._msgbox_text_0106)
                    Exit Sub
                End If
                '提取<=1的x值方程的根
                firstRoot = (-LinearCoefficient + Math.Sqrt(Discriminant)) / (2 * QuadraticCoefficient)
                secondRoot = (-LinearCoefficient - Math.Sqrt(Discriminant)) / (2 * QuadraticCoefficient)

                ' The same strict 0-to-1 window applies here, and again the second root wins when
                ' both qualify.
                If firstRoot <= 0 Or firstRoot >= 1 Then
                Else
                    SolvedRoot = firstRoot
                End If

                If secondRoot <= 0 Or secondRoot >= 1 Then
                Else
                    SolvedRoot = secondRoot
                End If

                ' As in the first branch, this relies on SolvedRoot keeping its earlier value when
                ' no new root was accepted.
                If SolvedRoot <= 0 Or SolvedRoot >= 1 Or (SolvedRoot <> firstRoot And SolvedRoot <> secondRoot) Then
                    MsgBox(My.Resources._msgbox_text_0107 & UnitLabel, MsgBoxStyle.Exclamation, My.Resources._msgbox_text_0106)
                    Exit Sub
                End If

                ' Same ScaleFactor formula as the first branch; the two branches differ only in
                ' which boxes supply the deltas.
                ScaleFactor = 1 + (RatioJ - 1) * SolvedRoot '这个方法是计算x，下面的方法是计算ki
                ' Here f_text supplies the top value and bots_text the bottom, whereas the first
                ' branch pairs tops_text with f_text. The f_text reading therefore acts as bottom
                ' in one branch and top in the other.
                TopDelta = .f_text.Text - SolvedRoot
                BottomDelta = .bots_text.Text - SolvedRoot
                CorrectionFactor = FactorI * ScaleFactor * (RatioJ - 1) / (RatioJ - FactorI * ScaleFactor ^ 2)
                ResultRatioR = TopDelta * (1 - CorrectionFactor * BottomDelta) / (BottomDelta * (1 - CorrectionFactor * TopDelta))
                ResultRatioA = RatioJ / (FactorI * ScaleFactor ^ 2)
                ' As in the first branch, this is the log of ResultRatioR to base ResultRatioA,
                ' with the same NaN and infinity cases.
                ResultLogS = Math.Log(TopDelta * (1 - CorrectionFactor * BottomDelta) / (BottomDelta * (1 - CorrectionFactor * TopDelta))) / Math.Log(RatioJ / (FactorI * ScaleFactor ^ 2))
                ' Clearing happens only after every output is written, so an error part-way
                ' through leaves this request pending.
                IsSecondRootRequested = False
            End If
        End With
' Both normal completion and any runtime error trapped by On Error reach this label, while the
' Exit Sub warning paths above never do.
out:
        ApplicationHelper.ReportError()
    End Sub

    ''' <summary>
    ''' Lays out m_dgv_MB as three blocks, each with a title row followed by three labelled rows,
    ''' which the fill methods later populate. Item takes column then row, so .Item(0, 6) is the
    ''' label column of row 6.
    ''' </summary>
    Sub InitializeResultGrid()

        With MainForm.DefInstance.m_dgv_MB
            ' The height is fixed in pixels. It is not derived from the row count.
            .Height = 250
            ' Thirty rows leave room beyond row 14, the highest row any fill method writes. With
            ' fewer than 15 rows, the fill methods would raise an index error and stop early
            ' through their error handlers.
            .RowCount = 30
            ' Setting width on columns 0 to 2 assumes the grid already has at least three columns.
            ' This sub adds none and has no error handler, so fewer columns throw to the caller.
            .Columns.Item(0).Width = 80
            .Columns.Item(1).Width = 80
            .Columns.Item(2).Width = 80

            ' Column 0 carries the row labels, so its header stays empty. Column 1 later holds
            ' amounts and column 2 fractions.
            .Columns.Item(0).HeaderText = String.Empty
            .Columns.Item(1).HeaderText = My.Resources._mb_comp_header
            .Columns.Item(2).HeaderText = My.Resources._mb_comp_header1

            ' Rows 1, 6 and 11 carry the block titles, and rows 0, 5 and 10 stay blank as
            ' separators. The fill methods never write to these rows.
            .Item(0, 1).Value = My.Resources._mb_row_name_0
            ' Rows 2 to 4 of each block reuse the same three labels (_mb_row_name, _mb_row_name1,
            ' _mb_row_name2). They match the two split rows and the total row that every fill
            ' method writes.
            .Item(0, 2).Value = My.Resources._mb_row_name

            .Item(0, 3).Value = My.Resources._mb_row_name1
            .Item(0, 4).Value = My.Resources._mb_row_name2
            .Item(0, 6).Value = My.Resources._mb_row_name_1

            .Item(0, 7).Value = My.Resources._mb_row_name
            .Item(0, 8).Value = My.Resources._mb_row_name1
            .Item(0, 9).Value = My.Resources._mb_row_name2
            .Item(0, 11).Value = My.Resources._mb_row_name_2

            .Item(0, 12).Value = My.Resources._mb_row_name
            .Item(0, 13).Value = My.Resources._mb_row_name1
            .Item(0, 14).Value = My.Resources._mb_row_name2
            ' This overrides the width of 80 set above; the later assignment is the one that takes
            ' effect.
            .Columns.Item(0).Width = 100
        End With

    End Sub



    ''' <summary>
    ''' Fills columns 1 and 2 of all three blocks, taking the first stream's flow from totalFlow
    ''' instead of a text box. In each block the first and second data rows hold the percentage
    ''' split and its complement, and the third holds their sum. Calculator.ResultScale and
    ''' Calculator.ResultOffset serve only as scratch values between a split row and its total.
    ''' </summary>
    Sub FillStreamTable(ByVal totalFlow As Double)
        '默认流股1不反应得到液体,不回收气体,不回收液体,不回收kcat
        '两种流股按一个流股来计算物料
        '也就是加热炉后的烧焦罐的尾气不详细求组成,用一个流股代表
        '发现流波不是百分比的形式的时候不行

        On Error GoTo out

        ' Every box read inside this block is converted implicitly from text. A blank or
        ' non-numeric box raises an error, so the cells written before it keep their new values
        ' and the rest keep whatever they held.
        With MainForm.DefInstance


            ' For example, totalFlow 200 with _stream_info_1 at 30 stores "60". The value is
            ' stored as text through CStr, so it uses current culture formatting.
            .m_dgv_MB.Item(1, 2).Value = CStr(totalFlow * ._stream_info_1.Text / 100)
            ' The total is built from the value read back from the cell, not from the expression,
            ' so it reflects exactly what the table shows.
            Calculator.ResultScale = .m_dgv_MB.Item(1, 2).Value

            ' Same example: 200 × (100 − 30) / 100 stores "140".
            .m_dgv_MB.Item(1, 3).Value = CStr(totalFlow * ((100 - ._stream_info_1.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 3).Value

            ' Subtracting the negation adds the two values, here 60 − −140 = 200. Unlike +, the -
            ' operator never concatenates text, so the result is numeric whatever types the
            ' Calculator fields hold.
            .m_dgv_MB.Item(1, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)


            ' The second block takes its flow from _stream_info_2 and its percentage from
            ' _stream_info_3, following the same pattern as the first block.
            .m_dgv_MB.Item(1, 7).Value = CStr(._stream_info_2.Text * ._stream_info_3.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 7).Value

            .m_dgv_MB.Item(1, 8).Value = CStr(._stream_info_2.Text * ((100 - ._stream_info_3.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 8).Value

            .m_dgv_MB.Item(1, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            ' The third block pairs _stream_info_4 as flow with _stream_info_5 as percentage.
            .m_dgv_MB.Item(1, 12).Value = CStr(._stream_info_4.Text * ._stream_info_5.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 12).Value

            .m_dgv_MB.Item(1, 13).Value = CStr(._stream_info_4.Text * ((100 - ._stream_info_5.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 13).Value

            .m_dgv_MB.Item(1, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
            '液体

            .m_dgv_MB.Item(2, 2).Value = CStr(._stream_info_1.Text / 100)
            ' Column 2 repeats the split as fractions of one, so 30 becomes 0.3 and its complement
            ' 0.7. The total row then reads 1 for any percentage, even one outside 0 to 100, where
            ' one fraction turns negative.
            Calculator.ResultScale = .m_dgv_MB.Item(2, 2).Value

            .m_dgv_MB.Item(2, 3).Value = CStr((100 - ._stream_info_1.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 3).Value
            .m_dgv_MB.Item(2, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)


            ' Fractions for the second block depend only on _stream_info_3; the second block's
            ' flow box does not enter column 2.
            .m_dgv_MB.Item(2, 7).Value = CStr(._stream_info_3.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 7).Value
            .m_dgv_MB.Item(2, 8).Value = CStr((100 - ._stream_info_3.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 8).Value

            .m_dgv_MB.Item(2, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            ' The same fraction pattern for the third block, driven by _stream_info_5.
            .m_dgv_MB.Item(2, 12).Value = CStr(._stream_info_5.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 12).Value
            .m_dgv_MB.Item(2, 13).Value = CStr((100 - ._stream_info_5.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 13).Value

            .m_dgv_MB.Item(2, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

        End With


' Reached on normal completion and after any conversion error, so the error report runs exactly
' once per invocation.
out:
        ApplicationHelper.ReportError()
    End Sub
    ''' <summary>
    ''' This variant follows the FillStreamTable pattern, but the first stream's percentage comes
    ''' from Split1Percent instead of _stream_info_1, and its flow comes from _stream_info_0. The
    ''' second and third blocks still read their boxes.
    ''' </summary>
    Public Sub FillGridSplit1Fixed()


        On Error GoTo out

        With MainForm.DefInstance


            ' For example, Split1Percent 25 and _stream_info_0 at 400 give "100" here, "300" in
            ' the next row and 400 as the total.
            .m_dgv_MB.Item(1, 2).Value = CStr(Split1Percent * ._stream_info_0.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 2).Value

            .m_dgv_MB.Item(1, 3).Value = CStr(._stream_info_0.Text * ((100 - Split1Percent) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 3).Value

            ' The - - form adds the two cells read back above, so the total equals the stream flow
            ' whenever both splits used the same percentage.
            .m_dgv_MB.Item(1, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)


            .m_dgv_MB.Item(1, 7).Value = CStr(._stream_info_2.Text * ._stream_info_3.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 7).Value

            .m_dgv_MB.Item(1, 8).Value = CStr(._stream_info_2.Text * ((100 - ._stream_info_3.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 8).Value

            .m_dgv_MB.Item(1, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            .m_dgv_MB.Item(1, 12).Value = CStr(._stream_info_4.Text * ._stream_info_5.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 12).Value

            .m_dgv_MB.Item(1, 13).Value = CStr(._stream_info_4.Text * ((100 - ._stream_info_5.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 13).Value

            .m_dgv_MB.Item(1, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
            '液体
            .m_dgv_MB.Item(2, 2).Value = CStr(Split1Percent / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 2).Value
            .m_dgv_MB.Item(2, 3).Value = CStr((100 - Split1Percent) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 3).Value
            .m_dgv_MB.Item(2, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            ' These rows still read _stream_info_3 and _stream_info_5 for the other two blocks,
            ' just as FillStreamTable does.
            .m_dgv_MB.Item(2, 7).Value = CStr(._stream_info_3.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 7).Value
            .m_dgv_MB.Item(2, 8).Value = CStr((100 - ._stream_info_3.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 8).Value
            .m_dgv_MB.Item(2, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            .m_dgv_MB.Item(2, 12).Value = CStr(._stream_info_5.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 12).Value
            .m_dgv_MB.Item(2, 13).Value = CStr((100 - ._stream_info_5.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 13).Value
            .m_dgv_MB.Item(2, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
        End With

' Both completion and a trapped error lead here.
out:
        ApplicationHelper.ReportError()
    End Sub
    ''' <summary>
    ''' In this variant Split2Percent stands where the second stream's flow box would be: it is
    ''' multiplied by the _stream_info_3 percentage. The first and third blocks come entirely from
    ''' their boxes.
    ''' </summary>
    Public Sub FillGridStreams01()

        On Error GoTo out

        With MainForm.DefInstance


            ' The first block takes its flow from _stream_info_0 and its percentage from
            ' _stream_info_1.
            .m_dgv_MB.Item(1, 2).Value = CStr(._stream_info_0.Text * ._stream_info_1.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 2).Value

            .m_dgv_MB.Item(1, 3).Value = CStr(._stream_info_0.Text * ((100 - ._stream_info_1.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 3).Value

            .m_dgv_MB.Item(1, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)


            ' For example, Split2Percent 50 with _stream_info_3 at 40 gives "20", then "30" below,
            ' for a total of 50.
            .m_dgv_MB.Item(1, 7).Value = CStr(Split2Percent * ._stream_info_3.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 7).Value

            .m_dgv_MB.Item(1, 8).Value = CStr(Split2Percent * ((100 - ._stream_info_3.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 8).Value

            .m_dgv_MB.Item(1, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            .m_dgv_MB.Item(1, 12).Value = CStr(._stream_info_4.Text * ._stream_info_5.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 12).Value

            .m_dgv_MB.Item(1, 13).Value = CStr(._stream_info_4.Text * ((100 - ._stream_info_5.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 13).Value

            .m_dgv_MB.Item(1, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
            '液体
            .m_dgv_MB.Item(2, 2).Value = CStr(._stream_info_1.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 2).Value
            .m_dgv_MB.Item(2, 3).Value = CStr((100 - ._stream_info_1.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 3).Value
            .m_dgv_MB.Item(2, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            .m_dgv_MB.Item(2, 7).Value = CStr(._stream_info_3.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 7).Value
            .m_dgv_MB.Item(2, 8).Value = CStr((100 - ._stream_info_3.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 8).Value
            .m_dgv_MB.Item(2, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            .m_dgv_MB.Item(2, 12).Value = CStr(._stream_info_5.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 12).Value
            .m_dgv_MB.Item(2, 13).Value = CStr((100 - ._stream_info_5.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 13).Value
            .m_dgv_MB.Item(2, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
        End With

' Both completion and a trapped error lead here.
out:
        ApplicationHelper.ReportError()
    End Sub
    ''' <summary>
    ''' Here Split3Percent replaces the second stream's percentage box, while its flow still comes
    ''' from _stream_info_2. The first and third blocks read their boxes.
    ''' </summary>
    Public Sub FillGridStreams02()


        On Error GoTo out

        With MainForm.DefInstance

            .m_dgv_MB.Item(1, 2).Value = CStr(._stream_info_0.Text * ._stream_info_1.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 2).Value

            .m_dgv_MB.Item(1, 3).Value = CStr(._stream_info_0.Text * ((100 - ._stream_info_1.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 3).Value

            .m_dgv_MB.Item(1, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)


            ' For example, _stream_info_2 at 80 with Split3Percent 25 gives "20" and then "60".
            .m_dgv_MB.Item(1, 7).Value = CStr(._stream_info_2.Text * Split3Percent / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 7).Value

            .m_dgv_MB.Item(1, 8).Value = CStr(._stream_info_2.Text * ((100 - Split3Percent) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 8).Value

            .m_dgv_MB.Item(1, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            .m_dgv_MB.Item(1, 12).Value = CStr(._stream_info_4.Text * ._stream_info_5.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 12).Value

            .m_dgv_MB.Item(1, 13).Value = CStr(._stream_info_4.Text * ((100 - ._stream_info_5.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 13).Value

            .m_dgv_MB.Item(1, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
            '液体
            .m_dgv_MB.Item(2, 2).Value = CStr(._stream_info_1.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 2).Value
            .m_dgv_MB.Item(2, 3).Value = CStr((100 - ._stream_info_1.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 3).Value
            .m_dgv_MB.Item(2, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            ' Because Split3Percent is the percentage here, it also drives the second block's
            ' fractions, for example 0.25 and 0.75.
            .m_dgv_MB.Item(2, 7).Value = CStr(Split3Percent / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 7).Value
            .m_dgv_MB.Item(2, 8).Value = CStr((100 - Split3Percent) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 8).Value
            .m_dgv_MB.Item(2, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            .m_dgv_MB.Item(2, 12).Value = CStr(._stream_info_5.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 12).Value
            .m_dgv_MB.Item(2, 13).Value = CStr((100 - ._stream_info_5.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 13).Value
            .m_dgv_MB.Item(2, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
        End With

' Both completion and a trapped error lead here.
out:
        ApplicationHelper.ReportError()
    End Sub

    ''' <summary>
    ''' In this variant Split4Percent stands in for the third stream's flow, multiplied by the
    ''' _stream_info_5 percentage. The first two blocks read their boxes.
    ''' </summary>
    Sub FillGridStreams03()

        On Error GoTo out

        With MainForm.DefInstance

            .m_dgv_MB.Item(1, 2).Value = CStr(._stream_info_0.Text * ._stream_info_1.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 2).Value

            .m_dgv_MB.Item(1, 3).Value = CStr(._stream_info_0.Text * ((100 - ._stream_info_1.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 3).Value

            .m_dgv_MB.Item(1, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)


            .m_dgv_MB.Item(1, 7).Value = CStr(._stream_info_2.Text * ._stream_info_3.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 7).Value

            .m_dgv_MB.Item(1, 8).Value = CStr(._stream_info_2.Text * ((100 - ._stream_info_3.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 8).Value

            .m_dgv_MB.Item(1, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            ' For example, Split4Percent 120 with _stream_info_5 at 10 gives "12" here and "108"
            ' in the next row.
            .m_dgv_MB.Item(1, 12).Value = CStr(Split4Percent * ._stream_info_5.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 12).Value

            .m_dgv_MB.Item(1, 13).Value = CStr(Split4Percent * ((100 - ._stream_info_5.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 13).Value

            .m_dgv_MB.Item(1, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
            '液体
            .m_dgv_MB.Item(2, 2).Value = CStr(._stream_info_1.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 2).Value
            .m_dgv_MB.Item(2, 3).Value = CStr((100 - ._stream_info_1.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 3).Value
            .m_dgv_MB.Item(2, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            .m_dgv_MB.Item(2, 7).Value = CStr(._stream_info_3.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 7).Value
            .m_dgv_MB.Item(2, 8).Value = CStr((100 - ._stream_info_3.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 8).Value
            .m_dgv_MB.Item(2, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            ' The third block's fractions still come from _stream_info_5, since Split4Percent acts
            ' only as a flow in this variant.
            .m_dgv_MB.Item(2, 12).Value = CStr(._stream_info_5.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 12).Value
            .m_dgv_MB.Item(2, 13).Value = CStr((100 - ._stream_info_5.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 13).Value
            .m_dgv_MB.Item(2, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
        End With

' Both completion and a trapped error lead here.
out:
        ApplicationHelper.ReportError()
    End Sub

    ''' <summary>
    ''' In this variant Split5Percent is the third stream's percentage. The third stream keeps its
    ''' flow box, and the first two blocks read their boxes.
    ''' </summary>
    Sub FillGridStreams04()

        On Error GoTo out

        With MainForm.DefInstance


            .m_dgv_MB.Item(1, 2).Value = CStr(._stream_info_0.Text * ._stream_info_1.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 2).Value

            .m_dgv_MB.Item(1, 3).Value = CStr(._stream_info_0.Text * ((100 - ._stream_info_1.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 3).Value

            .m_dgv_MB.Item(1, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            .m_dgv_MB.Item(1, 7).Value = CStr(._stream_info_2.Text * ._stream_info_3.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 7).Value

            .m_dgv_MB.Item(1, 8).Value = CStr(._stream_info_2.Text * ((100 - ._stream_info_3.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 8).Value

            .m_dgv_MB.Item(1, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            ' For example, _stream_info_4 at 60 with Split5Percent 50 gives "30" in each split row
            ' and a total of 60.
            .m_dgv_MB.Item(1, 12).Value = CStr(._stream_info_4.Text * Split5Percent / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 12).Value

            .m_dgv_MB.Item(1, 13).Value = CStr(._stream_info_4.Text * ((100 - Split5Percent) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 13).Value

            .m_dgv_MB.Item(1, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
            '液体
            .m_dgv_MB.Item(2, 2).Value = CStr(._stream_info_1.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 2).Value
            .m_dgv_MB.Item(2, 3).Value = CStr((100 - ._stream_info_1.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 3).Value
            .m_dgv_MB.Item(2, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            ' The substituted percentage also drives its block's fractions, so column 2 matches
            ' the amounts in column 1.
            .m_dgv_MB.Item(2, 7).Value = CStr(._stream_info_3.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 7).Value
            .m_dgv_MB.Item(2, 8).Value = CStr((100 - ._stream_info_3.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 8).Value
            .m_dgv_MB.Item(2, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            .m_dgv_MB.Item(2, 12).Value = CStr(Split5Percent / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 12).Value
            .m_dgv_MB.Item(2, 13).Value = CStr((100 - Split5Percent) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 13).Value
            .m_dgv_MB.Item(2, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
        End With

' Both completion and a trapped error lead here.
out:
        ApplicationHelper.ReportError()
    End Sub

    ''' <summary>
    ''' In the first block of this variant, both inputs come from fields: Split6Percent is the flow
    ''' and Split1Percent the percentage. The other two blocks read their boxes.
    ''' </summary>
    Sub FillGridStreams05()
        On Error GoTo out

        With MainForm.DefInstance


            ' For example, Split1Percent 30 and Split6Percent 200 give "60". The next row gives
            ' 200 × 70 / 100 = "140".
            .m_dgv_MB.Item(1, 2).Value = CStr(Split1Percent * Split6Percent / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 2).Value

            .m_dgv_MB.Item(1, 3).Value = CStr(Split6Percent * ((100 - Split1Percent) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 3).Value

            .m_dgv_MB.Item(1, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)


            .m_dgv_MB.Item(1, 7).Value = CStr(._stream_info_2.Text * ._stream_info_3.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 7).Value

            .m_dgv_MB.Item(1, 8).Value = CStr(._stream_info_2.Text * ((100 - ._stream_info_3.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 8).Value

            .m_dgv_MB.Item(1, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            .m_dgv_MB.Item(1, 12).Value = CStr(._stream_info_4.Text * ._stream_info_5.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 12).Value

            .m_dgv_MB.Item(1, 13).Value = CStr(._stream_info_4.Text * ((100 - ._stream_info_5.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 13).Value

            .m_dgv_MB.Item(1, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
            '液体
            .m_dgv_MB.Item(2, 2).Value = CStr(Split1Percent / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 2).Value
            .m_dgv_MB.Item(2, 3).Value = CStr((100 - Split1Percent) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 3).Value
            .m_dgv_MB.Item(2, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            .m_dgv_MB.Item(2, 7).Value = CStr(._stream_info_3.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 7).Value
            .m_dgv_MB.Item(2, 8).Value = CStr((100 - ._stream_info_3.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 8).Value
            .m_dgv_MB.Item(2, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            .m_dgv_MB.Item(2, 12).Value = CStr(._stream_info_5.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 12).Value
            .m_dgv_MB.Item(2, 13).Value = CStr((100 - ._stream_info_5.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 13).Value
            .m_dgv_MB.Item(2, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
        End With
' Both completion and a trapped error lead here.
out:
        ApplicationHelper.ReportError()
    End Sub

    ''' <summary>
    ''' In the second block of this variant, Split2Percent is the flow and Split3Percent the
    ''' percentage. The first and third blocks read their boxes.
    ''' </summary>
    Sub FillGridStreams06()

        On Error GoTo out

        With MainForm.DefInstance


            .m_dgv_MB.Item(1, 2).Value = CStr(._stream_info_0.Text * ._stream_info_1.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 2).Value

            .m_dgv_MB.Item(1, 3).Value = CStr(._stream_info_0.Text * ((100 - ._stream_info_1.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 3).Value

            .m_dgv_MB.Item(1, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)


            ' For example, Split2Percent 80 with Split3Percent 25 gives "20" and then "60".
            .m_dgv_MB.Item(1, 7).Value = CStr(Split2Percent * Split3Percent / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 7).Value

            .m_dgv_MB.Item(1, 8).Value = CStr(Split2Percent * ((100 - Split3Percent) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 8).Value

            .m_dgv_MB.Item(1, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            .m_dgv_MB.Item(1, 12).Value = CStr(._stream_info_4.Text * ._stream_info_5.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 12).Value

            .m_dgv_MB.Item(1, 13).Value = CStr(._stream_info_4.Text * ((100 - ._stream_info_5.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 13).Value

            .m_dgv_MB.Item(1, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
            '液体
            .m_dgv_MB.Item(2, 2).Value = CStr(._stream_info_1.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 2).Value
            .m_dgv_MB.Item(2, 3).Value = CStr((100 - ._stream_info_1.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 3).Value
            .m_dgv_MB.Item(2, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            ' Split3Percent also sets the second block's fractions, for example 0.25 and 0.75.
            .m_dgv_MB.Item(2, 7).Value = CStr(Split3Percent / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 7).Value
            .m_dgv_MB.Item(2, 8).Value = CStr((100 - Split3Percent) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 8).Value
            .m_dgv_MB.Item(2, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            .m_dgv_MB.Item(2, 12).Value = CStr(._stream_info_5.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 12).Value
            .m_dgv_MB.Item(2, 13).Value = CStr((100 - ._stream_info_5.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 13).Value
            .m_dgv_MB.Item(2, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
        End With

' Both completion and a trapped error lead here.
out:
        ApplicationHelper.ReportError()
    End Sub

    ''' <summary>
    ''' In the third block of this variant, Split4Percent is the flow and Split5Percent the
    ''' percentage. The first two blocks read their boxes.
    ''' </summary>
    Sub FillGridStreams07()

        On Error GoTo out

        With MainForm.DefInstance


            .m_dgv_MB.Item(1, 2).Value = CStr(._stream_info_0.Text * ._stream_info_1.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 2).Value

            ' Dividing the product by 100 gives the same value as the bracketed form the other
            ' methods use. For example, 200 × 70 / 100 = 140 either way.
            .m_dgv_MB.Item(1, 3).Value = CStr(._stream_info_0.Text * (100 - ._stream_info_1.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 3).Value

            .m_dgv_MB.Item(1, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)


            .m_dgv_MB.Item(1, 7).Value = CStr(._stream_info_2.Text * ._stream_info_3.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 7).Value

            .m_dgv_MB.Item(1, 8).Value = CStr(._stream_info_2.Text * ((100 - ._stream_info_3.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 8).Value

            .m_dgv_MB.Item(1, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            ' For example, Split4Percent 60 with Split5Percent 50 gives "30" in both split rows of
            ' the third block.
            .m_dgv_MB.Item(1, 12).Value = CStr(Split4Percent * Split5Percent / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 12).Value

            .m_dgv_MB.Item(1, 13).Value = CStr(Split4Percent * ((100 - Split5Percent) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 13).Value

            .m_dgv_MB.Item(1, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
            '液体
            .m_dgv_MB.Item(2, 2).Value = CStr(._stream_info_1.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 2).Value
            .m_dgv_MB.Item(2, 3).Value = CStr((100 - ._stream_info_1.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 3).Value
            .m_dgv_MB.Item(2, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            .m_dgv_MB.Item(2, 7).Value = CStr(._stream_info_3.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 7).Value
            .m_dgv_MB.Item(2, 8).Value = CStr((100 - ._stream_info_3.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 8).Value
            .m_dgv_MB.Item(2, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            ' Split5Percent drives the third block's fractions, matching the amounts.
            .m_dgv_MB.Item(2, 12).Value = CStr(Split5Percent / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 12).Value
            .m_dgv_MB.Item(2, 13).Value = CStr((100 - Split5Percent) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 13).Value
            .m_dgv_MB.Item(2, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
        End With

' Both completion and a trapped error lead here.
out:
        ApplicationHelper.ReportError()
    End Sub

    ''' <summary>
    ''' Here Split6Percent is the first stream's flow and Split2Percent the second stream's, each
    ''' split by its own percentage box. The third block reads its boxes.
    ''' </summary>
    Sub FillGridStreams08()

        On Error GoTo out

        With MainForm.DefInstance


            ' For example, Split6Percent 100 with _stream_info_1 at 30 gives "30" and "70".
            .m_dgv_MB.Item(1, 2).Value = CStr(Split6Percent * ._stream_info_1.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 2).Value

            .m_dgv_MB.Item(1, 3).Value = CStr(Split6Percent * ((100 - ._stream_info_1.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 3).Value

            .m_dgv_MB.Item(1, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)


            ' For example, Split2Percent 50 with _stream_info_3 at 40 gives "20" and "30".
            .m_dgv_MB.Item(1, 7).Value = CStr(Split2Percent * ._stream_info_3.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 7).Value

            .m_dgv_MB.Item(1, 8).Value = CStr(Split2Percent * ((100 - ._stream_info_3.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 8).Value

            .m_dgv_MB.Item(1, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            .m_dgv_MB.Item(1, 12).Value = CStr(._stream_info_4.Text * ._stream_info_5.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 12).Value

            .m_dgv_MB.Item(1, 13).Value = CStr(._stream_info_4.Text * ((100 - ._stream_info_5.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 13).Value

            .m_dgv_MB.Item(1, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
            '液体
            .m_dgv_MB.Item(2, 2).Value = CStr(._stream_info_1.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 2).Value
            .m_dgv_MB.Item(2, 3).Value = CStr((100 - ._stream_info_1.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 3).Value
            .m_dgv_MB.Item(2, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            .m_dgv_MB.Item(2, 7).Value = CStr(._stream_info_3.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 7).Value
            .m_dgv_MB.Item(2, 8).Value = CStr((100 - ._stream_info_3.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 8).Value
            .m_dgv_MB.Item(2, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            .m_dgv_MB.Item(2, 12).Value = CStr(._stream_info_5.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 12).Value
            .m_dgv_MB.Item(2, 13).Value = CStr((100 - ._stream_info_5.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 13).Value
            .m_dgv_MB.Item(2, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
        End With

' Both completion and a trapped error lead here.
out:
        ApplicationHelper.ReportError()
    End Sub

    ''' <summary>
    ''' In this variant Split6Percent is the first stream's flow and Split3Percent the second
    ''' stream's percentage. The third block reads its boxes.
    ''' </summary>
    Sub FillGridStreams09()

        On Error GoTo out

        With MainForm.DefInstance


            ' The factor order differs from the other methods but the product is the same. For
            ' example, _stream_info_1 at 30 and Split6Percent 100 gives "30".
            .m_dgv_MB.Item(1, 2).Value = CStr(._stream_info_1.Text * Split6Percent / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 2).Value

            .m_dgv_MB.Item(1, 3).Value = CStr(Split6Percent * ((100 - ._stream_info_1.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 3).Value

            .m_dgv_MB.Item(1, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)


            ' The second stream keeps its _stream_info_2 flow, and Split3Percent splits it.
            .m_dgv_MB.Item(1, 7).Value = CStr(._stream_info_2.Text * Split3Percent / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 7).Value

            .m_dgv_MB.Item(1, 8).Value = CStr(._stream_info_2.Text * ((100 - Split3Percent) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 8).Value

            .m_dgv_MB.Item(1, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            .m_dgv_MB.Item(1, 12).Value = CStr(._stream_info_4.Text * ._stream_info_5.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 12).Value

            .m_dgv_MB.Item(1, 13).Value = CStr(._stream_info_4.Text * ((100 - ._stream_info_5.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 13).Value

            .m_dgv_MB.Item(1, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
            '液体
            .m_dgv_MB.Item(2, 2).Value = CStr(._stream_info_1.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 2).Value
            .m_dgv_MB.Item(2, 3).Value = CStr((100 - ._stream_info_1.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 3).Value
            .m_dgv_MB.Item(2, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            ' Split3Percent sets the second block's fractions.
            .m_dgv_MB.Item(2, 7).Value = CStr(Split3Percent / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 7).Value
            .m_dgv_MB.Item(2, 8).Value = CStr((100 - Split3Percent) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 8).Value
            .m_dgv_MB.Item(2, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            .m_dgv_MB.Item(2, 12).Value = CStr(._stream_info_5.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 12).Value
            .m_dgv_MB.Item(2, 13).Value = CStr((100 - ._stream_info_5.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 13).Value
            .m_dgv_MB.Item(2, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
        End With

' Both completion and a trapped error lead here.
out:
        ApplicationHelper.ReportError()
    End Sub
    ''' <summary>
    ''' In this variant Split6Percent is the first stream's flow and Split4Percent the third
    ''' stream's flow. The percentages all come from boxes.
    ''' </summary>
    Sub FillGridStreams10()
        On Error GoTo out

        With MainForm.DefInstance


            .m_dgv_MB.Item(1, 2).Value = CStr(._stream_info_1.Text * Split6Percent / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 2).Value

            .m_dgv_MB.Item(1, 3).Value = CStr(Split6Percent * ((100 - ._stream_info_1.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 3).Value

            .m_dgv_MB.Item(1, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)


            .m_dgv_MB.Item(1, 7).Value = CStr(._stream_info_2.Text * ._stream_info_3.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 7).Value

            .m_dgv_MB.Item(1, 8).Value = CStr(._stream_info_2.Text * ((100 - ._stream_info_3.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 8).Value

            .m_dgv_MB.Item(1, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            ' For example, Split4Percent 50 with _stream_info_5 at 20 gives "10" and "40".
            .m_dgv_MB.Item(1, 12).Value = CStr(Split4Percent * ._stream_info_5.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 12).Value

            .m_dgv_MB.Item(1, 13).Value = CStr(Split4Percent * ((100 - ._stream_info_5.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 13).Value

            .m_dgv_MB.Item(1, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
            '液体
            .m_dgv_MB.Item(2, 2).Value = CStr(._stream_info_1.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 2).Value
            .m_dgv_MB.Item(2, 3).Value = CStr((100 - ._stream_info_1.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 3).Value
            .m_dgv_MB.Item(2, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            .m_dgv_MB.Item(2, 7).Value = CStr(._stream_info_3.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 7).Value
            .m_dgv_MB.Item(2, 8).Value = CStr((100 - ._stream_info_3.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 8).Value
            .m_dgv_MB.Item(2, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            ' The third block's fractions depend only on _stream_info_5.
            .m_dgv_MB.Item(2, 12).Value = CStr(._stream_info_5.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 12).Value
            .m_dgv_MB.Item(2, 13).Value = CStr((100 - ._stream_info_5.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 13).Value
            .m_dgv_MB.Item(2, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
        End With

' Both completion and a trapped error lead here.
out:
        ApplicationHelper.ReportError()
    End Sub
    ''' <summary>
    ''' In this variant Split6Percent is the first stream's flow and Split5Percent the third
    ''' stream's percentage. The third stream's flow still comes from _stream_info_4.
    ''' </summary>
    Sub FillGridStreams11()
        On Error GoTo out

        With MainForm.DefInstance


            .m_dgv_MB.Item(1, 2).Value = CStr(._stream_info_1.Text * Split6Percent / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 2).Value

            .m_dgv_MB.Item(1, 3).Value = CStr(Split6Percent * ((100 - ._stream_info_1.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 3).Value

            .m_dgv_MB.Item(1, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)


            .m_dgv_MB.Item(1, 7).Value = CStr(._stream_info_2.Text * ._stream_info_3.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 7).Value

            .m_dgv_MB.Item(1, 8).Value = CStr(._stream_info_2.Text * ((100 - ._stream_info_3.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 8).Value

            .m_dgv_MB.Item(1, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            ' For example, _stream_info_4 at 90 with Split5Percent 10 gives "9" and "81".
            .m_dgv_MB.Item(1, 12).Value = CStr(._stream_info_4.Text * Split5Percent / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 12).Value

            .m_dgv_MB.Item(1, 13).Value = CStr(._stream_info_4.Text * ((100 - Split5Percent) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 13).Value

            .m_dgv_MB.Item(1, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
            '液体
            .m_dgv_MB.Item(2, 2).Value = CStr(._stream_info_1.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 2).Value
            .m_dgv_MB.Item(2, 3).Value = CStr((100 - ._stream_info_1.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 3).Value
            .m_dgv_MB.Item(2, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            .m_dgv_MB.Item(2, 7).Value = CStr(._stream_info_3.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 7).Value
            .m_dgv_MB.Item(2, 8).Value = CStr((100 - ._stream_info_3.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 8).Value
            .m_dgv_MB.Item(2, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            ' Split5Percent sets the third block's fractions, for example 0.1 and 0.9.
            .m_dgv_MB.Item(2, 12).Value = CStr(Split5Percent / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 12).Value
            .m_dgv_MB.Item(2, 13).Value = CStr((100 - Split5Percent) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 13).Value
            .m_dgv_MB.Item(2, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
        End With
' Both completion and a trapped error lead here.
out:
        ApplicationHelper.ReportError()
    End Sub

    ''' <summary>
    ''' Here Split2Percent is the second stream's flow and Split4Percent the third stream's, each
    ''' split by its own percentage box. The first block reads _stream_info_0 and _stream_info_1.
    ''' </summary>
    Sub FillGridStreams12()

        On Error GoTo out

        With MainForm.DefInstance


            .m_dgv_MB.Item(1, 2).Value = CStr(._stream_info_1.Text * ._stream_info_0.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 2).Value

            .m_dgv_MB.Item(1, 3).Value = CStr(._stream_info_0.Text * ((100 - ._stream_info_1.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 3).Value

            .m_dgv_MB.Item(1, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            ' For example, Split2Percent 50 with _stream_info_3 at 40 gives "20" and "30".
            .m_dgv_MB.Item(1, 7).Value = CStr(Split2Percent * ._stream_info_3.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 7).Value

            .m_dgv_MB.Item(1, 8).Value = CStr(Split2Percent * ((100 - ._stream_info_3.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 8).Value

            .m_dgv_MB.Item(1, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            ' For example, Split4Percent 50 with _stream_info_5 at 10 gives "5" and "45".
            .m_dgv_MB.Item(1, 12).Value = CStr(Split4Percent * ._stream_info_5.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 12).Value

            .m_dgv_MB.Item(1, 13).Value = CStr(Split4Percent * ((100 - ._stream_info_5.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 13).Value

            .m_dgv_MB.Item(1, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
            '液体
            .m_dgv_MB.Item(2, 2).Value = CStr(._stream_info_1.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 2).Value
            .m_dgv_MB.Item(2, 3).Value = CStr((100 - ._stream_info_1.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 3).Value
            .m_dgv_MB.Item(2, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            ' None of the fraction rows change, because only flows were substituted.
            .m_dgv_MB.Item(2, 7).Value = CStr(._stream_info_3.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 7).Value
            .m_dgv_MB.Item(2, 8).Value = CStr((100 - ._stream_info_3.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 8).Value
            .m_dgv_MB.Item(2, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            .m_dgv_MB.Item(2, 12).Value = CStr(._stream_info_5.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 12).Value
            .m_dgv_MB.Item(2, 13).Value = CStr((100 - ._stream_info_5.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 13).Value
            .m_dgv_MB.Item(2, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
        End With

' Both completion and a trapped error lead here.
out:
        ApplicationHelper.ReportError()
    End Sub

    ''' <summary>
    ''' In this variant Split2Percent is the second stream's flow and Split5Percent the third
    ''' stream's percentage. The first block reads its boxes.
    ''' </summary>
    Sub FillGridStreams13()

        On Error GoTo out

        With MainForm.DefInstance
            '默认流股1不反应得到液体,不回收气体,不回收液体,不回收kcat
            '两种流股按一个流股来计算物料
            '也就是加热炉后的烧焦罐的尾气不详细求组成,用一个流股代表
            '发现流波不是百分比的形式的时候不行

            .m_dgv_MB.Item(1, 2).Value = CStr(._stream_info_1.Text * ._stream_info_0.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 2).Value

            .m_dgv_MB.Item(1, 3).Value = CStr(._stream_info_0.Text * ((100 - ._stream_info_1.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 3).Value

            .m_dgv_MB.Item(1, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            ' For example, Split2Percent 60 with _stream_info_3 at 50 gives "30" in each split
            ' row.
            .m_dgv_MB.Item(1, 7).Value = CStr(Split2Percent * ._stream_info_3.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 7).Value

            .m_dgv_MB.Item(1, 8).Value = CStr(Split2Percent * ((100 - ._stream_info_3.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 8).Value

            .m_dgv_MB.Item(1, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            ' The third stream keeps its _stream_info_4 flow, and Split5Percent splits it.
            .m_dgv_MB.Item(1, 12).Value = CStr(._stream_info_4.Text * Split5Percent / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 12).Value

            .m_dgv_MB.Item(1, 13).Value = CStr(._stream_info_4.Text * ((100 - Split5Percent) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 13).Value

            .m_dgv_MB.Item(1, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
            '液体
            .m_dgv_MB.Item(2, 2).Value = CStr(._stream_info_1.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 2).Value
            .m_dgv_MB.Item(2, 3).Value = CStr((100 - ._stream_info_1.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 3).Value
            .m_dgv_MB.Item(2, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            .m_dgv_MB.Item(2, 7).Value = CStr(._stream_info_3.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 7).Value
            .m_dgv_MB.Item(2, 8).Value = CStr((100 - ._stream_info_3.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 8).Value
            .m_dgv_MB.Item(2, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            ' Split5Percent drives the third block's fractions.
            .m_dgv_MB.Item(2, 12).Value = CStr(Split5Percent / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 12).Value
            .m_dgv_MB.Item(2, 13).Value = CStr((100 - Split5Percent) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 13).Value
            .m_dgv_MB.Item(2, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
        End With

' Both completion and a trapped error lead here.
out:
        ApplicationHelper.ReportError()
    End Sub

    ''' <summary>
    ''' In this variant Split1Percent is the first stream's percentage, applied to the
    ''' _stream_info_0 flow, and Split2Percent is the second stream's flow. The third block reads
    ''' its boxes.
    ''' </summary>
    Sub FillGridStreams14()

        On Error GoTo out
        With MainForm.DefInstance


            ' For example, Split1Percent 20 with _stream_info_0 at 500 gives "100" here and "400"
            ' in the next row.
            .m_dgv_MB.Item(1, 2).Value = CStr(Split1Percent * ._stream_info_0.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 2).Value

            .m_dgv_MB.Item(1, 3).Value = CStr(._stream_info_0.Text * ((100 - Split1Percent) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 3).Value

            .m_dgv_MB.Item(1, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            ' Split2Percent is multiplied by the _stream_info_3 percentage, just as in
            ' FillGridStreams01.
            .m_dgv_MB.Item(1, 7).Value = CStr(Split2Percent * ._stream_info_3.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 7).Value

            .m_dgv_MB.Item(1, 8).Value = CStr(Split2Percent * ((100 - ._stream_info_3.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 8).Value

            .m_dgv_MB.Item(1, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            .m_dgv_MB.Item(1, 12).Value = CStr(._stream_info_4.Text * ._stream_info_5.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 12).Value

            .m_dgv_MB.Item(1, 13).Value = CStr(._stream_info_4.Text * ((100 - ._stream_info_5.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 13).Value

            .m_dgv_MB.Item(1, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
            '液体
            .m_dgv_MB.Item(2, 2).Value = CStr(Split1Percent / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 2).Value

            .m_dgv_MB.Item(2, 3).Value = CStr((100 - Split1Percent) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 3).Value

            .m_dgv_MB.Item(2, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            .m_dgv_MB.Item(2, 7).Value = CStr(._stream_info_3.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 7).Value
            .m_dgv_MB.Item(2, 8).Value = CStr((100 - ._stream_info_3.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 8).Value
            .m_dgv_MB.Item(2, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            .m_dgv_MB.Item(2, 12).Value = CStr(._stream_info_5.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 12).Value
            .m_dgv_MB.Item(2, 13).Value = CStr((100 - ._stream_info_5.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 13).Value
            .m_dgv_MB.Item(2, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
        End With

' Both completion and a trapped error lead here.
out:
        ApplicationHelper.ReportError()
    End Sub

    ''' <summary>
    ''' In this variant Split1Percent is the first stream's percentage and Split4Percent the third
    ''' stream's flow. The second block reads its boxes.
    ''' </summary>
    Sub FillGridStreams15()

        On Error GoTo out
        With MainForm.DefInstance

            .m_dgv_MB.Item(1, 2).Value = CStr(Split1Percent * ._stream_info_0.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 2).Value

            .m_dgv_MB.Item(1, 3).Value = CStr(._stream_info_0.Text * ((100 - Split1Percent) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 3).Value

            .m_dgv_MB.Item(1, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)


            .m_dgv_MB.Item(1, 7).Value = CStr(._stream_info_2.Text * ._stream_info_3.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 7).Value

            .m_dgv_MB.Item(1, 8).Value = CStr(._stream_info_2.Text * ((100 - ._stream_info_3.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 8).Value

            .m_dgv_MB.Item(1, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            ' For example, Split4Percent 40 with _stream_info_5 at 25 gives "10" and "30".
            .m_dgv_MB.Item(1, 12).Value = CStr(Split4Percent * ._stream_info_5.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 12).Value

            .m_dgv_MB.Item(1, 13).Value = CStr(Split4Percent * ((100 - ._stream_info_5.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 13).Value

            .m_dgv_MB.Item(1, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
            '液体
            .m_dgv_MB.Item(2, 2).Value = CStr(Split1Percent / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 2).Value

            .m_dgv_MB.Item(2, 3).Value = CStr((100 - Split1Percent) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 3).Value

            .m_dgv_MB.Item(2, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            .m_dgv_MB.Item(2, 7).Value = CStr(._stream_info_3.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 7).Value
            .m_dgv_MB.Item(2, 8).Value = CStr((100 - ._stream_info_3.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 8).Value
            .m_dgv_MB.Item(2, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            .m_dgv_MB.Item(2, 12).Value = CStr(._stream_info_5.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 12).Value
            .m_dgv_MB.Item(2, 13).Value = CStr((100 - ._stream_info_5.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 13).Value
            .m_dgv_MB.Item(2, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
        End With

' Both completion and a trapped error lead here.
out:
        ApplicationHelper.ReportError()
    End Sub

    ''' <summary>
    ''' In this variant Split3Percent is the second stream's percentage and Split4Percent the third
    ''' stream's flow. The first block reads its boxes.
    ''' </summary>
    Public Sub FillGridStreams16()

        On Error GoTo out

        With MainForm.DefInstance


            .m_dgv_MB.Item(1, 2).Value = CStr(._stream_info_1.Text * ._stream_info_0.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 2).Value

            .m_dgv_MB.Item(1, 3).Value = CStr(._stream_info_0.Text * ((100 - ._stream_info_1.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 3).Value

            .m_dgv_MB.Item(1, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            ' For example, _stream_info_2 at 40 with Split3Percent 75 gives "30" and "10".
            .m_dgv_MB.Item(1, 7).Value = CStr(._stream_info_2.Text * Split3Percent / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 7).Value

            .m_dgv_MB.Item(1, 8).Value = CStr(._stream_info_2.Text * ((100 - Split3Percent) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 8).Value


            .m_dgv_MB.Item(1, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            ' Split4Percent is multiplied by the _stream_info_5 percentage, following the pattern
            ' of FillGridStreams03.
            .m_dgv_MB.Item(1, 12).Value = CStr(Split4Percent * ._stream_info_5.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(1, 12).Value

            .m_dgv_MB.Item(1, 13).Value = CStr(Split4Percent * ((100 - ._stream_info_5.Text) / 100))
            Calculator.ResultOffset = .m_dgv_MB.Item(1, 13).Value

            .m_dgv_MB.Item(1, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
            '液体
            .m_dgv_MB.Item(2, 2).Value = CStr(._stream_info_1.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 2).Value

            .m_dgv_MB.Item(2, 3).Value = CStr((100 - ._stream_info_1.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 3).Value

            .m_dgv_MB.Item(2, 4).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            ' Split3Percent sets the second block's fractions, for example 0.75 and 0.25.
            .m_dgv_MB.Item(2, 7).Value = CStr(Split3Percent / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 7).Value
            .m_dgv_MB.Item(2, 8).Value = CStr((100 - Split3Percent) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 8).Value
            .m_dgv_MB.Item(2, 9).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)

            .m_dgv_MB.Item(2, 12).Value = CStr(._stream_info_5.Text / 100)
            Calculator.ResultScale = .m_dgv_MB.Item(2, 12).Value
            .m_dgv_MB.Item(2, 13).Value = CStr((100 - ._stream_info_5.Text) / 100)
            Calculator.ResultOffset = .m_dgv_MB.Item(2, 13).Value
            .m_dgv_MB.Item(2, 14).Value = CStr(Calculator.ResultScale - -Calculator.ResultOffset)
        End With

' Both completion and a trapped error lead here.
out:
        ApplicationHelper.ReportError()
    End Sub


End Module
