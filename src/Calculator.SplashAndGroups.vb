Option Strict Off
Option Explicit On
Partial Module Calculator

    ''' <summary>
    ''' Hides the same text boxes, labels and button that ShowControls makes visible. The two lists
    ''' mirror each other, so a control added to one must be added to the other or it will stay in
    ''' the wrong state. Some labels are set twice, which has no extra effect.
    ''' </summary>
    Private Sub HideControls()
        With WindowsApplication4.MainForm.DefInstance
            .GetTbox1().Visible = False
            .GetTbox2().Visible = False
            .GetTbox3().Visible = False
            .GetTextBox28().Visible = False
            .GetTextBox27().Visible = False
            .GetTextBox26().Visible = False
            .GetTextBox25().Visible = False
            .GetTextBox24().Visible = False
            .GetTextBox23().Visible = False
            .GetTextBox22().Visible = False
            .GetTextBox21().Visible = False
            .GetTextBox20().Visible = False
            .GetTextBox19().Visible = False
            .GetTextBox18().Visible = False
            .GetTextBox17().Visible = False
            .GetTextBox16().Visible = False
            .GetTextBox15().Visible = False
            .GetTextBox14().Visible = False
            .GetTextBox13().Visible = False
            .GetTextBox12().Visible = False
            .GetTextBox11().Visible = False
            .GetTextBox10().Visible = False
            .GetTextBox09().Visible = False
            .GetTextBox08().Visible = False
            .GetLabel48().Visible = False
            .GetLabel472().Visible = False
            .GetLabel46().Visible = False
            .GetLabel45().Visible = False
            .GetLabel44().Visible = False
            .GetLabel43().Visible = False
            .GetLabel42().Visible = False
            .GetLabel41().Visible = False
            .GetLabel40().Visible = False
            .GetLabel39().Visible = False
            .GetLabel38().Visible = False
            .GetLabel37().Visible = False
            .GetLabel36().Visible = False
            .GetLabel35().Visible = False
            .GetLabel342().Visible = False
            .GetLabel33().Visible = False
            .GetLabel32().Visible = False
            .GetLabel31().Visible = False
            .GetLabel38().Visible = False
            .GetLabel37().Visible = False
            .GetLabel36().Visible = False
            .GetLabel35().Visible = False
            .GetLabel342().Visible = False
            .GetLabel33().Visible = False
            .GetLabel32().Visible = False
            .GetLabel31().Visible = False
            .GetLabel302().Visible = False
            .GetLabel29().Visible = False
            .GetLabel28().Visible = False
            .GetLabel272().Visible = False
            .GetLabel262().Visible = False
            .GetLabel25().Visible = False
            .GetLabel24().Visible = False
            .GetLabel232().Visible = False
            .GetLabel22().Visible = False
            .GetLabel21().Visible = False
            .GetLabel202().Visible = False
            .GetLabel192().Visible = False
            .GetTextBox07().Visible = False
            .GetTextBox06().Visible = False
            .GetTextBox05().Visible = False
            .GetButton02().Visible = False
        End With
    End Sub

    ''' <summary>
    ''' Makes visible every control that HideControls hides. Unlike HideControls, it also sets the
    ''' group box caption from the resource table.
    ''' </summary>
    Private Sub ShowControls()
        With WindowsApplication4.MainForm.DefInstance
            ' The caption comes from the resource table by numeric id, so its wording lives with
            ' the resources rather than in this code.
            .GetGroupBox01().Text = ResourceStrings.GetString(133249482)
            .GetTbox1().Visible = True
            .GetTbox2().Visible = True
            .GetTbox3().Visible = True
            .GetTextBox28().Visible = True
            .GetTextBox27().Visible = True
            .GetTextBox26().Visible = True
            .GetTextBox25().Visible = True
            .GetTextBox24().Visible = True
            .GetTextBox23().Visible = True
            .GetTextBox22().Visible = True
            .GetTextBox21().Visible = True
            .GetTextBox20().Visible = True
            .GetTextBox19().Visible = True
            .GetTextBox18().Visible = True
            .GetTextBox17().Visible = True
            .GetTextBox16().Visible = True
            .GetTextBox15().Visible = True
            .GetTextBox14().Visible = True
            .GetTextBox13().Visible = True
            .GetTextBox12().Visible = True
            .GetTextBox11().Visible = True
            .GetTextBox10().Visible = True
            .GetTextBox09().Visible = True
            .GetTextBox08().Visible = True
            .GetLabel48().Visible = True
            .GetLabel472().Visible = True
            .GetLabel46().Visible = True
            .GetLabel45().Visible = True
            .GetLabel44().Visible = True
            .GetLabel43().Visible = True
            .GetLabel42().Visible = True
            .GetLabel41().Visible = True
            .GetLabel40().Visible = True
            .GetLabel39().Visible = True
            .GetLabel38().Visible = True
            .GetLabel37().Visible = True
            .GetLabel36().Visible = True
            .GetLabel35().Visible = True
            .GetLabel342().Visible = True
            .GetLabel33().Visible = True
            .GetLabel32().Visible = True
            .GetLabel31().Visible = True
            .GetLabel38().Visible = True
            .GetLabel37().Visible = True
            .GetLabel36().Visible = True
            .GetLabel35().Visible = True
            .GetLabel342().Visible = True
            .GetLabel33().Visible = True
            .GetLabel32().Visible = True
            .GetLabel31().Visible = True
            .GetLabel302().Visible = True
            .GetLabel29().Visible = True
            .GetLabel28().Visible = True
            .GetLabel272().Visible = True
            .GetLabel262().Visible = True
            .GetLabel25().Visible = True
            .GetLabel24().Visible = True
            .GetLabel232().Visible = True
            .GetLabel22().Visible = True
            .GetLabel21().Visible = True
            .GetLabel202().Visible = True
            .GetLabel192().Visible = True
            .GetTextBox07().Visible = True
            .GetTextBox06().Visible = True
            .GetTextBox05().Visible = True
            .GetButton02().Visible = True
        End With
    End Sub

    ''' <summary>
    ''' Runs the splash form's progress bar in a tight loop on the calling thread and then closes
    ''' the form. The loop's length depends only on Timer1.Interval, not on timer ticks actually
    ''' firing, so starting the timer does not pace the steps.
    ''' </summary>
    Public Sub RunSplash()
        Dim oldRate As Integer
        With WindowsApplication4.frmsplash.DefInstance
            .Timer1.Enabled = True
            oldRate = 0
            .Timer1.Start()
            ' With a step of 1, the bar starts at 1 and rises one unit per pass. PerformStep stops
            ' at the bar's Maximum, so passes beyond that change nothing on screen.
            .GetProgressBar1().Value = 1
            .GetProgressBar1().Step = 1
            ' oldRate counts simulated milliseconds, adding Interval per pass. For example, an
            ' Interval of 100 gives 600000 / 100 = 6000 passes before the loop ends.
            While oldRate < 600000

                .GetProgressBar1().PerformStep()

                oldRate = oldRate + .Timer1.Interval
            End While
            ' The timer is stopped and disabled before Close, so it is no longer running when the
            ' splash form shuts.
            .Timer1.Stop()
            .Timer1.Enabled = False
            .Close()
        End With
    End Sub

    ''' <summary>
    ''' Solves one unknown of a five-value relation for the shape chosen by i (0 to 3). The unknown
    ''' is the one input box whose text equals the marker resource string. Boxes are tested in the
    ''' order 10, 01, 02, 03, 04, so if several match, the first one wins. An i outside 0 to 3
    ''' leaves _lastResult unchanged.
    ''' </summary>
    Public Sub CalculateFirstGroup(ByVal i As Integer)

        ' Conversion or arithmetic errors jump to the handler label. Dividing a Double by zero
        ' yields Infinity or NaN instead of raising an error, so zero inputs pass through as those
        ' values.
        On Error GoTo ricalcola

        With WindowsApplication4.MainForm.DefInstance

            Select Case i

                ' Relation E = A/B + C/D. For example, with A=6, B=2, C=3 and D=1, E is 6; solving
                ' for A gives (6*1*2 - 2*3)/1 = 6.
                Case 0

                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr((DimensionE * DimensionD * DimensionB - DimensionB * DimensionC) / DimensionD))
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        ' From E = A/B + C/D: B = A·D/(E·D − C).
                        _lastResult = CDbl(CStr(DimensionA * DimensionD / (DimensionE * DimensionD - DimensionC)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr((DimensionE * DimensionD * DimensionB - DimensionA * DimensionD) / DimensionB))
                    ElseIf .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(DimensionB * DimensionC / (DimensionE * DimensionB - DimensionA)))
                    ElseIf .GetInputBox04().Text = ResourceStrings.GetString(133194484) Then
                        ' Subtracting the negated C/D is the same as adding it, which keeps this
                        ' case a sum.
                        _lastResult = CDbl(CStr((DimensionA / DimensionB) - (-DimensionC / DimensionD)))
                    End If

                ' Relation E = A*C/(D*B). For example, with A=6, B=2, C=4 and D=3, E is 24/6 = 4,
                ' and solving back for A gives 4*3*2/4 = 6.
                Case 1

                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(DimensionE * DimensionD * DimensionB / DimensionC))
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(DimensionA * DimensionC / (DimensionD * DimensionE)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(DimensionE * DimensionD * DimensionB / DimensionA))
                    ElseIf .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(DimensionA * DimensionC / (DimensionB * DimensionE)))
                    ElseIf .GetInputBox04().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(DimensionA * DimensionC / (DimensionD * DimensionB)))
                    End If

                ' Relation E = A/B - C/D. The double negations in the first four branches turn the
                ' subtraction into addition when the relation is rearranged. For example, A = B*(E
                ' + C/D).
                Case 2

                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr((DimensionE * DimensionD * DimensionB - (-DimensionB * DimensionC)) / DimensionD))
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(DimensionA * DimensionD / (DimensionE * DimensionD + DimensionC)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr((DimensionA * DimensionD - DimensionE * DimensionD * DimensionB) / DimensionB))
                    ElseIf .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(DimensionB * DimensionC / (DimensionA - DimensionE * DimensionB)))
                    ElseIf .GetInputBox04().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr((DimensionA / DimensionB) - (DimensionC / DimensionD)))
                    End If

                ' Relation E = A*D/(C*B). For example, with A=2, B=3, C=4 and D=6, E is 12/12 = 1,
                ' and A = 1*3*4/6 = 2.
                Case 3

                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(DimensionE * DimensionB * DimensionC / DimensionD))
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(DimensionA * DimensionD / (DimensionC * DimensionE)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(DimensionD * DimensionA / (DimensionB * DimensionE)))
                    ElseIf .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(DimensionB * DimensionC * DimensionE / DimensionA))
                    ElseIf .GetInputBox04().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(DimensionA * DimensionD / (DimensionC * DimensionB)))
                    End If

            End Select

        End With
