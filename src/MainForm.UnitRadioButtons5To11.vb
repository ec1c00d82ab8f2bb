Partial Public Class MainForm
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Runs on every CheckedChanged of radioButton5, whether the option became checked or
	''' unchecked, because Checked is never tested. The sequence is: validate, pick a factor from
	''' the option's Text, clear the option, then refresh the status labels. The other group
	''' handlers repeat this order.
	''' </summary>
	Private Sub OnUnitGroup5Clicked(sender As Object, e As EventArgs) Handles radioButton5.CheckedChanged


'****************************************MASS FORCE*************************
''*******************TO KG********************************************
		
        
        Calculator.ValidateUnitInput()
        ' The factor is chosen by exact match on the option's label. A label with no matching Case
        ' shows no conversion, but the option is still cleared and the status labels still
        ' refresh. When two Cases carry the same label, Select Case takes the first one.
        Select Case radioButton5.Text
            Case "lbm"
                ' Worked example: typing 3 with the label "lbm" passes factor 0.45359237, so the shown
                ' result is 3 × 0.45359237 = 1.36077711.
                Calculator.ShowConversion(txtunitinput.Text, 0.45359237)
            Case "kgf"
                Calculator.ShowConversion(txtunitinput.Text, 9.8067)
            Case "gm"
                Calculator.ShowConversion(txtunitinput.Text, 0.001)
            Case "ft"
                Calculator.ShowConversion(txtunitinput.Text, 0.3048)
            Case "cm"
                Calculator.ShowConversion(txtunitinput.Text, 0.01)
            Case "micron"
                Calculator.ShowConversion(txtunitinput.Text, 0.000001)
            Case "ft-lbf"
                Calculator.ShowConversion(txtunitinput.Text, 1.3558)
            Case "gm-force"
                Calculator.ShowConversion(txtunitinput.Text, 98.067)
            Case "centipoise"
                Calculator.ShowConversion(txtunitinput.Text, 0.01)

            Case "ft3"
                Calculator.ShowConversion(txtunitinput.Text, 0.028317000000000002)

            Case "BTU"
                Calculator.ShowConversion(txtunitinput.Text, 3726000000.0)
            Case "Calorie"
                Calculator.ShowConversion(txtunitinput.Text, 4186.8)

            Case "acre-ft"
                Calculator.ShowConversion(txtunitinput.Text, 1000)

            Case "bbl"
                Calculator.ShowConversion(txtunitinput.Text, 5.6784)

            Case "ton(TNT)"

                Calculator.ShowConversion(txtunitinput.Text, 0.00299)
            Case "gm-cal"
                Calculator.ShowConversion(txtunitinput.Text, 1)

            Case "kcal"
                Calculator.ShowConversion(txtunitinput.Text, 4186.3000000000002)

            Case "pnd-cal"
                Calculator.ShowConversion(txtunitinput.Text, 3.8155999999999999)
            Case "ft-2"
                Calculator.ShowConversion(txtunitinput.Text, 0.000007866)
            Case "m-2"
                Calculator.ShowConversion(txtunitinput.Text, 1)
            Case "f-2"
                Calculator.ShowConversion(txtunitinput.Text, 1)
            ' For "s" the label alone does not fix the factor. A second choice read from the
            ' selection box picks it.
            Case "s"

                ' The box is read through DefInstance rather than Me, so the lookup sees the
                ' default form instance's selection box.
                With MainForm.DefInstance
                    ' If the selection box text matches none of the inner Cases, no conversion is
                    ' shown for this click. The option is still cleared afterwards.
                    Select Case .GetSelectionBox().Text

                        Case "year"
                            ' Worked example: an input of 2 with "year" selected gives 2 ×
                            ' 31560000 = 63,120,000.
                            Calculator.ShowConversion(txtunitinput.Text, 31560000)
                        Case "day"
                            Calculator.ShowConversion(txtunitinput.Text, 86400)
                        Case "hr"
                            Calculator.ShowConversion(txtunitinput.Text, 3600)
                        Case "min"
                            Calculator.ShowConversion(txtunitinput.Text, 60)
                        Case "s"
                            ' Factor 1 leaves the typed value unchanged.
                            Calculator.ShowConversion(txtunitinput.Text, 1)
                    End Select
                End With
            ' Uses the same two-level lookup as "s": the option's label leads here, and the
            ' selection box text picks the factor.
            Case "oz-mass"
                With MainForm.DefInstance
                    Select Case .GetSelectionBox().Text

                        Case "lbm"
                            Calculator.ShowConversion(txtunitinput.Text, 0.0027779999999999999)

                        Case "min"
                            Calculator.ShowConversion(txtunitinput.Text, 0.000046299999999999997)
                        Case "s"
                            Calculator.ShowConversion(txtunitinput.Text, 0.00000077199999999999999)


                        Case "gm"
                            Calculator.ShowConversion(txtunitinput.Text, 0.15920000000000001)



                        ' When the selection matches the option's own label, factor 1 returns the
                        ' input unchanged.
                        Case "oz-mass"
                            Calculator.ShowConversion(txtunitinput.Text, 1)
                    End Select
                End With
			' From here on, the label alone picks the factor again.
			Case "Btu-ft.lb/min2.f-3"
				Calculator.ShowConversion(txtunitinput.Text, 6325.7999999999993)
            Case "ft-2"
                Calculator.ShowConversion(txtunitinput.Text, 0.000007866)

        End Select
        ' Clearing the check lets the same option be picked again. Setting Checked to False raises
        ' CheckedChanged once more, so this handler re-enters a single time. The second assignment
        ' of False changes nothing, so no further event follows.
        radioButton5.Checked = False

        ' Only the label text is passed here, and clearing Checked does not change it. The status
        ' labels therefore name the unit that was just converted.
        Calculator.ShowStatusLabels(radioButton5.Text)

	End Sub
	
	''' <summary>
	''' Follows the same validate, convert, clear, report sequence as group 5, with its own
	''' label-to-factor table.
	''' </summary>
	Private Sub OnUnitGroup6Clicked(sender As Object, e As EventArgs) Handles radioButton6.CheckedChanged
