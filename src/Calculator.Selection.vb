Partial Module Calculator

    ''' <summary>
    ''' ApplyLayout selector and SolveFormula id of each leaf of the catalogue's fifteenth root
    ''' (index 14), in leaf order. Each layout shows as many fields as its formula uses; layout 29
    ''' (a picture only) has no leaf, and layout 65 has no formula (id 0).
    ''' </summary>
    Private ReadOnly LeafLayout() As Byte = {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16, 17, 18, 20, 21, 22, 23, 24, 25, 26, 27, 30, 31, 32, 34, 35, 36, 37, 38, 39, 40, 42, 43, 44, 45, 46, 48, 49, 50, 51, 53, 54, 55, 56, 57, 58, 59, 61, 62, 63, 65, 66, 67, 68, 69, 71, 72, 73, 74, 75, 77, 78, 79}
    Private ReadOnly LeafFormula() As Integer = {114, 115, 116, 117, 118, 119, 120, 121, 122, 123, 124, 125, 126, 127, 128, 129, 130, 131, 132, 133, 134, 135, 136, 137, 138, 139, 140, 141, 142, 143, 144, 145, 146, 147, 148, 149, 150, 151, 152, 153, 154, 155, 156, 157, 158, 113, 112, 111, 110, 109, 108, 107, 106, 105, 104, 0, 276, 277, 278, 279, 280, 281, 282, 283, 284, 285, 286, 287}

    ''' <summary>
    ''' The catalogue's selection routine: a tree source captions the leaf, a button source solves it.
    ''' parentIndex picks the root's labeler and solver (12: SetStepLabels/CalculateFormula, 13:
    ''' ShowPreset/CalculateInverse, 14: ApplyLayout/SolveFormula, 15: SetStepState/ComputeResult);
    ''' other roots have none and only get the empty panel. The button phase reads boxes 10 and 01
    ''' to 05, solves for the one holding the marker and shows the answer in frmsolutions.
    ''' </summary>
    Public Sub HandleSelection(ByVal nodeText As String, ByVal parentIndex As Integer, ByVal nodeIndex As Integer, ByVal source As Object)
        Dim e As Integer = nodeIndex + 1
        Dim v(5) As Double
        Dim k As Integer
        On Error GoTo L1
        If TypeOf source Is TreeView Then
            _currentStatus = ResourceStrings.GetString(133226529)
            ShowEquationControls()
            HideCalculatorControls()
        End If
        With WindowsApplication4.MainForm.DefInstance
            .GetLabEquname().Text = ResourceStrings.GetString(133226573) & nodeText
            Dim boxes() As TextBox = {.GetInputBox10(), .GetInputBox01(), .GetInputBox02(), .GetInputBox03(), .GetInputBox04(), .GetInputBox05()}
            If TypeOf source Is Button Then
                ' The marked box is the unknown and is not parsed; every other box must hold a number.
                For i As Integer = 5 To 0 Step -1
                    If boxes(i).Text = ResourceStrings.cpn(133194484) Then k = i Else v(i) = CDbl(boxes(i).Text)
                Next
                DimensionA = v(0)
                DimensionB = v(1)
                DimensionC = v(2)
                DimensionD = v(3)
                DimensionE = v(4)
                ThirdParameter = v(5)
                _lastResult = 0
            End If
            Select Case parentIndex
                Case 12
                    If TypeOf source Is TreeView Then
                        SetStepLabels(e)
                    ElseIf TypeOf source Is Button Then
                        CalculateFormula(If(e < 18, e + 36, If(e < 23, 54 - e, e + 219)), v(0), v(1), v(2), v(3), v(4), v(5))
                    End If
                Case 13
                    If TypeOf source Is TreeView Then
                        ShowPreset(e)
                    ElseIf TypeOf source Is Button Then
                        CalculateInverse(If(e < 26, e + 75, 101 - e), v(0), v(1), v(2), v(3), v(4))
                    End If
                Case 14
                    If TypeOf source Is TreeView Then
                        ApplyLayout(LeafLayout(nodeIndex))
                    ElseIf TypeOf source Is Button Then
                        SolveFormula(LeafFormula(nodeIndex), v(0), v(1), v(2), v(3), v(4), v(5))
                    End If
                Case 15
                    If TypeOf source Is TreeView Then
                        SetStepState(CByte(If(e < 7, e, e + 1)))
                    ElseIf TypeOf source Is Button Then
                        ComputeResult(CByte(159 + e), v(0), v(1), v(2), v(3), v(4))
                    End If
                Case Else
                    If TypeOf source Is Button Then Exit Sub
            End Select
            If TypeOf source Is Button Then
                Dim labels() As Label = {.GetLabel102(), .GetLabel01(), .GetLabel02(), .GetLabel03(), .GetLabel04(), .GetLabel052()}
                HideSolutionLabels()
                With WindowsApplication4.frmsolutions.DefInstance
                    .lab_ans_1.Text = labels(k).Text
                    ShowLevelControls(1)
                    .GetAnswerPrs7Label().Text = Format(_lastResult, NumberFormat)
                    .lab_solution.Text = nodeText
                    .ShowDialog()
                End With
            End If
        End With
        If TypeOf source Is TreeView Then
            SetPictureImages(_currentStatus)
        End If
L1:
        ApplicationHelper.ReportError()
    End Sub

End Module