ricalcola: ApplicationHelper.ReportError()

    End Sub

    Public Sub SelectPlaceholder(ByVal i As Integer)
        Select Case i
            Case 0
            Case 1
            Case 2
            Case 3
        End Select
    End Sub

    ''' <summary>
    ''' Works like CalculateFirstGroup for seven further relations chosen by i (0 to 6). It uses at
    ''' most four values, so InputBox04 is never tested, and each case tests only the boxes for the
    ''' values its relation uses. Marker matching, first-match order and the unchanged _lastResult
    ''' on an unmatched or out-of-range i all behave as in the first group.
    ''' </summary>
    Public Sub CalculateSecondGroup(ByVal i As Integer)

        On Error GoTo ErrHandler

        With WindowsApplication4.MainForm.DefInstance
            Select Case i
                ' Proportion A*D = B*C. For example, with B=3, C=4 and D=6, A = 12/6 = 2.
                Case 0
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(DimensionB * DimensionC / DimensionD))
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(DimensionD * DimensionA / DimensionC))
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(DimensionD * DimensionA / DimensionB))
                    ElseIf .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(DimensionB * DimensionC / DimensionA))
                    End If

                ' Relation B^2 = A*C, where B is the geometric mean. For example, A=2 and C=8 give
                ' B = sqrt(16) = 4.
                Case 1
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(DimensionB ^ 2 / DimensionC))
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(Math.Sqrt(DimensionC * DimensionA)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(DimensionB ^ 2 / DimensionA))
                    End If

                ' Relation C^2 = A*B, the same mean placed on C. For example, A=2 and B=8 give C =
                ' 4.
                Case 2
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(DimensionC ^ 2 / DimensionB))
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(DimensionC ^ 2 / DimensionA))
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(Math.Sqrt(DimensionA * DimensionB)))
                    End If

                ' Pythagorean relation C^2 = A^2 + B^2. For example, B=4 and C=5 give A = sqrt(25
                ' - 16) = 3. A negative radicand makes Math.Sqrt return NaN.
                Case 3
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(Math.Sqrt((DimensionC ^ 2) - (DimensionB ^ 2))))
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(Math.Sqrt((DimensionC ^ 2) - (DimensionA ^ 2))))
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        ' In VB, -DimensionB ^ 2 is -(B^2) because ^ binds tighter than unary
                        ' minus, so this computes sqrt(A^2 + B^2). For example, A=3 and B=4 give C
                        ' = 5.
                        _lastResult = CDbl(CStr(Math.Sqrt((DimensionA ^ 2) - (-DimensionB ^ 2))))
                    End If

                ' Relation C = A*sqrt(3)/2. Only A and B are tested because only those two values
                ' appear here. For example, A=2 gives about 1.732, and 1.732*2/sqrt(3) gives back
                ' about 2.
                Case 4
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(DimensionC * 2 / Math.Sqrt(3)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(DimensionA * Math.Sqrt(3) / 2))
                    End If

                ' Uses the same proportion as case 0, A*D = B*C, with the terms written in a
                ' different order.
                Case 5
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(DimensionC * DimensionB / DimensionD))
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(DimensionD * DimensionA / DimensionC))
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(DimensionD * DimensionA / DimensionB))
                    ElseIf .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(DimensionB * DimensionC / DimensionA))
                    End If

                ' Relation C*(A+B) = A*D. For example, A=2, B=4 and C=3 give D = 3*6/2 = 9. Going
                ' back, A = -3*4/(3-9) = 2. A zero divisor, such as C equal to D when solving for
                ' A, yields Infinity or NaN.
                Case 6
                    If .GetInputBox10().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr((-DimensionC) * DimensionB / (DimensionC - DimensionD)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr((DimensionA * DimensionD - DimensionC * DimensionA) / DimensionC))
                    ElseIf .GetInputBox02().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(DimensionD * DimensionA / (DimensionA - (-DimensionB))))
                    ElseIf .GetInputBox03().Text = ResourceStrings.GetString(133194484) Then
                        _lastResult = CDbl(CStr(DimensionC * (DimensionA - (-DimensionB)) / DimensionA))
                    End If

            End Select

        End With
ErrHandler: ApplicationHelper.ReportError()

    End Sub

End Module