'***************TO kgf**************************************************************
		
        Calculator.ValidateUnitInput()
        Select Case radioButton6.Text

            Case "lbf"
                Calculator.ShowConversion(txtunitinput.Text, 16.018)
            Case "kg"
                Calculator.ShowConversion(txtunitinput.Text, 1000)
            Case "gm"
                Calculator.ShowConversion(txtunitinput.Text, 9964)
            Case "tonne"
                Calculator.ShowConversion(txtunitinput.Text, 7420)
            Case "lbm"
                ' Worked example: 10 with "lbm" gives 10 × 0.45359237 = 4.5359237.
                Calculator.ShowConversion(txtunitinput.Text, 0.45359237)
			Case "in2"
				Calculator.ShowConversion(txtunitinput.Text, 0.00064516)
			Case "kcal/s"
				Calculator.ShowConversion(txtunitinput.Text, 4.1867999999999999)

            Case "BTU/hr"
                Calculator.ShowConversion(txtunitinput.Text, 9806.699999999999)
            Case "KW"
                Calculator.ShowConversion(txtunitinput.Text, 0.44703999999999998)
            Case "Cal/s"
                Calculator.ShowConversion(txtunitinput.Text, 0.035239)
            Case "erg/sec"
                Calculator.ShowConversion(txtunitinput.Text, 1000000)
            Case "ft-lbf/sec"
                Calculator.ShowConversion(txtunitinput.Text, 41868)

            Case "cm-KW"
                Calculator.ShowConversion(txtunitinput.Text, 12.518000000000001)
            Case "m-mkg"
                Calculator.ShowConversion(txtunitinput.Text, 1)
            Case "ft-lbf"
                Calculator.ShowConversion(txtunitinput.Text, 418.68000000000001)


            ' In this group "s" maps to a fixed factor. It does not consult the selection box as
            ' group 5 does.
            Case "s"
                Calculator.ShowConversion(txtunitinput.Text, 0.000011574000000000001)

            Case "erg-cm"
                Calculator.ShowConversion(txtunitinput.Text, 1)
            Case "dyn-cm"
                Calculator.ShowConversion(txtunitinput.Text, 101330)
            Case "s"
                Calculator.ShowConversion(txtunitinput.Text, 0.000011574000000000001)


        End Select
        ' Same clear-and-re-enter behaviour as the other groups: CheckedChanged fires once more,
        ' then stops.
        radioButton6.Checked = False

        Calculator.ShowStatusLabels(radioButton6.Text)
	End Sub
	''' <summary>
	''' Runs on every CheckedChanged of radioButton7. Its body keeps the same sequence as the other
	''' group handlers.
	''' </summary>
	Private Sub OnUnitGroup7Clicked(sender As Object, e As EventArgs) Handles radioButton7.CheckedChanged
