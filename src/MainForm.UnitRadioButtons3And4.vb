Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because this handles CheckedChanged, it runs both when radioButton3 becomes checked and when
    ''' it becomes unchecked.
    ''' </summary>
    Private Sub OnFirstRadioClick(ByVal e As Object, ByVal [as] As EventArgs) Handles radioButton3.CheckedChanged
        ' Called before any branch parses txtunitinput.
        Call Calculator.ValidateUnitInput()
        Dim c1time As String = radioButton3.Text
        ' Select Case takes the first Case whose string equals the caption, so if two keys
        ' returned the same text, only the earlier factor would apply. There is no Case Else, so
        ' an unmatched caption converts nothing but still reaches ShowStatusLabels.
        Select Case c1time
            Case ResourceStrings.GetString(133216521)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.001)
            Case ResourceStrings.GetString(133216566)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1.3558)
            Case ResourceStrings.GetString(133216554)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 2590000.0)
            Case ResourceStrings.GetString(133216607)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 9806.7)
            Case ResourceStrings.GetString(133216592)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.1)
            Case ResourceStrings.GetString(133216638)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.0000648)
            Case ResourceStrings.GetString(133216626)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.52754)
            Case ResourceStrings.GetString(133216615)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 47.88)
            Case ResourceStrings.GetString(133216662)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.00508)
            Case ResourceStrings.GetString(133216651)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.000016387)
            Case ResourceStrings.GetString(133216702)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 67067)
            Case ResourceStrings.GetString(133216689)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 4186.8)
            Case ResourceStrings.GetString(133216677)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 3.1546)
            Case ResourceStrings.GetString(133216722)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1)
            Case ResourceStrings.GetString(133216708)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.000126)
            Case ResourceStrings.GetString(133216760)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 4.8824)
            Case ResourceStrings.GetString(133216744)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.028317)
            Case ResourceStrings.GetString(133216282)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 4186.3)
            Case ResourceStrings.GetString(133216268)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1.7308)
            Case ResourceStrings.GetString(133216317)
                ' The factor 0.000001263 also appears under key 133216451 further down, as a
                ' separate case.
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.000001263)
            Case ResourceStrings.GetString(133216300)
                ' Gives the same 0.001 as key 133216521 at the top, under a different key.
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.001)
            ' The caption behind key 133216332 gets 0.01 here but 10.0 in the radioButton4
            ' handler, so the same text converts differently depending on which button shows it.
            Case ResourceStrings.GetString(133216344)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.00027778)
            Case ResourceStrings.GetString(133216332)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.01)
            Case ResourceStrings.GetString(133216383)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.00299)
            Case ResourceStrings.GetString(133216367)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.000098087)
            ' For this caption, the factor comes from a second choice read from
            ' DefInstance.GetSelectionBox(). The inner Case with the same key as the outer one
            ' (133217518) passes 1, so matching choices on both sides leave the factor neutral.
            Case ResourceStrings.GetString(133217518)
                With DefInstance
                    Select Case .GetSelectionBox().Text
                        Case ResourceStrings.GetString(133217486)
                            Calculator.ShowConversion(CDbl(txtunitinput.Text), 525900)
                        Case ResourceStrings.GetString(133217477)
                            Calculator.ShowConversion(CDbl(txtunitinput.Text), 1440)
                        Case ResourceStrings.GetString(133217531)
                            Calculator.ShowConversion(CDbl(txtunitinput.Text), 60)
                        Case ResourceStrings.GetString(133217518)
                            Calculator.ShowConversion(CDbl(txtunitinput.Text), 1)
                        Case ResourceStrings.GetString(133217507)
                            ' 0.01667 is 1/60 rounded, so it and the 60 used under key 133217531
                            ' are not exact inverses: 60 × 0.01667 = 1.0002.
                            Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.01667)
                    End Select
                End With
            ' Here inner key 133217518 gives 60, while the outer 133217518 branch gives 0.01667
            ' for inner key 133217507. The two branches therefore cover the same pair in both
            ' directions.
            Case ResourceStrings.GetString(133217507)
                With DefInstance
                    Select Case .GetSelectionBox().Text
                        Case ResourceStrings.GetString(133217044)
                            Calculator.ShowConversion(CDbl(txtunitinput.Text), 3600)
                        Case ResourceStrings.GetString(133217518)
                            Calculator.ShowConversion(CDbl(txtunitinput.Text), 60)
                        Case ResourceStrings.GetString(133217507)
                            Calculator.ShowConversion(CDbl(txtunitinput.Text), 1)
                        Case ResourceStrings.GetString(133217033)
                            Calculator.ShowConversion(CDbl(txtunitinput.Text), 206300)
                        Case ResourceStrings.GetString(133217082)
                            Calculator.ShowConversion(CDbl(txtunitinput.Text), 1296000)
                    End Select
                End With
            ' Three of this branch's four inner choices need an offset as well as a scale, which
            ' one factor cannot express. They compute the value and set both labels themselves,
            ' and only the choice matching the outer key goes through ShowConversion with factor
            ' 1.
            Case ResourceStrings.GetString(133217102)
                With DefInstance
                    Select Case .GetSelectionBox().Text
                        Case ResourceStrings.GetString(133217067)
                            ' Subtracts 273.15 only: input 300 shows about 26.85.
                            label3.Text = CStr(CDbl(txtunitinput.Text) - 273.15)
                            Label4.Text = ResourceStrings.GetString(133216410)
                        Case ResourceStrings.GetString(133217116)
                            ' Subtracts 459.67 and then 32 before scaling by 5/9. Input 491.67
                            ' gives 0, and input 671.67 gives (212 − 32) × 5/9 = 100.
                            label3.Text = CStr(5 / 9 * ((CDbl(txtunitinput.Text) - 459.67) - 32))
                            Label4.Text = ResourceStrings.GetString(133216395)
                        Case ResourceStrings.GetString(133217102)
                            Calculator.ShowConversion(CDbl(txtunitinput.Text), 1)
                        Case ResourceStrings.GetString(133217088)
                            ' VB's / operator is floating-point division, so 5 / 9 is about 0.5556
                            ' rather than 0. Input 212 gives 100, and input 32 gives 0.
                            label3.Text = CStr(5 / 9 * (CDbl(txtunitinput.Text) - 32))
                            Label4.Text = ResourceStrings.GetString(133216427)
                    End Select
                End With
            Case ResourceStrings.GetString(133216468)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 101.33)
            Case ResourceStrings.GetString(133216451)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.000001263)
        End Select
        ' Clearing the check lets the same option fire again on its next click. In Windows Forms
        ' this assignment raises CheckedChanged once more when the button was checked, so the
        ' handler is entered again with the same caption.
        radioButton3.Checked = False
        ' Reached on every path, matched or not, with the caption that selected the conversion.
        Calculator.ShowStatusLabels(radioButton3.Text)
    End Sub

    ''' <summary>
    ''' Same structure as the radioButton3 handler but with its own factor table. Keys shared with
    ''' that handler mostly map to different factors here.
    ''' </summary>
    Private Sub OnSecondRadioClick(ByVal e As Object, ByVal [as] As EventArgs) Handles radioButton4.CheckedChanged
        Call Calculator.ValidateUnitInput()
        Dim c1time As String = radioButton4.Text
        Select Case c1time
            Case ResourceStrings.GetString(133216498)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1000)
            Case ResourceStrings.GetString(133216489)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 4.1868)
            Case ResourceStrings.GetString(133203743)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 9.8067)
            Case ResourceStrings.GetString(133203733)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.83613)
            Case ResourceStrings.GetString(133203720)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1609)
            Case ResourceStrings.GetString(133203767)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.001)
            Case ResourceStrings.GetString(133203755)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1.163)
            Case ResourceStrings.GetString(133203805)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 9.8067)
            Case ResourceStrings.GetString(133203788)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.3048)
            Case ResourceStrings.GetString(133203779)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.001)
            Case ResourceStrings.GetString(133203825)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 4186800.0)
            Case ResourceStrings.GetString(133203808)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 4186.8)
            Case ResourceStrings.GetString(133216824)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 12.51)
            Case ResourceStrings.GetString(133203861)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1.163)
            Case ResourceStrings.GetString(133203840)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.01176)
            ' This is the 10.0 counterpart of the 0.01 that the radioButton3 handler uses for this
            ' key.
            Case ResourceStrings.GetString(133216332)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 10.0)
            Case ResourceStrings.GetString(133203884)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.062428)
            Case ResourceStrings.GetString(133203934)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 4186.3)
            Case ResourceStrings.GetString(133203921)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1.7308)
            Case ResourceStrings.GetString(133203966)
                ' The factor 0.00000184 also appears under key 133203644 at the end of this
                ' Select.
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.00000184)
            Case ResourceStrings.GetString(133203487)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.1)
            Case ResourceStrings.GetString(133203463)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.092903)
            Case ResourceStrings.GetString(133203512)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1)
            ' Inner choices give 8766, 24, 1, 0.01667 and 0.0002778. The last two are 1/60 and
            ' 1/3600 rounded, so results carry a small rounding error, e.g. 3600 × 0.0002778 =
            ' 1.00008.
            Case ResourceStrings.GetString(133217531)
                With DefInstance
                    Select Case .GetSelectionBox().Text
                        Case ResourceStrings.GetString(133217486)
                            Calculator.ShowConversion(CDbl(txtunitinput.Text), 8766)
                        Case ResourceStrings.GetString(133217477)
                            Calculator.ShowConversion(CDbl(txtunitinput.Text), 24)
                        Case ResourceStrings.GetString(133217531)
                            Calculator.ShowConversion(CDbl(txtunitinput.Text), 1)
                        Case ResourceStrings.GetString(133217518)
                            Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.01667)
                        Case ResourceStrings.GetString(133217507)
                            Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.0002778)
                    End Select
                End With
            ' Inner key 133217033 matches the outer key and passes factor 1. 6.283 is 2π rounded
            ' to four significant figures.
            Case ResourceStrings.GetString(133217033)
                With DefInstance
                    Select Case .GetSelectionBox().Text
                        Case ResourceStrings.GetString(133217044)
                            Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.01745)
                        Case ResourceStrings.GetString(133217518)
                            Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.0002909)
                        Case ResourceStrings.GetString(133217507)
                            Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.000004848)
                        Case ResourceStrings.GetString(133217033)
                            Calculator.ShowConversion(CDbl(txtunitinput.Text), 1)
                        Case ResourceStrings.GetString(133217082)
                            Calculator.ShowConversion(CDbl(txtunitinput.Text), 6.283)
                    End Select
                End With
            ' Mirror of the offset branch in the radioButton3 handler, with formulas running the
            ' other way. The choice equal to the outer key goes through ShowConversion with factor
            ' 1.0.
            Case ResourceStrings.GetString(133217088)
                With DefInstance
                    Select Case .GetSelectionBox().Text
                        Case ResourceStrings.GetString(133217067)
                            ' Subtracting −32 adds 32, so this is 9/5 × (x − 273.15) + 32. Input
                            ' 373.15 gives 180 + 32 = 212.
                            label3.Text = CStr(9.0 / 5.0 * (CDbl(txtunitinput.Text) - 273.15) - (-32))
                            Label4.Text = ResourceStrings.GetString(133203491)
                        Case ResourceStrings.GetString(133217116)
                            ' Subtracts 459.67 only: input 459.67 gives 0.
                            label3.Text = CStr(CDbl(txtunitinput.Text) - 459.67)
                            Label4.Text = ResourceStrings.GetString(133203525)
                        Case ResourceStrings.GetString(133217102)
                            ' Scales by 9/5 and adds 32: input 100 gives 212, and input −40 gives
                            ' −40.
                            label3.Text = CStr(9.0 / 5.0 * CDbl(txtunitinput.Text) - (-32))
                            Label4.Text = ResourceStrings.GetString(133203559)
                        Case ResourceStrings.GetString(133217088)
                            Calculator.ShowConversion(CDbl(txtunitinput.Text), 1.0)
                    End Select
                End With
            Case ResourceStrings.GetString(133203600)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 2869.3)
            Case ResourceStrings.GetString(133203644)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.00000184)
        End Select
        ' Unchecks radioButton4 for the same reason as its counterpart in the radioButton3
        ' handler.
        radioButton4.Checked = False
        ' Runs whether or not any Case matched, passing radioButton4's caption.
        Calculator.ShowStatusLabels(radioButton4.Text)
    End Sub
End Class
