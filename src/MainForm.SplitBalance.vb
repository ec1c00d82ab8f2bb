Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the dresults button. It builds a key from the input fields that match resource
    ''' string cpn(133194484), picks the matching formula, stores the results in shared SplitSolver
    ''' fields and calls the matching grid filler. The formulas treat fields 0, 2 and 4 as amounts
    ''' and 1, 3 and 5 as percentages, with amount 4 taken as amount 0 plus amount 2.
    ''' </summary>
    Private Sub CalculateClick(ByVal e As System.Object, ByVal [as] As System.EventArgs) Handles dresults.Click

        ' Text fields are converted to numbers implicitly. Text that does not convert raises an
        ' error that jumps to lbLoopError, so no grid filler runs and IsPendingFlagX is not set.
        On Error GoTo lbLoopError

        Dim p_var As String = String.Empty

        ' Each field from 0 to 5 that matches contributes its own fragment, in field order. The
        ' first assignment replaces rather than appends, so one Case key stands for each set of
        ' matching fields.
        If _stream_info_0.Text = ResourceStrings.cpn(133194484) Then p_var = ResourceStrings.cpn(133180234)
        If _stream_info_1.Text = ResourceStrings.cpn(133194484) Then p_var &= ResourceStrings.cpn(133180614)
        If _stream_info_2.Text = ResourceStrings.cpn(133194484) Then p_var &= ResourceStrings.cpn(133180654)
        If _stream_info_3.Text = ResourceStrings.cpn(133194484) Then p_var &= ResourceStrings.cpn(133180182)
        If _stream_info_4.Text = ResourceStrings.cpn(133194484) Then p_var &= ResourceStrings.cpn(133180482)
        If _stream_info_5.Text = ResourceStrings.cpn(133194484) Then p_var &= ResourceStrings.cpn(133180522)

        ' zb, za and zc are only used by the case that also reads per_sub_2_str1, and zd only by
        ' the first case.
        Dim zc, zb, za, zd As Double

        Select Case p_var

            Case ResourceStrings.cpn(133180234)
                ' Worked example: field4=100, field5=30, field2=60, field3=20, field1=40 gives zd
                ' = 30 - 12 = 18, then 18 / 0.4 = 45.
                zd = _stream_info_4.Text * (_stream_info_5.Text / 100) - (_stream_info_2.Text * (_stream_info_3.Text / 100))

                SplitSolver.Split6Percent = zd / (_stream_info_1.Text / 100)

                SplitSolver.FillStreamTable(SplitSolver.Split6Percent)

            Case ResourceStrings.cpn(133180614)
                ' With the same inputs and field0=40: (30 - 12) * 100 / 40 = 45.
                SplitSolver.Split1Percent = ((_stream_info_4.Text * _stream_info_5.Text / 100) - (_stream_info_2.Text * _stream_info_3.Text / 100)) * (100 / _stream_info_0.Text)

                SplitSolver.FillGridSplit1Fixed()

            Case ResourceStrings.cpn(133180654)
                ' Subtracting the two Text values forces a numeric conversion. For example, 100 -
                ' 40 gives 60.
                SplitSolver.Split2Percent = Math.Abs(_stream_info_4.Text - _stream_info_0.Text)

                SplitSolver.FillGridStreams01()

            Case ResourceStrings.cpn(133180182)
                SplitSolver.Split3Percent = ((_stream_info_4.Text * _stream_info_5.Text / 100) - (_stream_info_0.Text * _stream_info_1.Text / 100)) * (100 / _stream_info_2.Text)

                SplitSolver.FillGridStreams02()

            Case ResourceStrings.cpn(133180482)
                ' CDbl is needed because + between two strings would concatenate them instead of
                ' adding. For example, 40 + 60 gives 100.
                SplitSolver.Split4Percent = CDbl(_stream_info_0.Text) + CDbl(_stream_info_2.Text)

                SplitSolver.FillGridStreams03()

            Case ResourceStrings.cpn(133180522)
                ' Example: (40*40/100 + 60*20/100) * 100/100 = 16 + 12 = 28.
                SplitSolver.Split5Percent = ((_stream_info_0.Text * _stream_info_1.Text / 100) + (_stream_info_2.Text * _stream_info_3.Text / 100)) * (100 / _stream_info_4.Text)

                SplitSolver.FillGridStreams04()

            Case ResourceStrings.cpn(133204572)

                ' Q is the size of the difference between the amount-percentage products of fields
                ' 4 and 2, for example |30 - 12| = 18.
                SplitSolver.ReferenceFactorQ = Math.Abs((_stream_info_4.Text * _stream_info_5.Text / 100) - (_stream_info_2.Text * _stream_info_3.Text / 100))
                ' per_sub_2_str1 scales Q up by a percentage. For example, Q=18 and 10 give 19.8.
                SplitSolver.Split6Percent = SplitSolver.ReferenceFactorQ * (1 + per_sub_2_str1.Text / 100)
                zb = (_stream_info_4.Text * _stream_info_5.Text / 100)
                za = (_stream_info_2.Text * _stream_info_3.Text / 100)
                zc = zb - za
                SplitSolver.Split1Percent = zc * 100 / SplitSolver.Split6Percent

                SplitSolver.FillGridStreams05()

            Case ResourceStrings.cpn(133204565)

                SplitSolver.Split2Percent = Math.Abs(_stream_info_4.Text - _stream_info_0.Text)
                ' Split2Percent from the line above is the divisor. For example, (30 - 8) * 100 /
                ' 60 ≈ 36.667.
                SplitSolver.Split3Percent = ((_stream_info_4.Text * _stream_info_5.Text / 100) - (_stream_info_0.Text * _stream_info_1.Text / 100)) * (100 / SplitSolver.Split2Percent)

                SplitSolver.FillGridStreams06()

            Case ResourceStrings.cpn(133204554)
                SplitSolver.Split4Percent = CDbl(_stream_info_0.Text) + CDbl(_stream_info_2.Text)
                ' This depends on Split4Percent being set first. For example, (16 + 12) * 100 /
                ' 100 = 28.
                SplitSolver.Split5Percent = ((_stream_info_0.Text * _stream_info_1.Text / 100) + (_stream_info_2.Text * _stream_info_3.Text / 100)) * (100 / SplitSolver.Split4Percent)

                SplitSolver.FillGridStreams07()

            Case ResourceStrings.cpn(133204547)
                ' Example: field4=100, field5=30, field1=20, field3=40 gives N=30, O=20, P=0.2, so
                ' Split2Percent = 10 / 0.2 = 50 and Split6Percent = |100 - 50| = 50.
                SplitSolver.ReferenceFactorN = (_stream_info_4.Text * _stream_info_5.Text / 100)
                SplitSolver.ReferenceFactorO = (_stream_info_4.Text * (_stream_info_1.Text / 100))
                SplitSolver.ReferenceFactorP = (_stream_info_3.Text / 100) - (_stream_info_1.Text / 100)


                ' When N equals O, percentages 5 and 1 match, so no amount 2 is needed and it
                ' is taken as zero.
                If SplitSolver.ReferenceFactorN = SplitSolver.ReferenceFactorO Then
                    SplitSolver.Split2Percent = 0
                Else : SplitSolver.Split2Percent = Math.Abs((SplitSolver.ReferenceFactorN - SplitSolver.ReferenceFactorO) / SplitSolver.ReferenceFactorP)
                End If
                SplitSolver.Split6Percent = Math.Abs(_stream_info_4.Text - SplitSolver.Split2Percent)

                SplitSolver.FillGridStreams08()

            Case ResourceStrings.cpn(133204600)
                ' Example: field4=100, field2=60, field5=30, field1=40 gives Split6Percent=40,
                ' N=30, O=16 and P=100/60, so Split3Percent ≈ 23.333.
                SplitSolver.Split6Percent = Math.Abs(_stream_info_4.Text - _stream_info_2.Text)
                SplitSolver.ReferenceFactorN = (_stream_info_4.Text * _stream_info_5.Text / 100)
                SplitSolver.ReferenceFactorO = (SplitSolver.Split6Percent * (_stream_info_1.Text / 100))
                SplitSolver.ReferenceFactorP = 100 / _stream_info_2.Text
                SplitSolver.Split3Percent = (Math.Abs(SplitSolver.ReferenceFactorN - SplitSolver.ReferenceFactorO)) * SplitSolver.ReferenceFactorP

                SplitSolver.FillGridStreams09()

            Case ResourceStrings.cpn(133204593)
                ' Unlike the other cases, N and O here are not divided by 100, and P is the gap
                ' between percentages 5 and 1.
                SplitSolver.ReferenceFactorN = (_stream_info_2.Text * _stream_info_3.Text)
                SplitSolver.ReferenceFactorO = (_stream_info_2.Text * _stream_info_1.Text)
                SplitSolver.ReferenceFactorP = Math.Abs(_stream_info_5.Text - _stream_info_1.Text)

                ' Equal-products rule: equal N and O take N directly.
                If SplitSolver.ReferenceFactorN = SplitSolver.ReferenceFactorO Then
                    SplitSolver.Split4Percent = SplitSolver.ReferenceFactorN
                Else : SplitSolver.Split4Percent = ((Math.Abs(SplitSolver.ReferenceFactorN - SplitSolver.ReferenceFactorO)) / SplitSolver.ReferenceFactorP)
                End If
                SplitSolver.Split6Percent = Math.Abs(SplitSolver.Split4Percent - _stream_info_2.Text)

                SplitSolver.FillGridStreams10()

            Case ResourceStrings.cpn(133204582)
                SplitSolver.Split6Percent = Math.Abs(_stream_info_4.Text - _stream_info_2.Text)
                SplitSolver.ReferenceFactorN = (_stream_info_2.Text * _stream_info_3.Text / 100)
                SplitSolver.ReferenceFactorO = (SplitSolver.Split6Percent * (_stream_info_1.Text / 100))
                SplitSolver.ReferenceFactorP = 100 / _stream_info_4.Text
                ' Here the two partial products are added rather than subtracted before being
                ' scaled by 100 / field4.
                SplitSolver.Split5Percent = (SplitSolver.ReferenceFactorN + SplitSolver.ReferenceFactorO) * SplitSolver.ReferenceFactorP

                SplitSolver.FillGridStreams11()

            Case ResourceStrings.cpn(133204639)
                ' N and O share field0 as a factor. Split2Percent then feeds Split4Percent as
                ' amount 0 plus Split2Percent.
                SplitSolver.ReferenceFactorN = (_stream_info_0.Text * _stream_info_5.Text)
                SplitSolver.ReferenceFactorO = (_stream_info_0.Text * _stream_info_1.Text)
                SplitSolver.ReferenceFactorP = Math.Abs(_stream_info_3.Text - _stream_info_5.Text)

                If SplitSolver.ReferenceFactorN = SplitSolver.ReferenceFactorO Then
                    SplitSolver.Split2Percent = 0
                Else : SplitSolver.Split2Percent = ((Math.Abs(SplitSolver.ReferenceFactorN - SplitSolver.ReferenceFactorO)) / SplitSolver.ReferenceFactorP)
                End If
                SplitSolver.Split4Percent = CDbl(_stream_info_0.Text) + SplitSolver.Split2Percent

                SplitSolver.FillGridStreams12()

            Case ResourceStrings.cpn(133204628)
                SplitSolver.Split2Percent = Math.Abs(_stream_info_4.Text - _stream_info_0.Text)
                SplitSolver.ReferenceFactorN = SplitSolver.Split2Percent * _stream_info_3.Text / 100
                SplitSolver.ReferenceFactorO = (_stream_info_0.Text * (_stream_info_1.Text / 100))
                SplitSolver.ReferenceFactorP = 100 / _stream_info_4.Text
                ' Example: field4=100, field0=40, field3=20, field1=40 gives Split2Percent=60,
                ' N=12, O=16, so (12 + 16) * 1 = 28.
                SplitSolver.Split5Percent = (SplitSolver.ReferenceFactorN + SplitSolver.ReferenceFactorO) * SplitSolver.ReferenceFactorP

                SplitSolver.FillGridStreams13()

            Case ResourceStrings.cpn(133204621)
                SplitSolver.Split2Percent = Math.Abs(_stream_info_4.Text - _stream_info_0.Text)
                ' No division by 100 is applied here. For example, (100*30 - 20*60) / 40 = 45.
                SplitSolver.Split1Percent = (_stream_info_4.Text * _stream_info_5.Text - (_stream_info_3.Text * SplitSolver.Split2Percent)) / _stream_info_0.Text

                SplitSolver.FillGridStreams14()

            Case ResourceStrings.cpn(133204610)
                ' Shows resource message cpn(133204667) and returns at once, so neither
                ' IsPendingFlagX nor ApplicationHelper.ReportError runs.
                MsgBox(ResourceStrings.cpn(133204667))
                Exit Sub

            Case ResourceStrings.cpn(133204713)
                SplitSolver.Split4Percent = CDbl(_stream_info_0.Text) + CDbl(_stream_info_2.Text)
                ' Example: Split4Percent=100, then |(100*30 - 20*60) / 40| = 45.
                SplitSolver.Split1Percent = Math.Abs((SplitSolver.Split4Percent * _stream_info_5.Text - _stream_info_3.Text * _stream_info_2.Text) / _stream_info_0.Text)

                SplitSolver.FillGridStreams15()

            Case ResourceStrings.cpn(133204254)
                MsgBox(ResourceStrings.cpn(133204667))
                Exit Sub

            Case ResourceStrings.cpn(133204247)

                SplitSolver.Split4Percent = CDbl(_stream_info_0.Text) + CDbl(_stream_info_2.Text)
                ' Example: |(100*30 - 40*40) / 60| ≈ 23.333.
                SplitSolver.Split3Percent = Math.Abs((SplitSolver.Split4Percent * _stream_info_5.Text - _stream_info_0.Text * _stream_info_1.Text) / _stream_info_2.Text)

                SplitSolver.FillGridStreams16()

            Case ResourceStrings.cpn(133204236)

                MsgBox(ResourceStrings.cpn(133204667))
                Exit Sub

        End Select

        ' The Select has no Case Else, so a key that matches no case also reaches this line and
        ' sets the flag without filling any grid.
        SplitSolver.IsPendingFlagX = True

lbLoopError:

        ' Runs both after normal completion and after a trapped error, but not after the message
        ' cases that exit early.
        ApplicationHelper.ReportError()

    End Sub

    ''' <summary>
    ''' Assigns the three Calculator values before ExportGridToFile runs, so that call sees the new
    ''' values if it reads them.
    ''' </summary>
    Private Sub ResetDefaultsClick(ByVal e As System.Object, ByVal [as] As System.EventArgs)

        Calculator.ThirdTableRows = 14
        Calculator.ThirdTableColumns = 3
        Calculator.DecimalPlaces = 3

        Calculator.ExportGridToFile()

    End Sub

End Class