'************************************************TO N Si units********************
		Calculator.ValidateUnitInput()
		Select Case radioButton7.Text
			
        
			Case "kgf"
                Calculator.ShowConversion(txtunitinput.Text, 9.8067)
            Case "dyn"
                ' Worked example: 0.5 with "dyn" gives 0.5 × 0.00001 = 0.000005.
                Calculator.ShowConversion(txtunitinput.Text, 0.00001)
            Case "tonf"
                Calculator.ShowConversion(txtunitinput.Text, 0.13824999999999999)
            Case "in-f"
                Calculator.ShowConversion(txtunitinput.Text, 0.0254)

            Case "cm-kg"
                Calculator.ShowConversion(txtunitinput.Text, 1000)
            Case "erg/cm"
                Calculator.ShowConversion(txtunitinput.Text, 745.6999999999999)

            Case "kgm2"
                Calculator.ShowConversion(txtunitinput.Text, 0.092902999999999995)
            Case "gr-cm2"
                Calculator.ShowConversion(txtunitinput.Text, 249.08999999999997)

            Case "BTU/hr"
                Calculator.ShowConversion(txtunitinput.Text, 5.6783999999999999)

            Case "tonnerf"
                Calculator.ShowConversion(txtunitinput.Text, 5.6783999999999999)
            Case "grmcal"
                Calculator.ShowConversion(txtunitinput.Text, 4186.3000000000002)

            Case "gr/cm2"
                Calculator.ShowConversion(txtunitinput.Text, 0.000000001)

            Case "s/cm2"
                Calculator.ShowConversion(txtunitinput.Text, 1.4882)
            Case "dyn/cm2"
                Calculator.ShowConversion(txtunitinput.Text, 101330)
            Case "gr/cm2"
                Calculator.ShowConversion(txtunitinput.Text, 0.000000001)
        End Select
        ' Clearing the option fires CheckedChanged again only for a handler attached to that
        ' event.
        radioButton7.Checked = False

        Calculator.ShowStatusLabels(radioButton7.Text)
	End Sub
	
	''' <summary>
	''' Same flow as the other groups, keyed on radioButton8's label.
	''' </summary>
	Private Sub OnUnitGroup8Clicked(sender As Object, e As EventArgs) Handles radioButton8.CheckedChanged

'************************************************TO PA**************
		Calculator.ValidateUnitInput()
		Select Case radioButton8.Text
			
        
			Case "poundal/sqrf"
                Calculator.ShowConversion(txtunitinput.Text, 99.778999999999996)
            Case "bar"
                Calculator.ShowConversion(txtunitinput.Text, 100000)
            Case "gm-f/cm2"
                Calculator.ShowConversion(txtunitinput.Text, 4.4481999999999999)
            Case "kg/m2"
                ' Worked example: 0.5 with "kg/m2" gives 0.5 × 9.8067 = 4.90335.
                Calculator.ShowConversion(txtunitinput.Text, 9.8067)
            Case "kg/cm2"
                Calculator.ShowConversion(txtunitinput.Text, 1016)
            Case "kg/mm2"
                Calculator.ShowConversion(txtunitinput.Text, 1630)
            Case "lb/in2"
                Calculator.ShowConversion(txtunitinput.Text, 2989)
            Case "lb/ft2"
                Calculator.ShowConversion(txtunitinput.Text, 4046.8999999999996)
			Case "Kcal/ft2"
				Calculator.ShowConversion(txtunitinput.Text, 0.15898)
            Case "BTU/ft.hr2.f"
                Calculator.ShowConversion(txtunitinput.Text, 41868)
            Case "ton/in2"
                Calculator.ShowConversion(txtunitinput.Text, 0.01)

        End Select
        ' Resetting here keeps the option ready for the next selection, after one re-entry of this
        ' handler.
        radioButton8.Checked = False

        Calculator.ShowStatusLabels(radioButton8.Text)
	End Sub
	
	''' <summary>
	''' Same validate, convert, clear, report order, keyed on radioButton9's label.
	''' </summary>
	Private Sub OnUnitGroup9Clicked(sender As Object, e As EventArgs) Handles radioButton9.CheckedChanged
		
       
        Calculator.ValidateUnitInput()
        Select Case radioButton9.Text

            Case "lbm/ft3"
                Calculator.ShowConversion(txtunitinput.Text, 16.018)
            Case "lbm/gallon"
                Calculator.ShowConversion(txtunitinput.Text, 105510000)
            Case "tonne/m3"
                ' Worked example: 0.002 with "tonne/m3" gives 0.002 × 1000 = 2.
                Calculator.ShowConversion(txtunitinput.Text, 1000)
            Case "gm/cm3"
                Calculator.ShowConversion(txtunitinput.Text, 1000)
            Case "lbm/in3"
                Calculator.ShowConversion(txtunitinput.Text, 907.14)
            Case "lbm/ft2-in"
                Calculator.ShowConversion(txtunitinput.Text, 3516.8999999999996)
            Case "gr/in-2"
                Calculator.ShowConversion(txtunitinput.Text, 214.28999999999999)
            Case "gr/gal"
                Calculator.ShowConversion(txtunitinput.Text, 0.7645500000000001)
			Case "ml/mg"
				Calculator.ShowConversion(txtunitinput.Text, 10000)
            Case "m3/kg"
                Calculator.ShowConversion(txtunitinput.Text, 0.000000000001)
            Case "ton/in2"
                Calculator.ShowConversion(txtunitinput.Text, 0.01)
        End Select
        ' Clears the option after the conversion has been shown, so the next click registers as a
        ' change.
        radioButton9.Checked = False

        Calculator.ShowStatusLabels(radioButton9.Text)
	End Sub
	
	''' <summary>
	''' Same sequence again, keyed on radioButton10's label.
	''' </summary>
	Private Sub OnUnitGroup10Clicked(sender As Object, e As EventArgs) Handles radioButton10.CheckedChanged
'****************************************************TO KG/M3********************************************************
		Calculator.ValidateUnitInput()
		Select Case radioButton10.Text
			
        
			Case "lbf-m2"
                Calculator.ShowConversion(txtunitinput.Text, 119.83)
            Case "lbf-ft2"
                Calculator.ShowConversion(txtunitinput.Text, 1899.1)
            Case "lbf/in3"
                ' A factor of 0.000001 scales the input down six orders of magnitude, so 5000000
                ' becomes 5.
                Calculator.ShowConversion(txtunitinput.Text, 0.000001)
            Case "slug/ft3"
                Calculator.ShowConversion(txtunitinput.Text, 515.379)
            Case "ft3/s-1"
                Calculator.ShowConversion(txtunitinput.Text, 0.028319999999999999)
            Case "US-gal/min"
                Calculator.ShowConversion(txtunitinput.Text, 735.48000000000002)

            Case "bbl/sec"
                Calculator.ShowConversion(txtunitinput.Text, 3386.5999999999999)

            Case "ft5-1"
                Calculator.ShowConversion(txtunitinput.Text, 0.0045460000000000006)

            Case "ml/mg"
                Calculator.ShowConversion(txtunitinput.Text, 10000)
            Case "m3/kg"
                Calculator.ShowConversion(txtunitinput.Text, 0.000000000001)
            Case "ton/in2"
                Calculator.ShowConversion(txtunitinput.Text, 0.01)
        End Select
        ' Clearing before ShowStatusLabels does not affect the status text, which comes from the
        ' label.
        radioButton10.Checked = False

        Calculator.ShowStatusLabels(radioButton10.Text)
	End Sub
	
	''' <summary>
	''' The last group handler. Its sequence and its fall-through on unmatched labels are the same
	''' as the others.
	''' </summary>
	Private Sub OnUnitGroup11Clicked(sender As Object, e As EventArgs) Handles radioButton11.CheckedChanged
		Calculator.ValidateUnitInput()
        Select Case radioButton11.Text
            Case "KW/mm2"
                ' Worked example: 2 with "KW/mm2" gives 2 × 268450000 = 536,900,000.
                Calculator.ShowConversion(txtunitinput.Text, 268450000)
            Case "KW/m2"
                Calculator.ShowConversion(txtunitinput.Text, 0.001)
            Case "kcal/hr.m.c"
                Calculator.ShowConversion(txtunitinput.Text, 29308)
            Case "tonm"
                Calculator.ShowConversion(txtunitinput.Text, 133.33000000000001)
            Case "BTU/in2.hr1.f1"
                Calculator.ShowConversion(txtunitinput.Text, 0.0037853)
            Case "in2"
                Calculator.ShowConversion(txtunitinput.Text, 0.00064516)
            Case "kgm2"
                Calculator.ShowConversion(txtunitinput.Text, 0.092903)
            Case "lb/ft2"
                Calculator.ShowConversion(txtunitinput.Text, 4046.8999999999996)
            Case "ml/mg"
                Calculator.ShowConversion(txtunitinput.Text, 10000)
            Case "m3/kg"
                Calculator.ShowConversion(txtunitinput.Text, 0.000000000001)
            Case "ton/in2"
                Calculator.ShowConversion(txtunitinput.Text, 0.01)

        End Select
        ' Unchecking re-raises CheckedChanged once, as in the other groups.
        radioButton11.Checked = False

        ' The status labels get the unit text even when no Case matched it.
        Calculator.ShowStatusLabels(radioButton11.Text)
	End Sub
	
End Class
