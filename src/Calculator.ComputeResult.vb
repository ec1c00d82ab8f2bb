Partial Module Calculator

    ''' <summary>
    ''' code picks one formula from 160 to 172; any other code skips the Select and goes straight to
    ''' ErrorBsy. Each formula is written as if value1 is InputBox10's quantity, value2
    ''' InputBox01's, value3 InputBox02's, value4 InputBox03's and value5 InputBox04's. The result
    ''' goes to _lastResult rather than being returned.
    ''' </summary>
    Public Sub ComputeResult(ByVal code As Byte, ByVal value1 As Double, ByVal value2 As Double, ByVal value3 As Double, ByVal value4 As Double, ByVal value5 As Double)
        On Error GoTo ErrorBsy 'xem het loi cbi thi nhay den errorbsy
        ' All box lookups go through the main form's default instance, so the boxes read are those
        ' on that instance.
        With WindowsApplication4.MainForm.DefInstance
            Select Case code
                Case 160
                    ' Every branch compares a box's text with the same resource marker, checking
                    ' InputBox10, then 01, 02, 03, 04. The first match decides the unknown, and if
                    ' no box carries the marker nothing is assigned. Example for 160: value2 = 4
                    ' and value3 = 5 give 4 * 5 = 20.
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' CDbl(CStr(...)) sends the number through its text form under the current
                        ' culture, so the stored value is what CDbl parses back from that text.
                        _lastResult = CDbl(CStr(value2 * value3))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr(value1 / value3))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr(value1 / value2))
                    End If
                Case 161
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Example: value2 = 10 and value3 = 0.2 give 10 * (1 - 0.2) = 8.
                        _lastResult = CDbl(CStr(value2 * (1 - value3)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr(value1 / (1 - value3)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr(-(value1 / value2 - 1)))
                    End If
                Case 162
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' In VB, unary minus binds before *, so 1 - -value3 * value4 is 1 + value3
                        ' * value4. Example: value2 = 10, value3 = 0.5 and value4 = 2 give 10 * (1
                        ' + 1) = 20.
                        _lastResult = CDbl(CStr(value2 * (1 - -value3 * value4)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr(value1 / (1 - -value3 * value4)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr((value1 / value2 - 1) / value4))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr((value1 / value2 - 1) / value3))
                    End If
                Case 163
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Example: value2 = 20 and value3 = 4 give 5; with InputBox02 marked,
                        ' value2 = 20 and value1 = 5 give 4.
                        _lastResult = CDbl(CStr(value2 / value3))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr(value1 * value3))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr(value2 / value1))
                    End If
                Case 164
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr(value2 * (1 - value3 / (value4 * (1 - -value5 * value3)))))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr(value1 / (1 - value3 / (value4 * (1 - -value5 * value3)))))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        ' For this formula InputBox02's field has no branch that computes it, so a
                        ' notice is shown instead.
                        MsgBox(ResourceStrings.cpn(133291422), MsgBoxStyle.Information)
                        ' Exit Sub leaves before ErrorBsy, so ApplicationHelper.ReportError is not called
                        ' on this path and _lastResult is unchanged.
                        Exit Sub
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr(value3 / ((1 - value1 / value2) * (1 - -value5 * value3))))
                    ElseIf .GetInputBox04().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr((value3 / ((1 - value1 / value2) * value4) - 1) / value3))
                    End If
                Case 165
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr(value2 * (1 - value3 / (1 - -value4 * value3))))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr(value1 / (1 - value3 / (1 - -value4 * value3))))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        ' Same notice path as in 164: InputBox02 is not computed, and exiting here
                        ' also skips ApplicationHelper.ReportError.
                        MsgBox(ResourceStrings.cpn(133291422), MsgBoxStyle.Information)
                        Exit Sub
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr((value3 / (1 - value1 / value2) - 1) / value3))
                    End If
                Case 166
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr(value2 * (1 - value3)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr(value1 / (1 - value3)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        ' Example: value1 = 8 and value2 = 10 give -(0.8 - 1) = 0.2, matching the
                        ' 8 from the InputBox10 branch above.
                        _lastResult = CDbl(CStr(-(value1 / value2 - 1)))
                    End If
                Case 167
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Example: value2 = 6, value3 = 4 and value4 = 3 give 6 * 4 / 3 = 8.
                        _lastResult = CDbl(CStr(value2 * (value3 / value4)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr(value1 * (value4 / value3)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr(value1 * (value4 / value2)))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr(value2 * (value3 / value1)))
                    End If
                Case 168
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Uses the same four expressions as case 167, so both codes give the same
                        ' results for the same inputs.
                        _lastResult = CDbl(CStr(value2 * (value3 / value4)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr(value1 * (value4 / value3)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr(value1 * (value4 / value2)))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr(value2 * (value3 / value1)))
                    End If
                Case 169
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Cases 169 and 170 use the same three expressions as case 163.
                        _lastResult = CDbl(CStr(value2 / value3))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr(value1 * value3))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr(value2 / value1))
                    End If
                Case 170
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr(value2 / value3))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr(value1 * value3))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr(value2 / value1))
                    End If
                Case 171
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Example: value2 = 60, value3 = 2, value4 = 1 and value5 = 2 give 60 / (2
                        ' * (1 + 2)) = 10.
                        _lastResult = CDbl(CStr(value2 / (value3 * (1 - -value4 * value5))))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr(value1 * (value3 * (1 - -value4 * value5))))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr(value2 / (value1 * (1 - -value4 * value5))))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr((value2 / (value1 * value3) - 1) / value5))
                    ElseIf .GetInputBox04().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr((value2 / (value1 * value3) - 1) / value4))
                    End If
                Case 172
                    If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                        ' Example: value2 = 2, value3 = 5, value4 = 6 and value5 = 3 give 2 * (5 -
                        ' 2) = 6. The InputBox01 branch then gives 6 / 3 = 2 back.
                        _lastResult = CDbl(CStr(value2 * (value3 - value4 / value5)))
                    ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr(value1 / (value3 - value4 / value5)))
                    ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr(value1 / value2 + value4 / value5))
                    ElseIf .GetInputBox03().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr((value3 - value1 / value2) * value5))
                    ElseIf .GetInputBox04().Text = ResourceStrings.cpn(133194484) Then
                        _lastResult = CDbl(CStr(value4 / (value3 - value1 / value2)))
                    End If
            End Select
        End With
' This label is reached in two ways: by falling out of the Select after a normal run, and by any
' run-time error under On Error GoTo. The Exit Sub notice branches are the only paths that bypass
' it.
ErrorBsy:
        ' Runs after every computation and after every trapped error, whichever way the label was
        ' reached.
        ApplicationHelper.ReportError()
    End Sub
End Module
