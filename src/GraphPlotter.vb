Partial Module GraphPlotter

    Public PendingItems As New ArrayList
    Public SampleData As Array
    Public CurrentMode As Integer = 0
    ''' <summary>
    ''' Point list of the latest plot. PlotFunction and Calculator.PlotEquation start a new list for
    ''' each plot, so the curves already on the pane keep their own points. PlotFunction also
    ''' hands it to the curve and bar items it creates.
    ''' </summary>
    Public Points As New ZedGraph.PointPairList

    Public Sub ResetGraph(ByVal graphControl As ZedGraph.ZedGraphControl)
        Calculator.PopulateTree2()
    End Sub

    ''' <summary>
    ''' Shows the coefficient inputs needed for a chosen function. Every managed control is hidden
    ''' first, so each call starts clean no matter which mode was shown before. The six pairs are
    ''' cumulative: mode n shows the first n pairs, and mode -1 shows none of them. In every
    ''' non-zero mode the range controls stay visible.
    ''' </summary>
    Public Sub SetPanelVisibility(ByVal mode As Integer)
        With MainForm.DefInstance
            ' Controls are hidden in pairs. In each pair, the second control (__nebe92…,
            ' __n8b998…, __nb58d4…, __ncaab6…, __ncb19b…, __n8084c…) is one whose Value
            ' PlotFunction reads as a coefficient, while ApplyMenuSelection writes the Text of the
            ' first control in most pairs.
            .GetLabGr1().Visible = False
            .GetLabGr2().Visible = False
            .GetLabGr3().Visible = False
            .GetLabGr4().Visible = False
            .GetLabGr5().Visible = False
            .GetLabGr6().Visible = False
            .GetNNum1().Visible = False
            .GetNNum2().Visible = False
            .GetNNum3().Visible = False
            .GetNNum4().Visible = False
            .GetNNum5().Visible = False
            .GetNNum6().Visible = False
            ' __n48f5b…, __nddbef… and __ndcd54… are the start, end and step values that bound
            ' every formula loop in PlotFunction. __ne6740…, __n44d4d… and __nf7d70… are shown
            ' together with them.
            .GetMinXAxis().Visible = False
            .GetMaxXAxis().Visible = False
            .GetNumStep().Visible = False
            .GetLabMinX().Visible = False
            .GetLabMaxX().Visible = False
            .GetLabStep().Visible = False
            .GetLabel2().Visible = False

            ' Mode 0, and any value outside -1 and 1–6, matches no Case. Everything then stays
            ' hidden, which is how ShowGraphPanel starts with a bare panel.
            Select Case mode
                ' Mode -1 shows only the range controls and GetLabel2, with no coefficient pair.
                ' ApplyMenuSelection uses it for entries that read no coefficients from these
                ' pairs.
                Case -1
                    .GetMinXAxis().Visible = True
                    .GetMaxXAxis().Visible = True
                    .GetNumStep().Visible = True
                    .GetLabMinX().Visible = True
                    .GetLabMaxX().Visible = True
                    .GetLabStep().Visible = True
                    .GetLabel2().Visible = True
                ' Mode 1 adds the first pair, whose __nebe92… value is the single multiplier read
                ' by the line, exponential and logarithm formulas.
                Case 1
                    .GetLabGr1().Visible = True
                    .GetNNum1().Visible = True
                    .GetMinXAxis().Visible = True
                    .GetMaxXAxis().Visible = True
                    .GetNumStep().Visible = True
                    .GetLabMinX().Visible = True
                    .GetLabMaxX().Visible = True
                    .GetLabStep().Visible = True
                    .GetLabel2().Visible = True
                ' Mode 2 adds the second pair, __n60b25…/__n8b998…, on top of mode 1.
                Case 2
                    .GetLabGr1().Visible = True
                    .GetNNum1().Visible = True
                    .GetLabGr2().Visible = True
                    .GetNNum2().Visible = True
                    .GetMinXAxis().Visible = True
                    .GetMaxXAxis().Visible = True
                    .GetNumStep().Visible = True
                    .GetLabMinX().Visible = True
                    .GetLabMaxX().Visible = True
                    .GetLabStep().Visible = True
                    .GetLabel2().Visible = True
                ' Mode 3 adds the third pair, __n0c77d…/__nb58d4…, on top of mode 2.
                Case 3
                    .GetLabGr1().Visible = True
                    .GetNNum1().Visible = True
                    .GetLabGr2().Visible = True
                    .GetNNum2().Visible = True
                    .GetLabGr3().Visible = True
                    .GetNNum3().Visible = True
                    .GetMinXAxis().Visible = True
                    .GetMaxXAxis().Visible = True
                    .GetNumStep().Visible = True
                    .GetLabMinX().Visible = True
                    .GetLabMaxX().Visible = True
                    .GetLabStep().Visible = True
                    .GetLabel2().Visible = True
                ' Mode 4 adds the fourth pair, __nf191c…/__ncaab6…, on top of mode 3.
                Case 4
                    .GetLabGr1().Visible = True
                    .GetNNum1().Visible = True
                    .GetLabGr2().Visible = True
                    .GetNNum2().Visible = True
                    .GetLabGr3().Visible = True
                    .GetNNum3().Visible = True
                    .GetLabGr4().Visible = True
                    .GetNNum4().Visible = True
                    .GetMinXAxis().Visible = True
                    .GetMaxXAxis().Visible = True
                    .GetNumStep().Visible = True
                    .GetLabMinX().Visible = True
                    .GetLabMaxX().Visible = True
                    .GetLabStep().Visible = True
                    .GetLabel2().Visible = True
                ' Mode 5 adds the fifth pair, __n1dc74…/__ncb19b…. That is enough for the
                ' five-coefficient formula that reads __ncb19b… as its additive term.
                Case 5
                    .GetLabGr1().Visible = True
                    .GetNNum1().Visible = True
                    .GetLabGr2().Visible = True
                    .GetNNum2().Visible = True
                    .GetLabGr3().Visible = True
                    .GetNNum3().Visible = True
                    .GetLabGr4().Visible = True
                    .GetNNum4().Visible = True
                    .GetLabGr5().Visible = True
                    .GetNNum5().Visible = True
                    .GetMinXAxis().Visible = True
                    .GetMaxXAxis().Visible = True
                    .GetNumStep().Visible = True
                    .GetLabMinX().Visible = True
                    .GetLabMaxX().Visible = True
                    .GetLabStep().Visible = True
                    .GetLabel2().Visible = True
                ' Mode 6 shows all six pairs, adding __nd88cb…/__n8084c… on top of mode 5.
                Case 6
                    .GetLabGr1().Visible = True
                    .GetNNum1().Visible = True
                    .GetLabGr2().Visible = True
                    .GetNNum2().Visible = True
                    .GetLabGr3().Visible = True
                    .GetNNum3().Visible = True
                    .GetLabGr4().Visible = True
                    .GetNNum4().Visible = True
                    .GetLabGr5().Visible = True
                    .GetNNum5().Visible = True
                    .GetLabGr6().Visible = True
                    .GetNNum6().Visible = True
                    .GetMinXAxis().Visible = True
                    .GetMaxXAxis().Visible = True
                    .GetNumStep().Visible = True
                    .GetLabMinX().Visible = True
                    .GetLabMaxX().Visible = True
                    .GetLabStep().Visible = True
                    .GetLabel2().Visible = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Builds the point list and adds plot items to the pane in a fixed order. First it fills
    ''' Points from stored points, from the named formula or from the typed pair list. Then it sets
    ''' the title, and for non-pie plots it adds and styles a line curve. Next it appends
    ''' free-formula pairs, adds pie slices from the grid, and optionally adds a bar-type item over
    ''' the same Points. Finally it recalculates the axes and repaints.
    ''' </summary>
    Public Sub PlotFunction(ByVal graphControl As ZedGraph.ZedGraphControl, ByVal useStoredPoints As Boolean, ByVal resetText As String, ByVal isPieChart As Boolean, ByVal freeFormula As String, ByVal isFreeFormula As Boolean)
        Dim goh As ZedGraph.GraphPane
        Dim ky As ZedGraph.LineItem
        Dim cyz As String
        Dim dah As Single
        Dim daj As Double
        Dim daim As String
        Dim cyv, cyw As System.Drawing.Color
        Dim dav As Double
        Dim davi As Integer
        Dim dath As ZedGraph.PieItem
        Dim Stringe As String
        Dim X, Y, yyy As Double
        Dim XX() As String
        Dim splitPoint() As String
        Dim FreeBodyFormulaSplit() As String
        Dim nonSplitedFreeFormula As String
        Dim XXX As Double
        Dim cyy As Double
        Dim davih As Integer
        Dim X0T, Y0T As Double

        goh = graphControl.GraphPane
        Dim dai As New ArrayList
        ' Any non-empty resetText turns the call into a clear. Nothing is plotted, and the pie
        ' checkbox and combo box are left as they were.
        If resetText <> String.Empty Then
            ClearGraph()
            Exit Sub
        Else
            With WindowsApplication4.MainForm.DefInstance
                If isPieChart = True Then
                    .GetChkNoCurve().Checked = True
                Else
                    .GetChkNoCurve().Checked = False
                End If
                If useStoredPoints = False Then Points = New ZedGraph.PointPairList
                If useStoredPoints = True Then
                    ' Points is rebound to the same list object as Calculator._graphPoints. Later
                    ' additions, and ClearGraph's Clear, therefore change that list too.
                    Points = Calculator._graphPoints
                ElseIf isFreeFormula = False Then
                    ' The name is upper-cased, and each branch upper-cases its resource string, so
                    ' the match ignores case. A name that matches no branch adds no points.
                    Stringe = UCase(.GetLbGraphEq().Text)

                    If Stringe = UCase(ResourceStrings.cpn(133326844)) Then
                        ' Every formula branch uses this loop. X0T is a Double running from
                        ' __n48f5b… to __nddbef… by __ndcd54…. A fractional step can drift so that
                        ' the end value itself is not reached. A start beyond the end, with a
                        ' positive step, runs no iterations.
                        For X0T = .GetMinXAxis().Value To .GetMaxXAxis().Value Step .GetNumStep().Value
                            ' Y = |a·x^b − c|, where a is __nebe92…, b is __n8b998… and c is
                            ' __nb58d4…. For example, a=2, b=3, c=5 and x=1 give |2−5| = 3.
                            Y0T = Math.Abs(.GetNNum1().Value * (X0T ^ .GetNNum2().Value) - .GetNNum3().Value)
                            With Points
                                .Add(X0T, Y0T)
                            End With
                        Next X0T

                    ElseIf Stringe = UCase(ResourceStrings.cpn(133337807)) Then
                        'Circles
                        For X0T = .GetMinXAxis().Value To .GetMaxXAxis().Value Step .GetNumStep().Value
                            ' Upper half of a circle with radius __nb58d4… centred at (__nebe92…,
                            ' __n8b998…). With r=2, centre (0,1) and x=1, this gives √3+1 ≈ 2.732.
                            ' Where |x − centre| > r the square root is NaN.
                            Y0T = Math.Sqrt(.GetNNum3().Value ^ 2 - (X0T - .GetNNum1().Value) ^ 2) + .GetNNum2().Value
                            With Points
                                .Add(X0T, Y0T)
                            End With
                        Next X0T

                        ' A second sweep over the same range adds the lower half. Points therefore
                        ' holds the upper half in X order followed by the lower half, not one list
                        ' sorted by X.
                        For X0T = .GetMinXAxis().Value To .GetMaxXAxis().Value Step .GetNumStep().Value
                            ' Lower half mirrors the upper about the centre's Y: with the same
                            ' example, 1 − √3 ≈ −0.732.
                            Y0T = .GetNNum2().Value - Math.Sqrt(.GetNNum3().Value ^ 2 - (X0T - .GetNNum1().Value) ^ 2)
                            With Points
                                .Add(X0T, Y0T)
                            End With
                        Next X0T

                    ElseIf Stringe = UCase(ResourceStrings.cpn(133337792)) Then
                        'Straight line (y=ax+b)
                        For X0T = .GetMinXAxis().Value To .GetMaxXAxis().Value Step .GetNumStep().Value
                            ' y = a·x + b with a = __nebe92… and b = __n8b998…. For example, a=2,
                            ' b=1 and x=3 give 7.
                            Y0T = .GetNNum1().Value * X0T + .GetNNum2().Value
                            With Points
                                .Add(X0T, Y0T)
                            End With
                        Next X0T

                    ElseIf Stringe = UCase(ResourceStrings.cpn(133326361)) Then
                        'Cubic
                        For X0T = .GetMinXAxis().Value To .GetMaxXAxis().Value Step .GetNumStep().Value
                            ' Four coefficients in descending powers. For example, 1, 0, −1, 0 at
                            ' x=2 give 8 − 2 = 6.
                            Y0T = (.GetNNum1().Value * (X0T ^ 3)) + (.GetNNum2().Value * (X0T ^ 2)) + (.GetNNum3().Value * X0T) + .GetNNum4().Value
                            With Points
                                .Add(X0T, Y0T)
                            End With
                        Next X0T

                    ElseIf Stringe = UCase(ResourceStrings.cpn(133326349)) Then
                        'Cosine
                        For X0T = .GetMinXAxis().Value To .GetMaxXAxis().Value Step .GetNumStep().Value
                            ' Amplitude __nebe92…, period __nb58d4…, shift __ncaab6… and vertical
                            ' offset __n8b998…. Amplitude 1, period 4, shift 0 and offset 0 at x=1
                            ' give cos(π/2) = 0. A period of 0 makes the angle infinite, and the
                            ' result is NaN.
                            Y0T = .GetNNum1().Value * Math.Cos(((2 * Math.PI) / .GetNNum3().Value) * ((X0T - .GetNNum4().Value))) + .GetNNum2().Value
                            With Points
                                .Add(X0T, Y0T)
                            End With
                        Next X0T

                    ElseIf Stringe = UCase(ResourceStrings.cpn(133326446)) Then
                        'Sine
                        For X0T = .GetMinXAxis().Value To .GetMaxXAxis().Value Step .GetNumStep().Value
                            ' Same parameters as the cosine branch. With amplitude 1, period 4 and
                            ' x=1, this gives sin(π/2) = 1.
                            Y0T = .GetNNum1().Value * Math.Sin(((2 * Math.PI) / .GetNNum3().Value) * ((X0T - .GetNNum4().Value))) + .GetNNum2().Value
                            With Points
                                .Add(X0T, Y0T)
                            End With
                        Next X0T

                    ElseIf Stringe = UCase(ResourceStrings.cpn(133337847)) Then
                        'Parabolic
                        For X0T = .GetMinXAxis().Value To .GetMaxXAxis().Value Step .GetNumStep().Value
                            ' y = a·x² + b·x + c. For example, 1, −2, 1 at x=3 give 9 − 6 + 1 = 4.
                            Y0T = (.GetNNum1().Value * X0T ^ 2) + (.GetNNum2().Value * X0T) + .GetNNum3().Value
                            With Points
                                .Add(X0T, Y0T)
                            End With
                        Next X0T

                    ElseIf Stringe = UCase(ResourceStrings.cpn(133326398)) Then
                        'Exponential
                        For X0T = .GetMinXAxis().Value To .GetMaxXAxis().Value Step .GetNumStep().Value
                            ' y = e^(a·x). The only coefficient used is __nebe92…; a=0 gives a
                            ' flat line at 1.
                            Y0T = Math.Exp(.GetNNum1().Value * X0T)
                            With Points
                                .Add(X0T, Y0T)
                            End With
                        Next X0T

                    ElseIf Stringe = UCase(ResourceStrings.cpn(133326437)) Then
                        'Hyperbolic
                        For X0T = .GetMinXAxis().Value To .GetMaxXAxis().Value Step .GetNumStep().Value
                            ' y = √(a + x²). A negative radicand, possible when a < 0, yields NaN
                            ' for that X.
                            Y0T = (.GetNNum1().Value + (X0T ^ 2)) ^ 0.5
                            With Points
                                .Add(X0T, Y0T)
                            End With
                        Next X0T

                    ElseIf Stringe = UCase(ResourceStrings.cpn(133326470)) Then
                        'Semicircle
                        For X0T = .GetMinXAxis().Value To .GetMaxXAxis().Value Step .GetNumStep().Value
                            ' y = √(a − x²). For a=9 and x=2 this gives √5 ≈ 2.236, and for |x| >
                            ' 3 it gives NaN.
                            Y0T = (.GetNNum1().Value - (X0T ^ 2)) ^ 0.5
                            With Points
                                .Add(X0T, Y0T)
                            End With
                        Next X0T

                    ElseIf Stringe = UCase(ResourceStrings.cpn(133326831)) Then
                        'Cartesian

                    ElseIf Stringe = UCase(ResourceStrings.cpn(133337830)) Then
                        'Logarithm
                        For X0T = .GetMinXAxis().Value To .GetMaxXAxis().Value Step .GetNumStep().Value
                            ' Natural logarithm scaled by __nebe92…. x=0 gives negative infinity
                            ' and negative x gives NaN, so the start value should be positive.
                            Y0T = .GetNNum1().Value * Math.Log(X0T)
                            With Points
                                .Add(X0T, Y0T)
                            End With
                        Next X0T

                    ElseIf Stringe = UCase(ResourceStrings.cpn(133326421)) Then
                        'Log Base 10
                        For X0T = .GetMinXAxis().Value To .GetMaxXAxis().Value Step .GetNumStep().Value
                            ' Base-10 logarithm with the same domain rule. For example, a=2 and
                            ' x=100 give 4.
                            Y0T = .GetNNum1().Value * Math.Log10(X0T)
                            With Points
                                .Add(X0T, Y0T)
                            End With
                        Next X0T

                    ElseIf Stringe = UCase(ResourceStrings.cpn(133250717)) Then
                        'Power
                        For X0T = .GetMinXAxis().Value To .GetMaxXAxis().Value Step .GetNumStep().Value
                            ' y = a·(b·x + c)^d + e over five coefficients. For example, 1, 2, 0,
                            ' 2, 1 at x=1 give 1·2² + 1 = 5. A negative base with a fractional
                            ' exponent gives NaN.
                            Y0T = .GetNNum1().Value _
                                 * ((.GetNNum2().Value _
                                 * X0T + .GetNNum3().Value) _
                                 ^ .GetNNum4().Value) _
                                 + .GetNNum5().Value
                            With Points
                                .Add(X0T, Y0T)
                            End With
                        Next X0T

                    ElseIf Stringe = UCase(ResourceStrings.cpn(133326507)) Then
                        'Square root
                        For X0T = .GetMinXAxis().Value To .GetMaxXAxis().Value Step .GetNumStep().Value
                            ' y = √(a·x). For example, a=4 and x=9 give 6; a negative product
                            ' gives NaN.
                            Y0T = (.GetNNum1().Value * X0T) ^ 0.5
                            With Points
                                .Add(X0T, Y0T)
                            End With
                        Next X0T

                    ElseIf Stringe = UCase(ResourceStrings.cpn(133326380)) Then
                        'Sinh
                        For X0T = .GetMinXAxis().Value To .GetMaxXAxis().Value Step .GetNumStep().Value
                            ' Sinh is computed from e^x, and no coefficients are read: x=0 gives 0
                            ' and x=1 gives ≈1.175.
                            Y0T = (Math.E ^ X0T - Math.E ^ (-X0T)) / 2
                            With Points
                                .Add(X0T, Y0T)
                            End With
                        Next X0T

                    ElseIf Stringe = UCase(ResourceStrings.cpn(133326553)) Then
                        'Cosh
                        For X0T = .GetMinXAxis().Value To .GetMaxXAxis().Value Step .GetNumStep().Value
                            ' Cosh uses the same form with a plus sign: x=0 gives 1.
                            Y0T = (Math.E ^ X0T + Math.E ^ (-X0T)) / 2
                            With Points
                                .Add(X0T, Y0T)
                            End With
                        Next X0T

                    End If
                Else    'Has Free Equation
                    ' Free-formula text is a list of point entries. After the substitution, '^'
                    ' separates one entry from the next.
                    freeFormula = freeFormula.Replace(ResourceStrings.cpn(133330527), ResourceStrings.cpn(133184429))
                    FreeBodyFormulaSplit = freeFormula.Split("^"c)

                    For Each nonSplitedFreeFormula In FreeBodyFormulaSplit
                        ' Each entry is trimmed and has the resource text removed before the pair
                        ' test.
                        nonSplitedFreeFormula = nonSplitedFreeFormula.Trim()
                        nonSplitedFreeFormula = nonSplitedFreeFormula.Replace(ResourceStrings.cpn(133184044), String.Empty)

                        ' Only entries that contain the marker text are read as points; the rest
                        ' are skipped.
                        If nonSplitedFreeFormula.IndexOf(ResourceStrings.cpn(133209072)) <> -1 Then
                            ' The entry splits on commas: element 0 is X and element 1 is Y, and
                            ' any further elements are ignored. For example, an entry "1,2" gives
                            ' the point (1, 2).
                            splitPoint = nonSplitedFreeFormula.Split(CChar(","))
                            ' CDbl parses with the current culture. Text that is not numeric, or
                            ' an entry with no comma, raises an exception and ends the plot
                            ' partway.
                            XXX = CDbl(splitPoint(0))
                            yyy = CDbl(splitPoint(1))

                            With Points
                                .Add(XXX, yyy)
                            End With
                        End If
                    Next

                End If
            End With
        End If
        '*********графические настройки
        'Graph Property
        '*********
        goh.Title.Text = WindowsApplication4.MainForm.DefInstance.GetTxtGrTitle().Text

        ' The curve and all of its styling are skipped when the pie checkbox is set, so pie charts
        ' get no line curve.
        If WindowsApplication4.MainForm.DefInstance.GetChkNoCurve().Checked = False Then
            Dim sym As ZedGraph.SymbolType
            ' GetFunctionCode returns an Integer, which is implicitly converted to
            ' ZedGraph.SymbolType for the curve's marker.
            sym = GetFunctionCode(UCase(WindowsApplication4.MainForm.DefInstance.GetComboBox49().Text))
            With WindowsApplication4.MainForm.DefInstance
                goh.XAxis.Title.Text = .GetTxtGrXAxis().Text
                goh.YAxis.Title.Text = .GetTxtGrYAxis().Text
            End With

            ' The curve is added over the shared Points, with its legend text from __nad491… and
            ' its line colour taken from GetLabel47's background.
            ky = goh.AddCurve(WindowsApplication4.MainForm.DefInstance.GetTxtGrLegend().Text, Points, WindowsApplication4.MainForm.DefInstance.GetLabel47().BackColor, sym)

            ' LineType belongs to the pane, so it affects every line curve on it. If neither
            ' resource matches, the pane keeps whatever line type it already had.
            cyz = UCase(WindowsApplication4.MainForm.DefInstance.GetCmbLineTyp().Text)
            If cyz = ResourceStrings.cpn(133337364) Then
                goh.LineType = ZedGraph.LineType.Normal
            ElseIf cyz = ResourceStrings.cpn(133337353) Then
                goh.LineType = ZedGraph.LineType.Stack
            End If
            If WindowsApplication4.MainForm.DefInstance.GetNumericUpDown64().Value.ToString = String.Empty Then
                WindowsApplication4.MainForm.DefInstance.GetNumericUpDown64().Value = 1
            End If
            ' The decimal value is passed through text into the width, relying on implicit
            ' conversion.
            ky.Line.Width = WindowsApplication4.MainForm.DefInstance.GetNumericUpDown64().Value.ToString
            ky.Line.IsSmooth = WindowsApplication4.MainForm.DefInstance.GetCheckBoxOne().Checked
            ' The tension has an effect only when smoothing is switched on in the line above.
            ky.Line.SmoothTension = WindowsApplication4.MainForm.DefInstance.GetNumericOne().Value
            ' The combo index selects the step style. An index outside 0–4, such as −1 when
            ' nothing is selected, leaves the curve's default.
            Select Case WindowsApplication4.MainForm.DefInstance.GetComboBoxOne().SelectedIndex
                Case 0
                    ky.Line.StepType = ZedGraph.StepType.ForwardSegment
                Case 1
                    ky.Line.StepType = ZedGraph.StepType.ForwardStep
                Case 2
                    ky.Line.StepType = ZedGraph.StepType.NonStep
                Case 3
                    ky.Line.StepType = ZedGraph.StepType.RearwardSegment
                Case 4
                    ky.Line.StepType = ZedGraph.StepType.RearwardStep
            End Select
            ' Dash style mapping follows the same pattern: an unmatched index keeps the default
            ' style.
            Select Case WindowsApplication4.MainForm.DefInstance.GetComboBoxTwo().SelectedIndex
                Case 0
                    ky.Line.Style = System.Drawing.Drawing2D.DashStyle.Dash
                Case 1
                    ky.Line.Style = System.Drawing.Drawing2D.DashStyle.DashDot
                Case 2
                    ky.Line.Style = System.Drawing.Drawing2D.DashStyle.DashDotDot
                Case 3
                    ky.Line.Style = System.Drawing.Drawing2D.DashStyle.Dot
                Case 4
                    ky.Line.Style = System.Drawing.Drawing2D.DashStyle.Solid
            End Select
            ' Pane fill colours the whole control background, while Chart.Fill below colours only
            ' the plotting area inside the axes.
            goh.Fill.Color = WindowsApplication4.MainForm.DefInstance.GetLabel55().BackColor
            goh.Chart.Fill.Color = WindowsApplication4.MainForm.DefInstance.GetLabel52().BackColor
            ' Symbol size comes from GetNumericTwo converted to Single, and the symbol fill colour
            ' comes from GetLabelSix.
            ky.Symbol.Size = CSng(WindowsApplication4.MainForm.DefInstance.GetNumericTwo().Value)

            ky.Symbol.Fill.Color = WindowsApplication4.MainForm.DefInstance.GetLabelSix().BackColor
        End If
        '************************
        'END Graph Property
        '************************

        If isFreeFormula And useStoredPoints Then
            ' This second parse runs only when isFreeFormula is set together with useStoredPoints;
            ' without stored points the pairs were already read above. It happens after the curve
            ' was created, appending the same kind of pairs to Points.
            freeFormula = freeFormula.Replace(ResourceStrings.cpn(133330527), ResourceStrings.cpn(133184429))
            FreeBodyFormulaSplit = freeFormula.Split("^"c)

            For Each nonSplitedFreeFormula In FreeBodyFormulaSplit
                nonSplitedFreeFormula = nonSplitedFreeFormula.Trim()
                nonSplitedFreeFormula = nonSplitedFreeFormula.Replace(ResourceStrings.cpn(133184044), String.Empty)

                If nonSplitedFreeFormula.IndexOf(ResourceStrings.cpn(133209072)) <> -1 Then
                    XX = nonSplitedFreeFormula.Split(CChar(","))
                    X = CType(XX(0), Double)
                    Y = CType(XX(1), Double)
                    With Points
                        .Add(X, Y)
                    End With
                End If
            Next
        End If

        If isPieChart = True Then
            ' RowCount − 2 stops one row short, so the last grid row is not read; that is the
            ' blank new-row entry when the grid allows adding rows. A grid with RowCount 4 reads
            ' rows 0 to 2.
            For davi = 0 To WindowsApplication4.MainForm.DefInstance.GetDataGridView61().RowCount - 2
                ' Cells are assigned by implicit conversion: column 0 is the value, 1 and 2 are
                ' colours, 3 is a Single, 4 is a Double and 5 is the label. An empty or mistyped
                ' cell raises a conversion error.
                dav = WindowsApplication4.MainForm.DefInstance.GetDataGridView61()(0, davi).Value
                cyv = WindowsApplication4.MainForm.DefInstance.GetDataGridView61()(1, davi).Value
                cyw = WindowsApplication4.MainForm.DefInstance.GetDataGridView61()(2, davi).Value
                dah = WindowsApplication4.MainForm.DefInstance.GetDataGridView61()(3, davi).Value
                daj = WindowsApplication4.MainForm.DefInstance.GetDataGridView61()(4, davi).Value
                daim = WindowsApplication4.MainForm.DefInstance.GetDataGridView61()(5, davi).Value
                ' Each row becomes one slice via AddPieSlice(value, colour, colour, angle,
                ' displacement, label). Slices accumulate on the pane until ClearGraph.
                goh.AddPieSlice(dav, cyv, cyw, dah, daj, daim)
            Next davi
            Dim arr11 As ZedGraph.CurveList
            arr11 = goh.CurveList
            cyy = 0
            ' cyy totals the Value of every pie item in the curve list, including slices left from
            ' earlier calls.
            For davih = 0 To arr11.Count - 1
                If arr11(davih).IsPie = True Then
                    dath = CType(arr11(davih), ZedGraph.PieItem)
                    cyy = cyy + dath.Value
                End If
            Next
        End If

        ' Indexes 0–5 add an extra bar-type item over the same Points, using the caption from
        ' GetTextBox4 and the colour of __nd5a0c…. This happens for pie plots as well.
        Select Case WindowsApplication4.MainForm.DefInstance.GetComboBox6().SelectedIndex
            Case 0
                goh.AddBar(WindowsApplication4.MainForm.DefInstance.GetTextBox4().Text, Points, WindowsApplication4.MainForm.DefInstance.GetLabOptColour().BackColor)
            Case 1
                goh.AddErrorBar(WindowsApplication4.MainForm.DefInstance.GetTextBox4().Text, Points, WindowsApplication4.MainForm.DefInstance.GetLabOptColour().BackColor)
            Case 2
                goh.AddHiLowBar(WindowsApplication4.MainForm.DefInstance.GetTextBox4().Text, Points, WindowsApplication4.MainForm.DefInstance.GetLabOptColour().BackColor)
            Case 3
                ' The candlestick overload takes no colour, so __nd5a0c… is not used for it.
                goh.AddJapaneseCandleStick(WindowsApplication4.MainForm.DefInstance.GetTextBox4().Text, Points)
            Case 4
                goh.AddOHLCBar(WindowsApplication4.MainForm.DefInstance.GetTextBox4().Text, Points, WindowsApplication4.MainForm.DefInstance.GetLabOptColour().BackColor)
            Case 5
                goh.AddStick(WindowsApplication4.MainForm.DefInstance.GetTextBox4().Text, Points, WindowsApplication4.MainForm.DefInstance.GetLabOptColour().BackColor)
        End Select

        ' Non-pie plots force both axes visible. Pie plots leave axis visibility as it was.
        If isPieChart = False Then
            If goh.XAxis.IsVisible = False Then
                goh.XAxis.IsVisible = True
            End If
            If goh.YAxis.IsVisible = False Then
                goh.YAxis.IsVisible = True
            End If
        End If
        ' Rescales the axes to the items now on the pane. Without it, the axis ranges would stay
        ' fitted to earlier data.
        goh.AxisChange()
        ' The combo box is reset to no selection, which matches no Case above, and shows the text
        ' of 133200593. A later call therefore adds no bar-type item unless the user picks one again.
        WindowsApplication4.MainForm.DefInstance.GetComboBox6().SelectedIndex = -1
        WindowsApplication4.MainForm.DefInstance.GetComboBox6().Text = ResourceStrings.cpn(133200593)
        ' __n7d444… is the control that is repainted after each plot and clear, and shown by
        ' ShowGraphPanel.
        WindowsApplication4.MainForm.DefInstance.GetPanelGraphs().Refresh()
    End Sub

    ''' <summary>
    ''' Resets the main form through Calculator.ResetMainForm before showing the graph control. It
    ''' then passes mode 0, which matches no case in SetPanelVisibility, so all coefficient and
    ''' range inputs start hidden.
    ''' </summary>
    Public Sub ShowGraphPanel()
        With MainForm.DefInstance
            Calculator.ResetMainForm()
            .GetPanelGraphs().Visible = True
            SetPanelVisibility(0)
        End With
    End Sub

    ''' <summary>
    ''' Responds to a menu choice. menuGroup is a String compared with numeric Cases, so it is
    ''' converted as a number: "0" selects the cpe group and "1" the function group. Text that is
    ''' not numeric raises a conversion error.
    ''' </summary>
    Public Sub ApplyMenuSelection(ByVal itemText As String, ByVal menuGroup As String, ByVal itemIndex As Integer)
        With MainForm.DefInstance
            Select Case menuGroup
                Case 0
                    Select Case itemIndex
                        Case 0
                            ' Group 0 passes the item index straight to cpe on ZedGraphControl2.
                            ' Indexes above 5 do nothing.
                            cpe(MainForm.DefInstance.ZedGraphControl2, 0)
                        Case 1
                            cpe(MainForm.DefInstance.ZedGraphControl2, 1)
                        Case 2
                            cpe(MainForm.DefInstance.ZedGraphControl2, 2)
                        Case 3
                            cpe(MainForm.DefInstance.ZedGraphControl2, 3)
                        Case 4
                            cpe(MainForm.DefInstance.ZedGraphControl2, 4)
                        Case 5
                            cpe(MainForm.DefInstance.ZedGraphControl2, 5)
                    End Select
                Case 1
                    Select Case itemIndex
                        Case 0
                            ' In group 1, most items follow the same sequence. The item text goes
                            ' into __n0c082…, the text PlotFunction matches to choose a formula.
                            ' Then the needed coefficient pairs are shown, a caption is set, tab 0
                            ' is selected, and the Text of the first controls of the shown pairs
                            ' is set.
                            .GetLbGraphEq().Text = itemText
                            ' Mode 2 exposes the first two pairs. Only the Text of those two
                            ' pairs' first controls is set below.
                            SetPanelVisibility(2)
                            .GetLabel452().Text = ResourceStrings.cpn(133337403)
                            .GetTabGrpControl().SelectTab(0)
                            .GetLabGr1().Text = ResourceStrings.cpn(133337383)
                            .GetLabGr2().Text = ResourceStrings.cpn(133337436)
                        Case 1
                            .GetLbGraphEq().Text = itemText
                            SetPanelVisibility(3)
                            .GetLabel452().Text = ResourceStrings.cpn(133337429)
                            .GetTabGrpControl().SelectTab(0)
                            .GetLabGr1().Text = ResourceStrings.cpn(133337467)
                            .GetLabGr2().Text = ResourceStrings.cpn(133337456)
                            .GetLabGr3().Text = ResourceStrings.cpn(133337449)
                        Case 2
                            ' This item neither sets the function text nor changes panel
                            ' visibility; it switches to tab 3. Its caption uses the same resource
                            ' as PlotFunction's branch that adds no points.
                            .GetTabGrpControl().SelectTab(3)
                            .GetLabel452().Text = ResourceStrings.cpn(133326831)
                        Case 3
                            .GetLbGraphEq().Text = itemText
                            SetPanelVisibility(4)
                            .GetLabel452().Text = ResourceStrings.cpn(133337502)
                            .GetTabGrpControl().SelectTab(0)
                            .GetLabGr1().Text = ResourceStrings.cpn(133337383)
                            .GetLabGr2().Text = ResourceStrings.cpn(133337436)
                            .GetLabGr3().Text = ResourceStrings.cpn(133337473)
                            .GetLabGr4().Text = ResourceStrings.cpn(133337526)
                        Case 4
                            .GetLbGraphEq().Text = itemText
                            SetPanelVisibility(4)
                            .GetLabel452().Text = ResourceStrings.cpn(133337519)
                            .GetTabGrpControl().SelectTab(0)
                            .GetLabGr1().Text = ResourceStrings.cpn(133337383)
                            .GetLabGr2().Text = ResourceStrings.cpn(133337436)
                            .GetLabGr3().Text = ResourceStrings.cpn(133337473)
                            .GetLabGr4().Text = ResourceStrings.cpn(133337526)
                        Case 5
                            .GetLbGraphEq().Text = itemText
                            SetPanelVisibility(1)
                            .GetLabel452().Text = ResourceStrings.cpn(133337546)
                            .GetTabGrpControl().SelectTab(0)
                            .GetLabGr1().Text = ResourceStrings.cpn(133337383)
                        Case 6
                            .GetLbGraphEq().Text = itemText
                            ' Mode -1 shows only the range inputs, for a function that reads no
                            ' coefficients from the pairs.
                            SetPanelVisibility(-1)
                            .GetTabGrpControl().SelectTab(0)
                            .GetLabel452().Text = ResourceStrings.cpn(133337592)
                        Case 7
                            .GetLbGraphEq().Text = itemText
                            SetPanelVisibility(2)
                            .GetLabel452().Text = ResourceStrings.cpn(133337119)
                            .GetTabGrpControl().SelectTab(0)
                            .GetLabGr1().Text = ResourceStrings.cpn(133337100)
                            .GetLabGr2().Text = ResourceStrings.cpn(133337473)
                        Case 8
                            .GetLbGraphEq().Text = itemText
                            SetPanelVisibility(1)
                            .GetLabel452().Text = ResourceStrings.cpn(133337093)
                            .GetTabGrpControl().SelectTab(0)
                            .GetLabGr1().Text = ResourceStrings.cpn(133337383)
                        Case 9
                            .GetLbGraphEq().Text = itemText
                            SetPanelVisibility(1)
                            .GetLabel452().Text = ResourceStrings.cpn(133337139)
                            .GetTabGrpControl().SelectTab(0)
                            .GetLabGr1().Text = ResourceStrings.cpn(133337383)
                        Case 10
                            .GetLbGraphEq().Text = itemText
                            SetPanelVisibility(3)
                            .GetLabel452().Text = ResourceStrings.cpn(133337122)
                            .GetTabGrpControl().SelectTab(0)
                            .GetLabGr1().Text = ResourceStrings.cpn(133337383)
                            .GetLabGr2().Text = ResourceStrings.cpn(133337436)
                            .GetLabGr3().Text = ResourceStrings.cpn(133337473)
                        Case 11
                            .GetLbGraphEq().Text = itemText
                            SetPanelVisibility(5)
                            .GetLabel452().Text = ResourceStrings.cpn(133337162)
                            .GetTabGrpControl().SelectTab(0)
                            .GetLabGr1().Text = ResourceStrings.cpn(133337383)
                            .GetLabGr2().Text = ResourceStrings.cpn(133337436)
                            .GetLabGr3().Text = ResourceStrings.cpn(133337473)
                            .GetLabGr4().Text = ResourceStrings.cpn(133311705)
                            .GetLabGr4().Text = ResourceStrings.cpn(133337526)
                        Case 12
                            .GetLbGraphEq().Text = itemText
                            SetPanelVisibility(4)
                            .GetLabel452().Text = ResourceStrings.cpn(133337200)
                            .GetTabGrpControl().SelectTab(0)
                            .GetLabGr1().Text = ResourceStrings.cpn(133337383)
                            .GetLabGr2().Text = ResourceStrings.cpn(133337436)
                            .GetLabGr3().Text = ResourceStrings.cpn(133337473)
                            .GetLabGr4().Text = ResourceStrings.cpn(133337526)
                        Case 13
                            .GetLbGraphEq().Text = itemText
                            SetPanelVisibility(1)
                            .GetLabel452().Text = ResourceStrings.cpn(133337231)
                            .GetTabGrpControl().SelectTab(0)
                            .GetLabGr1().Text = ResourceStrings.cpn(133337383)
                        Case 14
                            .GetLbGraphEq().Text = itemText
                            SetPanelVisibility(1)
                            .GetLabel452().Text = ResourceStrings.cpn(133337273)
                            .GetTabGrpControl().SelectTab(0)
                            .GetLabGr1().Text = ResourceStrings.cpn(133337383)
                        Case 15
                            .GetLbGraphEq().Text = itemText
                            SetPanelVisibility(1)
                            .GetLabel452().Text = ResourceStrings.cpn(133337251)
                            .GetTabGrpControl().SelectTab(0)
                            .GetLabGr1().Text = ResourceStrings.cpn(133337383)
                        Case 16
                            .GetLbGraphEq().Text = itemText
                            SetPanelVisibility(-1)
                            .GetLabel452().Text = ResourceStrings.cpn(133337294)
                            .GetTabGrpControl().SelectTab(0)
                    End Select
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Maps a name to a marker code by case-insensitive comparison with resource strings. The first
    ''' matching Case wins.
    ''' </summary>
    Public Function GetFunctionCode(ByVal functionName As String) As Integer
        Dim code As Integer
        ' 12 is the fallback for any unrecognised name, including an empty one.
        code = 12
        Select Case UCase(functionName)
            Case UCase(ResourceStrings.cpn(133201404))
                code = 3
            Case UCase(ResourceStrings.cpn(133337333))
                code = 11
            Case UCase(ResourceStrings.cpn(133201393))
                code = 1
            Case UCase(ResourceStrings.cpn(133337319))
                code = 8
            ' This entry returns the same code as the fallback. PlotFunction writes this same
            ' resource into the GetComboBox6 text after each plot.
            Case UCase(ResourceStrings.cpn(133200593))
                code = 12
            Case UCase(ResourceStrings.cpn(133200905))
                code = 5
            Case UCase(ResourceStrings.cpn(133200956))
                code = 0
            Case UCase(ResourceStrings.cpn(133200945))
                code = 6
            Case UCase(ResourceStrings.cpn(133200932))
                code = 2
            Case UCase(ResourceStrings.cpn(133200983))
                code = 7
            Case UCase(ResourceStrings.cpn(133200962))
                code = 9
            Case UCase(ResourceStrings.cpn(133201014))
                code = 4
        End Select
        Return code
    End Function

    ''' <summary>
    ''' Empties the pane of ZedGraphControl2 whatever control PlotFunction was given. It removes
    ''' text objects and all curves, bars and pie slices, and blanks the three titles.
    ''' </summary>
    Public Sub ClearGraph()
        With MainForm.DefInstance
            .ZedGraphControl2.GraphPane.GraphObjList.Clear()
            .ZedGraphControl2.GraphPane.CurveList.Clear()
            .ZedGraphControl2.GraphPane.Title.Text = String.Empty
            .ZedGraphControl2.GraphPane.XAxis.Title.Text = String.Empty
            .ZedGraphControl2.GraphPane.YAxis.Title.Text = String.Empty
            ' Clearing Points also empties Calculator._graphPoints when PlotFunction last bound
            ' Points to it, because both names then refer to one list.
            Points.Clear()
            ' The axes are recalculated for the now-empty pane before the repaint, so no stale
            ' scale is drawn.
            .ZedGraphControl2.GraphPane.AxisChange()
            .GetPanelGraphs().Refresh()
        End With
    End Sub

End Module
