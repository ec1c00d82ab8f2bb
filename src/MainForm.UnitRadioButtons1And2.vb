Imports ZedGraph

Imports System.Drawing.Printing
Imports System.Math
Imports System.Drawing

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
#End Region
 
    ''' <summary>
    ''' Runs whenever radioButton1's checked state changes, in either direction. It calls
    ''' ValidateUnitInput, picks a factor by matching the option's Text against resource strings,
    ''' and passes the parsed input and that factor to Calculator.ShowConversion. It then unchecks
    ''' the option and refreshes the status labels.
    ''' </summary>
    Private Sub ConvertFromFirstUnit(ByVal e As System.Object, ByVal [as] As System.EventArgs) Handles radioButton1.CheckedChanged
        ' ValidateUnitInput runs before any CDbl call below, so it comes before the input is
        ' parsed.
        Calculator.ValidateUnitInput()
        ' Case expressions are evaluated top to bottom and the first match wins, so GetString
        ' lookups run only until the option's Text is found. If nothing matches, no conversion is
        ' shown, but the option is still reset below.
        Select Case radioButton1.Text
            Case ResourceStrings.GetString(133217686)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.000001)
            Case ResourceStrings.GetString(133217677)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.001)
            Case ResourceStrings.GetString(133217665)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.042139)
            Case ResourceStrings.GetString(133217714)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.00001)
            Case ResourceStrings.GetString(133217705)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1.0E-10)
            Case ResourceStrings.GetString(133217752)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.0002)
            Case ResourceStrings.GetString(133217740)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.042139)
            Case ResourceStrings.GetString(133217791)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1.4881)
            Case ResourceStrings.GetString(133217774)
                ' 8.4667 / 10 ^ 5 is computed as a Double at run time, giving 0.000084667. An
                ' input of 2 is passed together with that factor.
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 8.4667 / 10 ^ 5)
            Case ResourceStrings.GetString(133217765)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1.0E-09)
            Case ResourceStrings.GetString(133217304)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 4186.8)
            Case ResourceStrings.GetString(133217291)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1000.0)
            Case ResourceStrings.GetString(133217343)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1)
            Case ResourceStrings.GetString(133217331)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1)
            Case ResourceStrings.GetString(133217317)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.0105)
            Case ResourceStrings.GetString(133217358)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.00027778)
            Case ResourceStrings.GetString(133217345)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.001)
            Case ResourceStrings.GetString(133217394)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1)
            Case ResourceStrings.GetString(133217382)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.14423)
            Case ResourceStrings.GetString(133217431)
                ' 2.78 / 10 ^ 7 evaluates to 0.000000278.
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 2.78 / 10 ^ 7)
            Case ResourceStrings.GetString(133217421)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.0002778)
            Case ResourceStrings.GetString(133217470)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.000010936)
            Case ResourceStrings.GetString(133217459)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.000084667)
            Case ResourceStrings.GetString(133217358)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.00027778)
            Case ResourceStrings.GetString(133217443)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.000000003)
            Case ResourceStrings.GetString(133217431)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 2.78 / 10 ^ 7)

            ' From here on, branches depend on two controls. The option's Text picks the group,
            ' and the text of the control returned by MainForm.DefInstance.GetSelectionBox() picks
            ' the factor within it.
            Case ResourceStrings.GetString(133217486)
                ' If the selection text matches none of the inner cases, nothing is converted. The
                ' option is still unchecked and the status labels still refresh.
                Select Case MainForm.DefInstance.GetSelectionBox().Text
                    Case ResourceStrings.GetString(133217486)
                        Calculator.ShowConversion(CDbl(txtunitinput.Text), 1)
                    Case ResourceStrings.GetString(133217477)
                        Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.002738)
                    Case ResourceStrings.GetString(133217531)
                        Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.0001141)
                    Case ResourceStrings.GetString(133217518)
                        Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.0000019013)
                    Case ResourceStrings.GetString(133217507)
                        Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.000000032)
                End Select
            ' Same two-level pattern for another group. An inner match on the group's own string
            ' passes factor 1, leaving the value unchanged.
            Case ResourceStrings.GetString(133217044)
                Select Case MainForm.DefInstance.GetSelectionBox().Text
                    Case ResourceStrings.GetString(133217044)
                        Calculator.ShowConversion(CDbl(txtunitinput.Text), 1)
                    Case ResourceStrings.GetString(133217518)
                        Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.01667)
                    Case ResourceStrings.GetString(133217507)
                        ' 2.778 / 10 ^ 4 evaluates to 0.0002778.
                        Calculator.ShowConversion(CDbl(txtunitinput.Text), 2.778 / 10 ^ 4)
                    Case ResourceStrings.GetString(133217033)
                        Calculator.ShowConversion(CDbl(txtunitinput.Text), 57.3)
                    Case ResourceStrings.GetString(133217082)
                        Calculator.ShowConversion(CDbl(txtunitinput.Text), 360)
                End Select
            ' This group mixes fixed factors with one formula case, which writes the labels itself
            ' instead of calling ShowConversion.
            Case ResourceStrings.GetString(133217067)
                Select Case MainForm.DefInstance.GetSelectionBox().Text
                    Case ResourceStrings.GetString(133217067)
                        Calculator.ShowConversion(CDbl(txtunitinput.Text), 1)
                    Case ResourceStrings.GetString(133217116)
                        Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.555555556)
                    Case ResourceStrings.GetString(133217102)
                        ' An offset, not a factor: input 100 gives 373.15.
                        label3.Text = CStr(CDbl(txtunitinput.Text) + 273.15)
                        Label4.Text = CStr(273.15)
                    Case ResourceStrings.GetString(133217088)
                        ' Computed inline because an offset is involved, not just a factor. For
                        ' input 50: 50 - 32 = 18, 18 * 0.5555555555555556 = 10, and 10 - -273.15
                        ' = 283.15 is written to label3. The double minus adds 273.15.
                        label3.Text = 0.5555555555555556 * (CDbl(txtunitinput.Text) - 32) - -273.15
                        Label4.Text = ResourceStrings.GetString(133217137)
                End Select
            ' Single-option group that passes factor 1, so the shown value equals the input.
            Case ResourceStrings.GetString(133217169)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1)

        End Select
        ' Unchecking resets the option so the same choice can be picked again. In Windows Forms
        ' this raises CheckedChanged once more, so the handler runs a second time while the option
        ' is unchecked.
        radioButton1.Checked = False
        ' Status labels refresh from the option's Text after the reset. Unchecking leaves the Text
        ' unchanged.
        Calculator.ShowStatusLabels(radioButton1.Text)
    End Sub

    ''' <summary>
    ''' Counterpart of ConvertFromFirstUnit for radioButton2. It follows the same validate, match,
    ''' convert and reset order, but with its own factor table and temperature formulas.
    ''' </summary>
    Private Sub ConvertFromSecondUnit(ByVal e As System.Object, ByVal [as] As System.EventArgs) Handles radioButton2.CheckedChanged
        Calculator.ValidateUnitInput()
        ' Some resource ids here also appear in radioButton1's table yet map to different factors.
        ' The factor therefore depends on which option raised the event, not only on its Text.
        Select Case radioButton2.Text
            Case ResourceStrings.GetString(133217154)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.001)
            Case ResourceStrings.GetString(133217209)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1000000.0)
            Case ResourceStrings.GetString(133217196)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.0000001)
            Case ResourceStrings.GetString(133217186)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.001)
            Case ResourceStrings.GetString(133217243)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.01)
            Case ResourceStrings.GetString(133217232)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.00177)
            Case ResourceStrings.GetString(133217223)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.29308)
            Case ResourceStrings.GetString(133217272)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 9.8067)
            Case ResourceStrings.GetString(133217258)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.001)
            Case ResourceStrings.GetString(133217249)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.000001)
            Case ResourceStrings.GetString(133216788)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 37260)
            Case ResourceStrings.GetString(133216775)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 2326)
            Case ResourceStrings.GetString(133216824)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1.163)
            Case ResourceStrings.GetString(133216806)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1)
            Case ResourceStrings.GetString(133216857)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 115.74)
            Case ResourceStrings.GetString(133217459)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.00135622)
            Case ResourceStrings.GetString(133216841)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.001)
            Case ResourceStrings.GetString(133216892)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1000)
            Case ResourceStrings.GetString(133216881)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1.163)
            Case ResourceStrings.GetString(133216926)
                ' 1.052 / 10 ^ 6 evaluates to 0.000001052.
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1.052 / 10 ^ 6)
            Case ResourceStrings.GetString(133216913)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.00041338)
            Case ResourceStrings.GetString(133216899)
                ' 2.5806 / 10 ^ 5 evaluates to 0.000025806. Input 100 is passed with that factor.
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 2.5806 / 10 ^ 5)
            Case ResourceStrings.GetString(133217358)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.00027778)
            Case ResourceStrings.GetString(133217459)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.013562)
            Case ResourceStrings.GetString(133216936)
                ' The / operator always yields a Double in Visual Basic, so this is 0.000000003
                ' rather than an integer zero.
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 3 / 1000000000)

            ' Nested group keyed by the selection control. The entry for the group's own string
            ' passes 1, and the rest pass fixed factors.
            Case ResourceStrings.GetString(133217477)
                Select Case MainForm.DefInstance.GetSelectionBox().Text
                    Case ResourceStrings.GetString(133217486)
                        Calculator.ShowConversion(CDbl(txtunitinput.Text), 365.25)
                    Case ResourceStrings.GetString(133217477)
                        Calculator.ShowConversion(CDbl(txtunitinput.Text), 1)
                    Case ResourceStrings.GetString(133217531)
                        Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.04167)
                    Case ResourceStrings.GetString(133217518)
                        Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.000694)
                    Case ResourceStrings.GetString(133217507)
                        Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.00001157)
                End Select
            ' Another nested group. The inner case keyed by the outer group's own string passes 1.
            Case ResourceStrings.GetString(133217518)
                Select Case MainForm.DefInstance.GetSelectionBox().Text
                    Case ResourceStrings.GetString(133217044)
                        Calculator.ShowConversion(CDbl(txtunitinput.Text), 60)
                    Case ResourceStrings.GetString(133217518)
                        Calculator.ShowConversion(CDbl(txtunitinput.Text), 1)
                    Case ResourceStrings.GetString(133217507)
                        Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.01667)
                    Case ResourceStrings.GetString(133217033)
                        Calculator.ShowConversion(CDbl(txtunitinput.Text), 3438)
                    Case ResourceStrings.GetString(133217082)
                        Calculator.ShowConversion(CDbl(txtunitinput.Text), 21600)
                End Select
            ' Temperature group. Only the identity case goes through ShowConversion; the other
            ' three compute with offsets and set label3 and Label4 directly.
            Case ResourceStrings.GetString(133217116)
                Select Case MainForm.DefInstance.GetSelectionBox().Text
                    Case ResourceStrings.GetString(133217067)
                        ' Pure scaling with no offset: input 10 gives 18.
                        label3.Text = 1.8 * CDbl(txtunitinput.Text)
                        Label4.Text = ResourceStrings.GetString(133216983)
                    Case ResourceStrings.GetString(133217116)
                        Calculator.ShowConversion(CDbl(txtunitinput.Text), 1)
                    Case ResourceStrings.GetString(133217102)
                        ' Subtracting -273.15 adds 273.15, and the sum is then scaled by 1.8.
                        ' Input 25 gives 298.15 * 1.8 = 536.67.
                        label3.Text = 1.8 * (CDbl(txtunitinput.Text) - -273.15)
                        Label4.Text = ResourceStrings.GetString(133216969)
                    Case ResourceStrings.GetString(133217088)
                        ' Offset only, with no scaling: input 32 gives 491.67.
                        label3.Text = CDbl(txtunitinput.Text) + 459.67
                        Label4.Text = ResourceStrings.GetString(133217006)
                End Select
            ' Single-option group with factor 1, so the value passes through unchanged.
            Case ResourceStrings.GetString(133216543)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1)
            Case ResourceStrings.GetString(133216926)
                ' The literal 0.000001052 equals the 1.052 / 10 ^ 6 factor computed earlier. Both
                ' reach ShowConversion as the same Double.
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.000001052)

        End Select

        ' Same reset as in ConvertFromFirstUnit. It likewise raises CheckedChanged again.
        radioButton2.Checked = False
        ' Status labels refresh from radioButton2's Text once the conversion branch has finished.
        Calculator.ShowStatusLabels(radioButton2.Text)
    End Sub

End Class
