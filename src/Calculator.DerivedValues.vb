Option Strict Off
Option Explicit On

Partial Module Calculator

	''' <summary>
	''' Solves SM·√(2·RSG·RB) = Spring_Constant for the quantity whose box holds "√". InputBox10
	''' selects Spring_Constant, InputBox01 SM, InputBox02 RSG and InputBox03 RB. Boxes are tested
	''' in that order and the first marked one wins.
	''' </summary>
	Public Sub SolveDerivedValue(ByVal Spring_Constant As Double, ByVal SM As Double, ByVal RSG As Double, ByVal RB As Double, ByVal TK As Double)
			' Any runtime error jumps to ee, so _lastResult keeps its old value and ReportError
			' still runs. Double division by zero and Math.Sqrt of a negative number raise no
			' error here; they give Infinity or NaN.
			On Error GoTo ee
			'檢查強度是否過大的自訂程序
            With WindowsApplication4.MainForm.DefInstance
                If .GetInputBox10().Text = "√" Then
                    ' Example: SM = 2, RSG = 1, RB = 8 gives √16 = 4 and a result of 8. The
                    ' CStr/CDbl pair stores the value as it reads back from its text form.
                    _lastResult = CDbl(CStr(SM * Math.Sqrt(2 * RSG * RB))) 'aS1中若有料，為確認是否強度過大的依據.單位m^3/s
                ElseIf .GetInputBox01().Text = "√" Then
                    ' Inverse of the forward form: Spring_Constant = 8, RSG = 1, RB = 8 gives 8 /
                    ' 4 = 2, which recovers SM.
                    _lastResult = CDbl(CStr(Spring_Constant / Math.Sqrt(2 * RSG * RB)))
                ElseIf .GetInputBox02().Text = "√" Then
                    ' Squaring both sides isolates RSG: 8² / (2²·2·8) = 64 / 64 = 1. The next
                    ' branch mirrors this for RB, with RSG in the divisor.
                    _lastResult = CDbl(CStr(Spring_Constant ^ 2 / (SM ^ 2 * 2 * RB)))
                ElseIf .GetInputBox03().Text = "√" Then
                    _lastResult = CDbl(CStr(Spring_Constant ^ 2 / (SM ^ 2 * 2 * RSG)))
                End If
            End With
' Reached both by falling through after a normal calculation and by an error jump, so ReportError
' runs after every call.
ee:
            ApplicationHelper.ReportError()
	End Sub

	''' <summary>
	''' Same scheme as SolveDerivedValue with the extra factor CD: Spring_Constant =
	''' SM·CD·√(2·RSG·RB). InputBox10 through InputBox04 select Spring_Constant, SM, CD, RSG and RB
	''' in turn.
	''' </summary>
	Public Sub SolveAlternateValue(ByVal Spring_Constant As Double, ByVal SM As Double, ByVal CD As Double, ByVal RSG As Double, ByVal RB As Double)
			On Error GoTo ee
            With WindowsApplication4.MainForm.DefInstance
                If .GetInputBox10().Text = "√" Then
                    ' Example: SM = 2, CD = 0.5, RSG = 1, RB = 8 gives 2·0.5·4 = 4.
                    _lastResult = CDbl(CStr(SM * CD * Math.Sqrt(2 * RSG * RB)))
                ElseIf .GetInputBox01().Text = "√" Then
                    _lastResult = CDbl(CStr(Spring_Constant / (CD * Math.Sqrt(2 * RSG * RB))))
                ElseIf .GetInputBox02().Text = "√" Then
                    _lastResult = CDbl(CStr(Spring_Constant / (SM * Math.Sqrt(2 * RSG * RB))))
                ElseIf .GetInputBox03().Text = "√" Then
                    ' With the example values, RSG = 4² / (2²·0.5²·2·8) = 16 / 16 = 1.
                    _lastResult = CDbl(CStr(Spring_Constant ^ 2 / (SM ^ 2 * CD ^ 2 * 2 * RB)))
                ElseIf .GetInputBox04().Text = "√" Then
                    _lastResult = CDbl(CStr(Spring_Constant ^ 2 / (SM ^ 2 * CD ^ 2 * 2 * RSG)))
                End If
            End With
ee:
            ApplicationHelper.ReportError()
	End Sub

	''' <summary>
	''' Code selects one formula; Value1 is always its left-hand side and Value2 onward are its
	''' other quantities. InputBox10 marks Value1 as the unknown, and InputBoxNN marks Value(NN+1),
	''' so InputBox01 is Value2 and InputBox02 is Value3. Every case checks InputBox10 first and the
	''' first marked box wins. A Code with no case, or no marked box, leaves _lastResult unchanged.
	''' </summary>
	Public Sub SolveByCode(ByVal Code As Integer, ByVal Value1 As Double, ByVal Value2 As Double, ByVal Value3 As Double, ByVal Value4 As Double, ByVal Value5 As Double, ByVal Value6 As Double, ByVal Value7 As Double)
			On Error GoTo ee
            With WindowsApplication4.MainForm.DefInstance
                Select Case Code
                    ' Only the left-hand side can be solved here. Marking any other box, or none,
                    ' shows a message and stores nothing.
                    Case 293
                        If .GetInputBox10().Text = "√" Then
                            _lastResult = CDbl(CStr(Value2 * Value3 * Value4))
                        Else
                            MsgBox(ResourceStrings.GetString(133279000), MsgBoxStyle.OkOnly)
                        End If
                    Case 290
                        If .GetInputBox10().Text = "√" Then
                            _lastResult = CDbl(CStr(Value2 * Value3 * Value4 + Value2 * Value5 * Value6))
                        Else
                            MsgBox(ResourceStrings.GetString(133279000), MsgBoxStyle.OkOnly)
                        End If
                    ' Value1 = Value2 + Value3·Value4·Value5. Example: 10 + 2·3·4 = 34; solving
                    ' for Value4 through InputBox03 gives (34 − 10) / (2·4) = 3.
                    Case 288
                        If .GetInputBox10().Text = "√" Then
                            _lastResult = Value2 + Value3 * Value4 * Value5
                        ElseIf .GetInputBox01().Text = "√" Then
                            _lastResult = Value1 - Value3 * Value4 * Value5
                        ElseIf .GetInputBox02().Text = "√" Then
                            _lastResult = CDbl(CStr((Value1 - Value2) / (Value4 * Value5)))
                        ElseIf .GetInputBox03().Text = "√" Then
                            _lastResult = CDbl(CStr((Value1 - Value2) / (Value3 * Value5)))
                        ElseIf .GetInputBox04().Text = "√" Then
                            _lastResult = CDbl(CStr((Value1 - Value2) / (Value3 * Value4)))
                        End If
                    ' Like the previous case with the factor (Value5 − Value6). Example: 1 +
                    ' 2·3·(5 − 1) = 25.
                    Case 289
                        If .GetInputBox10().Text = "√" Then
                            _lastResult = Value2 + Value3 * Value4 * (Value5 - Value6)
                        ElseIf .GetInputBox01().Text = "√" Then
                            _lastResult = Value1 - Value3 * Value4 * (Value5 - Value6)
                        ElseIf .GetInputBox02().Text = "√" Then
                            _lastResult = CDbl(CStr((Value1 - Value2) / (Value4 * (Value5 - Value6))))
                        ElseIf .GetInputBox03().Text = "√" Then
                            _lastResult = CDbl(CStr((Value1 - Value2) / (Value3 * (Value5 - Value6))))
                        ElseIf .GetInputBox04().Text = "√" Then
                            _lastResult = (Value1 - Value2) / (Value3 * Value4) + Value6
                        ElseIf .GetInputBox05().Text = "√" Then
                            ' Solving for Value6 subtracts the quotient from Value5: −(25 − 1) /
                            ' (2·3) + 5 = 1.
                            _lastResult = -(Value1 - Value2) / (Value3 * Value4) + Value5
                        End If
                    ' Value1 = Value2 / (1 − Value3 / (Value4·Value5)). Example: Value3 = 1 and
                    ' Value4 = Value5 = 2 give a factor of 0.75, so Value2 = 3 yields Value1 = 4.
                    Case 291
                        If .GetInputBox10().Text = "√" Then
                            _lastResult = CDbl(CStr(Value2 * (1 / (1 - Value3 / (Value4 * Value5)))))
                        ElseIf .GetInputBox01().Text = "√" Then
                            _lastResult = CDbl(CStr(Value1 * (1 - Value3 / (Value4 * Value5))))
                        ' Value3 to Value5 are not solved for. A message is shown and the result
                        ' is set to 0 rather than left unchanged.
                        ElseIf .GetInputBox02().Text = "√" Or .GetInputBox03().Text = "√" Or .GetInputBox04().Text = "√" Then
                            MsgBox(ResourceStrings.GetString(133278842), MsgBoxStyle.Information)
                            _lastResult = CDbl(CStr(0))
                        End If
                    ' Same structure as the previous case with the factor 1 + (Value3 − Value4) /
                    ' (Value5·Value6). Only Value1 and Value2 can be solved; the other four boxes
                    ' give a message and 0.
                    Case 292
                        If .GetInputBox10().Text = "√" Then
                            _lastResult = CDbl(CStr(Value2 * (1 / (1 + (Value3 - Value4) / (Value5 * Value6)))))
                        ElseIf .GetInputBox01().Text = "√" Then
                            _lastResult = CDbl(CStr(Value1 * (1 + (Value3 - Value4) / (Value5 * Value6))))
                        ElseIf .GetInputBox02().Text = "√" Or .GetInputBox03().Text = "√" Or .GetInputBox04().Text = "√" Or .GetInputBox05().Text = "√" Then
                            MsgBox(ResourceStrings.GetString(133278842), MsgBoxStyle.Information)
                            _lastResult = CDbl(CStr(0))
                        End If
                    ' Value1 = Value2 / Value3, rearranged for each of the three.
                    Case 175
                        If .GetInputBox10().Text = "√" Then
                            _lastResult = CDbl(CStr(Value2 / Value3))
                        ElseIf .GetInputBox01().Text = "√" Then
                            _lastResult = CDbl(CStr(Value1 * Value3))
                        ElseIf .GetInputBox02().Text = "√" Then
                            _lastResult = CDbl(CStr(Value2 / Value1))
                        End If
                    ' Value1 = Value2·Value3 / Value4. Each rearrangement multiplies the two
                    ' factors on one side and divides by the remaining one.
                    Case 176
                        If .GetInputBox10().Text = "√" Then
                            _lastResult = CDbl(CStr(Value2 * Value3 / Value4))
                        ElseIf .GetInputBox01().Text = "√" Then
                            _lastResult = CDbl(CStr(Value1 * Value4 / Value3))
                        ElseIf .GetInputBox02().Text = "√" Then
                            _lastResult = CDbl(CStr(Value1 * Value4 / Value2))
                        ElseIf .GetInputBox03().Text = "√" Then
                            _lastResult = CDbl(CStr(Value2 * Value3 / Value1))
                        End If
                    ' Value1 is the mean of Value3 and Value5 weighted by Value2 and Value4.
                    ' Example: weights 1 and 3 on 10 and 2 give (10 + 6) / 4 = 4; solving for
                    ' Value3 gives (4 − 6/4)·4 / 1 = 10. The weights themselves are refused.
                    Case 177
                        If .GetInputBox10().Text = "√" Then
                            _lastResult = CDbl(CStr(Value2 * Value3 / (Value2 + Value4) + Value4 * Value5 / (Value2 + Value4)))
                        ElseIf .GetInputBox01().Text = "√" Then
                            ' Exit Sub leaves before ee, so ReportError does not run on this
                            ' path.
                            MsgBox(ResourceStrings.GetString(133302799), MsgBoxStyle.OkOnly)
                            Exit Sub
                        ElseIf .GetInputBox02().Text = "√" Then
                            _lastResult = CDbl(CStr((Value1 - Value4 * Value5 / (Value2 + Value4)) * (Value2 + Value4) / Value2))
                        ElseIf .GetInputBox03().Text = "√" Then
                            MsgBox(ResourceStrings.GetString(133302799), MsgBoxStyle.OkOnly)
                            Exit Sub
                        ElseIf .GetInputBox04().Text = "√" Then
                            _lastResult = CDbl(CStr((Value1 - Value2 * Value3 / (Value2 + Value4)) * (Value2 + Value4) / Value4))
                        End If
                    ' Identical to the previous case, including refusing the weights and skipping
                    ' ReportError on those paths.
                    Case 178
                        If .GetInputBox10().Text = "√" Then
                            _lastResult = CDbl(CStr(Value2 * Value3 / (Value2 + Value4) + Value4 * Value5 / (Value2 + Value4)))
                        ElseIf .GetInputBox01().Text = "√" Then
                            MsgBox(ResourceStrings.GetString(133302799), MsgBoxStyle.OkOnly)
                            Exit Sub
                        ElseIf .GetInputBox02().Text = "√" Then
                            _lastResult = CDbl(CStr((Value1 - Value4 * Value5 / (Value2 + Value4)) * (Value2 + Value4) / Value2))
                        ElseIf .GetInputBox03().Text = "√" Then
                            MsgBox(ResourceStrings.GetString(133302799), MsgBoxStyle.OkOnly)
                            Exit Sub
                        ElseIf .GetInputBox04().Text = "√" Then
                            _lastResult = CDbl(CStr((Value1 - Value2 * Value3 / (Value2 + Value4)) * (Value2 + Value4) / Value4))
                        End If
                    ' Value1·Value2 = Value3·Value4 + Value5·Value6 + Value7. Each factor is found
                    ' by dividing the remainder by its partner. Example: Value2 = 2, products 1·2
                    ' and 3·4 and Value7 = 6 give Value1 = 20 / 2 = 10.
                    Case 179
                        If .GetInputBox10().Text = "√" Then
                            _lastResult = CDbl(CStr((Value3 * Value4 + Value5 * Value6 + Value7) / Value2))
                        ElseIf .GetInputBox01().Text = "√" Then
                            _lastResult = CDbl(CStr((Value3 * Value4 + Value5 * Value6 + Value7) / Value1))
                        ElseIf .GetInputBox02().Text = "√" Then
                            _lastResult = CDbl(CStr((Value1 * Value2 - Value5 * Value6 - Value7) / Value4))
                        ElseIf .GetInputBox03().Text = "√" Then
                            _lastResult = CDbl(CStr((Value1 * Value2 - Value5 * Value6 - Value7) / Value3))
                        ElseIf .GetInputBox04().Text = "√" Then
                            _lastResult = CDbl(CStr((Value1 * Value2 - Value3 * Value4 - Value7) / Value6))
                        ElseIf .GetInputBox05().Text = "√" Then
                            _lastResult = CDbl(CStr((Value1 * Value2 - Value3 * Value4 - Value7) / Value5))
                        ElseIf .GetInputBox06().Text = "√" Then
                            ' Value7 is a plain addend, so solving for it needs no division.
                            _lastResult = CDbl(CStr(Value1 * Value2 - Value3 * Value4 - Value5 * Value6))
                        End If
                    ' Value1 = Value2 + Value3, solved by subtraction with no division.
                    Case 180
                        If .GetInputBox10().Text = "√" Then
                            _lastResult = Value2 + Value3
                        ElseIf .GetInputBox01().Text = "√" Then
                            _lastResult = Value1 - Value3
                        ElseIf .GetInputBox02().Text = "√" Then
                            _lastResult = Value1 - Value2
                        End If
                    ' Same balance as the earlier product case without Value7: Value1·Value2 =
                    ' Value3·Value4 + Value5·Value6.
                    Case 181
                        If .GetInputBox10().Text = "√" Then
                            _lastResult = CDbl(CStr((Value3 * Value4 + Value5 * Value6) / Value2))
                        ElseIf .GetInputBox01().Text = "√" Then
                            _lastResult = CDbl(CStr((Value3 * Value4 + Value5 * Value6) / Value1))
                        ElseIf .GetInputBox02().Text = "√" Then
                            _lastResult = CDbl(CStr((Value1 * Value2 - Value5 * Value6) / Value4))
                        ElseIf .GetInputBox03().Text = "√" Then
                            _lastResult = CDbl(CStr((Value1 * Value2 - Value5 * Value6) / Value3))
                        ElseIf .GetInputBox04().Text = "√" Then
                            _lastResult = CDbl(CStr((Value1 * Value2 - Value3 * Value4) / Value6))
                        ElseIf .GetInputBox05().Text = "√" Then
                            _lastResult = CDbl(CStr((Value1 * Value2 - Value3 * Value4) / Value5))
                        End If
                End Select
            End With
' Runs after every case except the Exit Sub paths, including after an error jump.
ee:
            ApplicationHelper.ReportError()
	End Sub

End Module
