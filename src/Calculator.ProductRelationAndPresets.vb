Partial Module Calculator
#Region "Fields"
#End Region

#Region "Declarations"
#End Region

#Region "Methods"
    ''' <summary>
    ''' Solves the product relation value1 = value2 × value3 for whichever of the three inputs is
    ''' marked. It checks InputBox10, then InputBox01, then InputBox02, and the first box whose text
    ''' equals the marker wins. value4 to value6 are accepted but never read. Example: InputBox10
    ''' marked with value2 = 4 and value3 = 2.5 gives 10. InputBox01 marked with value1 = 10 and
    ''' value3 = 2.5 gives 4. InputBox02 marked with value1 = 10 and value2 = 4 gives 2.5.
    ''' </summary>
    Public Sub CalculateInverse(ByVal value1 As Double, ByVal value2 As Double, ByVal value3 As Double, ByVal value4 As Double, ByVal value5 As Double, ByVal value6 As Double)
        ' Any runtime error below, such as a failed conversion, jumps straight to Done. The store
        ' is skipped, so _lastResult keeps its earlier value, but ReportError still runs.
        On Error GoTo Done
        ' All three box reads go through the form's default instance, and every box is compared
        ' against the same resource text.
        With WindowsApplication4.MainForm.DefInstance
            ' The text must equal the marker exactly. If two boxes are marked, the earlier branch
            ' decides and the later mark is ignored. If none matches, no branch runs and nothing
            ' is stored.
            If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                ' The product is turned into text and parsed back before it is stored, so the
                ' stored value is whatever survives that round trip.
                _lastResult = CDbl(CStr(value2 * value3))
            ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                ' A zero in value3 raises no error here, because Double division yields infinity
                ' (or NaN for 0 / 0). The error handler is not triggered by the division itself.
                _lastResult = CDbl(CStr(value1 / value3))
            ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                ' The same holds when value2 is zero: the division produces infinity or NaN rather
                ' than an error.
                _lastResult = CDbl(CStr(value1 / value2))
            End If
        End With
' Both the normal path and the error path arrive here, so ReportError is called once on every call, after
' any store has happened.
Done:
        ApplicationHelper.ReportError()
    End Sub

    ''' <summary>
    ''' Solves the quotient relation value1 = value2 / value3, using the same box order and marker
    ''' as CalculateInverse. Example: InputBox10 marked with value2 = 10 and value3 = 4 gives 2.5.
    ''' InputBox01 marked with value1 = 2.5 and value3 = 4 gives 10. InputBox02 marked with value1 =
    ''' 2.5 and value2 = 10 gives 4. Only value1 to value3 are used.
    ''' </summary>
    Public Sub Calculate(ByVal value1 As Double, ByVal value2 As Double, ByVal value3 As Double, ByVal value4 As Double, ByVal value5 As Double, ByVal value6 As Double)
        ' As in CalculateInverse, an error skips the store and continues at Done with _lastResult
        ' unchanged.
        On Error GoTo Done
        With WindowsApplication4.MainForm.DefInstance
            ' InputBox10 is tested first, so when it and another box are both marked, the value
            ' stored is value2 / value3.
            If .GetInputBox10().Text = ResourceStrings.cpn(133194484) Then
                ' With value3 = 0 this gives infinity, or NaN when value2 is also 0, instead of
                ' raising an error.
                _lastResult = CDbl(CStr(value2 / value3))
            ElseIf .GetInputBox01().Text = ResourceStrings.cpn(133194484) Then
                ' The unknown second input is recovered by multiplying, so a zero in either
                ' operand simply stores 0.
                _lastResult = CDbl(CStr(value1 * value3))
            ElseIf .GetInputBox02().Text = ResourceStrings.cpn(133194484) Then
                ' The operand order matters here: the third input is value2 divided by value1, not
                ' the reverse. With value1 = 0 the result is infinity, not an error.
                _lastResult = CDbl(CStr(value2 / value1))
            End If
        End With
Done:
        ' This line is reached after a store, after no box matched, or after an error, so ReportError runs
        ' on every call.
        ApplicationHelper.ReportError()
    End Sub

    ''' <summary>
    ''' Sets up the form for one formula: it gives the captions their texts and passes
    ''' ShowStepControls how many fields to show (3, 4 or 5). Handled indexes run from 1 to 47. The
    ''' cases are listed from 47 down to 26 and then 1 to 25, which changes nothing because each
    ''' value appears once. Any other index changes only _currentStatus and leaves captions and
    ''' visible controls as they were. Labels that a case does not set keep the text the previous
    ''' preset gave them, since this method never clears them.
    ''' </summary>
    Public Sub ShowPreset(ByVal presetIndex As Integer)
        ' Assigned before the Select, so it changes for every index, including ones no case
        ' handles.
        _currentStatus = ResourceStrings.cpn(133226529)
        With WindowsApplication4.MainForm.DefInstance
            ' Every case sets Label102, Label01 and Label02. Label03 is set only in cases that
            ' pass 4 or 5. Every case that passes 5 also sets Label04.
            Select Case presetIndex
                ' Cases 47 and 44 use the same two caption texts with Label01 and Label02 swapped,
                ' and both show three fields.
                Case 47
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.cpn(133311337)
                    .GetLabel01().Text = ResourceStrings.cpn(133311408)
                    .GetLabel02().Text = ResourceStrings.cpn(133311427)
                ' Cases 46, 45, 43 and 42 all give Label102 the same text, so they differ only in
                ' the other captions and the field count.
                Case 46
                    ShowStepControls(4)
                    .GetLabel102().Text = ResourceStrings.cpn(133310994)
                    .GetLabel01().Text = ResourceStrings.cpn(133311019)
                    .GetLabel02().Text = ResourceStrings.cpn(133311096)
                    .GetLabel03().Text = ResourceStrings.cpn(133311113)
                ' In this case the captions are set before ShowStepControls is called, unlike
                ' cases 47, 46 and 44 just above it. Each assignment still targets its own label.
                Case 45
                    .GetLabel102().Text = ResourceStrings.cpn(133310994)
                    .GetLabel01().Text = ResourceStrings.cpn(133311190)
                    .GetLabel02().Text = ResourceStrings.cpn(133311205)
                    ShowStepControls(3)
                Case 44
                    ShowStepControls(3)
                    .GetLabel102().Text = ResourceStrings.cpn(133310766)
                    .GetLabel01().Text = ResourceStrings.cpn(133311427)
                    .GetLabel02().Text = ResourceStrings.cpn(133311408)
                Case 43
                    .GetLabel102().Text = ResourceStrings.cpn(133310994)
                    .GetLabel01().Text = ResourceStrings.cpn(133311113)
                    .GetLabel02().Text = ResourceStrings.cpn(133310840)
                    .GetLabel03().Text = ResourceStrings.cpn(133311019)
                    ShowStepControls(4)
                Case 42
                    .GetLabel102().Text = ResourceStrings.cpn(133310994)
                    .GetLabel01().Text = ResourceStrings.cpn(133310857)
                    .GetLabel02().Text = ResourceStrings.cpn(133311205)
                    ShowStepControls(3)
                Case 41
                    .GetLabel102().Text = ResourceStrings.cpn(133311205)
                    .GetLabel01().Text = ResourceStrings.cpn(133311019)
                    .GetLabel02().Text = ResourceStrings.cpn(133311113)
                    ShowStepControls(3)
                Case 40
                    .GetLabel102().Text = ResourceStrings.cpn(133311190)
                    .GetLabel01().Text = ResourceStrings.cpn(133311019)
                    .GetLabel02().Text = ResourceStrings.cpn(133311096)
                    ShowStepControls(3)
                Case 39
                    .GetLabel102().Text = ResourceStrings.cpn(133310942)
                    .GetLabel01().Text = ResourceStrings.cpn(133311113)
                    .GetLabel02().Text = ResourceStrings.cpn(133310840)
                    ShowStepControls(3)
                Case 38
                    .GetLabel102().Text = ResourceStrings.cpn(133310964)
                    .GetLabel01().Text = ResourceStrings.cpn(133310469)
                    .GetLabel02().Text = ResourceStrings.cpn(133310502)
                    ShowStepControls(3)
                Case 37
                    .GetLabel102().Text = ResourceStrings.cpn(133310574)
                    .GetLabel01().Text = ResourceStrings.cpn(133310652)
                    .GetLabel02().Text = ResourceStrings.cpn(133310718)
                    .GetLabel03().Text = ResourceStrings.cpn(133310688)
                    ShowStepControls(4)
                Case 36
                    .GetLabel102().Text = ResourceStrings.cpn(133314345)
                    .GetLabel01().Text = ResourceStrings.cpn(133310652)
                    .GetLabel02().Text = ResourceStrings.cpn(133310688)
                    ShowStepControls(3)
                Case 35
                    .GetLabel102().Text = ResourceStrings.cpn(133314411)
                    .GetLabel01().Text = ResourceStrings.cpn(133310179)
                    .GetLabel02().Text = ResourceStrings.cpn(133311019)
                    .GetLabel03().Text = ResourceStrings.cpn(133314434)
                    ShowStepControls(4)
                Case 34
                    .GetLabel102().Text = ResourceStrings.cpn(133314512)
                    .GetLabel01().Text = ResourceStrings.cpn(133314536)
                    .GetLabel02().Text = ResourceStrings.cpn(133314083)
                    .GetLabel03().Text = ResourceStrings.cpn(133314113)
                    ShowStepControls(4)
                Case 33
                    .GetLabel102().Text = ResourceStrings.cpn(133314194)
                    .GetLabel01().Text = ResourceStrings.cpn(133314217)
                    .GetLabel02().Text = ResourceStrings.cpn(133314240)
                    .GetLabel03().Text = ResourceStrings.cpn(133314285)
                    ShowStepControls(4)
                Case 32
                    .GetLabel102().Text = ResourceStrings.cpn(133313847)
                    .GetLabel01().Text = ResourceStrings.cpn(133313866)
                    .GetLabel02().Text = ResourceStrings.cpn(133313893)
                    ShowStepControls(3)
                Case 31
                    .GetLabel102().Text = ResourceStrings.cpn(133313921)
                    .GetLabel01().Text = ResourceStrings.cpn(133313957)
                    .GetLabel02().Text = ResourceStrings.cpn(133281408)
                    .GetLabel03().Text = ResourceStrings.cpn(133314027)
                    .GetLabel04().Text = ResourceStrings.cpn(133313594)
                    ' Case 31 is the only case from 26 to 47 that shows five fields and sets
                    ' Label04.
                    ShowStepControls(5)
                Case 30
                    .GetLabel102().Text = ResourceStrings.cpn(133313621)
                    .GetLabel01().Text = ResourceStrings.cpn(133313641)
                    .GetLabel02().Text = ResourceStrings.cpn(133313725)
                    .GetLabel03().Text = ResourceStrings.cpn(133313893)
                    ShowStepControls(4)
                Case 29
                    .GetLabel102().Text = ResourceStrings.cpn(133313750)
                    .GetLabel01().Text = ResourceStrings.cpn(133313775)
                    .GetLabel02().Text = ResourceStrings.cpn(133313893)
                    ShowStepControls(3)
                Case 28
                    .GetLabel102().Text = ResourceStrings.cpn(133313286)
                    .GetLabel01().Text = ResourceStrings.cpn(133313372)
                    .GetLabel02().Text = ResourceStrings.cpn(133313391)
                    ShowStepControls(3)
                Case 27
                    .GetLabel102().Text = ResourceStrings.cpn(133313775)
                    .GetLabel01().Text = ResourceStrings.cpn(133313416)
                    .GetLabel02().Text = ResourceStrings.cpn(133313440)
                    .GetLabel03().Text = ResourceStrings.cpn(133313532)
                    ShowStepControls(4)
                Case 26
                    .GetLabel102().Text = ResourceStrings.cpn(133313040)
                    .GetLabel01().Text = ResourceStrings.cpn(133313067)
                    .GetLabel02().Text = ResourceStrings.cpn(133313096)
                    ShowStepControls(3)
                ' Case 1 assigns its captions out of slot order, with Label02 and Label04 before
                ' Label01 and Label03. Each assignment still targets a separate label.
                Case 1
                    .GetLabel102().Text = ResourceStrings.cpn(133313178)
                    .GetLabel02().Text = ResourceStrings.cpn(133313210)
                    .GetLabel04().Text = ResourceStrings.cpn(133313186)
                    .GetLabel01().Text = ResourceStrings.cpn(133313223)
                    .GetLabel03().Text = ResourceStrings.cpn(133313251)
                    ShowStepControls(5)
                Case 2
                    .GetLabel102().Text = ResourceStrings.cpn(133312820)
                    .GetLabel01().Text = ResourceStrings.cpn(133312844)
                    .GetLabel02().Text = ResourceStrings.cpn(133312877)
                    ShowStepControls(3)
                Case 3
                    .GetLabel102().Text = ResourceStrings.cpn(133312905)
                    .GetLabel01().Text = ResourceStrings.cpn(133312932)
                    .GetLabel02().Text = ResourceStrings.cpn(133312964)
                    ShowStepControls(3)
                Case 4
                    .GetLabel102().Text = ResourceStrings.cpn(133312543)
                    .GetLabel01().Text = ResourceStrings.cpn(133312570)
                    .GetLabel02().Text = ResourceStrings.cpn(133312549)
                    ShowStepControls(3)
                Case 5
                    .GetLabel102().Text = ResourceStrings.cpn(133312587)
                    .GetLabel01().Text = ResourceStrings.cpn(133312626)
                    .GetLabel02().Text = ResourceStrings.cpn(133290853)
                    ShowStepControls(3)
                Case 6
                    .GetLabel102().Text = ResourceStrings.cpn(133292951)
                    .GetLabel01().Text = ResourceStrings.cpn(133310021)
                    .GetLabel02().Text = ResourceStrings.cpn(133312669)
                    ShowStepControls(3)
                Case 7
                    .GetLabel102().Text = ResourceStrings.cpn(133312647)
                    .GetLabel01().Text = ResourceStrings.cpn(133312718)
                    .GetLabel02().Text = ResourceStrings.cpn(133312742)
                    ShowStepControls(3)
                Case 8
                    .GetLabel102().Text = ResourceStrings.cpn(133316356)
                    .GetLabel01().Text = ResourceStrings.cpn(133312844)
                    .GetLabel02().Text = ResourceStrings.cpn(133316440)
                    .GetLabel03().Text = ResourceStrings.cpn(133316461)
                    .GetLabel04().Text = ResourceStrings.cpn(133316488)
                    ShowStepControls(5)
                Case 9
                    .GetLabel102().Text = ResourceStrings.cpn(133316518)
                    ' Label01 here reuses the caption given in cases 2, 8, 20 and 21.
                    .GetLabel01().Text = ResourceStrings.cpn(133312844)
                    .GetLabel02().Text = ResourceStrings.cpn(133316557)
                    ShowStepControls(3)
                Case 10
                    .GetLabel102().Text = ResourceStrings.cpn(133316580)
                    .GetLabel01().Text = ResourceStrings.cpn(133316146)
                    .GetLabel02().Text = ResourceStrings.cpn(133313096)
                    ShowStepControls(3)
                Case 11
                    .GetLabel102().Text = ResourceStrings.cpn(133316166)
                    .GetLabel01().Text = ResourceStrings.cpn(133316255)
                    .GetLabel02().Text = ResourceStrings.cpn(133316272)
                    .GetLabel03().Text = ResourceStrings.cpn(133316291)
                    ShowStepControls(4)
                Case 12
                    .GetLabel102().Text = ResourceStrings.cpn(133315868)
                    .GetLabel01().Text = ResourceStrings.cpn(133315841)
                    .GetLabel02().Text = ResourceStrings.cpn(133315909)
                    .GetLabel03().Text = ResourceStrings.cpn(133316461)
                    .GetLabel04().Text = ResourceStrings.cpn(133316488)
                    ShowStepControls(5)
                ' Case 13 differs from case 12 only in Label102 and Label01. Label02 to Label04
                ' and the count of five are shared.
                Case 13
                    .GetLabel102().Text = ResourceStrings.cpn(133315999)
                    .GetLabel01().Text = ResourceStrings.cpn(133315971)
                    .GetLabel02().Text = ResourceStrings.cpn(133315909)
                    .GetLabel03().Text = ResourceStrings.cpn(133316461)
                    .GetLabel04().Text = ResourceStrings.cpn(133316488)
                    ShowStepControls(5)
                Case 14
                    .GetLabel102().Text = ResourceStrings.cpn(133316039)
                    .GetLabel01().Text = ResourceStrings.cpn(133315611)
                    .GetLabel02().Text = ResourceStrings.cpn(133315639)
                    .GetLabel03().Text = ResourceStrings.cpn(133315700)
                    ShowStepControls(4)
                Case 15
                    .GetLabel102().Text = ResourceStrings.cpn(133315724)
                    .GetLabel01().Text = ResourceStrings.cpn(133315798)
                    .GetLabel02().Text = ResourceStrings.cpn(133315357)
                    .GetLabel03().Text = ResourceStrings.cpn(133315700)
                    .GetLabel04().Text = ResourceStrings.cpn(133315386)
                    ShowStepControls(5)
                Case 16
                    .GetLabel102().Text = ResourceStrings.cpn(133315393)
                    .GetLabel01().Text = ResourceStrings.cpn(133315426)
                    .GetLabel02().Text = ResourceStrings.cpn(133315458)
                    .GetLabel03().Text = ResourceStrings.cpn(133280008)
                    .GetLabel04().Text = ResourceStrings.cpn(133271201)
                    ShowStepControls(5)
                Case 17
                    .GetLabel102().Text = ResourceStrings.cpn(133275616)
                    .GetLabel01().Text = ResourceStrings.cpn(133315525)
                    .GetLabel02().Text = ResourceStrings.cpn(133315458)
                    .GetLabel03().Text = ResourceStrings.cpn(133315700)
                    ShowStepControls(4)
                Case 18
                    .GetLabel102().Text = ResourceStrings.cpn(133315083)
                    .GetLabel01().Text = ResourceStrings.cpn(133315157)
                    .GetLabel02().Text = ResourceStrings.cpn(133315229)
                    .GetLabel03().Text = ResourceStrings.cpn(133315241)
                    ShowStepControls(4)
                ' Case 19 shares Label01 and Label03 with case 18 and differs only in Label102 and
                ' Label02. Both show four fields.
                Case 19
                    .GetLabel102().Text = ResourceStrings.cpn(133315317)
                    .GetLabel01().Text = ResourceStrings.cpn(133315157)
                    .GetLabel02().Text = ResourceStrings.cpn(133314825)
                    .GetLabel03().Text = ResourceStrings.cpn(133315241)
                    ShowStepControls(4)
                Case 20
                    .GetLabel102().Text = ResourceStrings.cpn(133314909)
                    .GetLabel01().Text = ResourceStrings.cpn(133312844)
                    .GetLabel02().Text = ResourceStrings.cpn(133314941)
                    .GetLabel03().Text = ResourceStrings.cpn(133315157)
                    .GetLabel04().Text = ResourceStrings.cpn(133315241)
                    ShowStepControls(5)
                ' Case 21 matches case 20 in every caption except Label02, and both show five
                ' fields.
                Case 21
                    .GetLabel102().Text = ResourceStrings.cpn(133314909)
                    .GetLabel01().Text = ResourceStrings.cpn(133312844)
                    .GetLabel02().Text = ResourceStrings.cpn(133315002)
                    .GetLabel03().Text = ResourceStrings.cpn(133315157)
                    .GetLabel04().Text = ResourceStrings.cpn(133315241)
                    ShowStepControls(5)
                Case 22
                    .GetLabel102().Text = ResourceStrings.cpn(133315069)
                    .GetLabel01().Text = ResourceStrings.cpn(133314941)
                    .GetLabel02().Text = ResourceStrings.cpn(133315002)
                    ShowStepControls(3)
                ' Cases 23 and 24 share Label102, Label01 and Label03. Case 24 gives Label02 a
                ' different text, adds Label04 and shows five fields instead of four.
                Case 23
                    .GetLabel102().Text = ResourceStrings.cpn(133315083)
                    .GetLabel01().Text = ResourceStrings.cpn(133315042)
                    .GetLabel02().Text = ResourceStrings.cpn(133314607)
                    .GetLabel03().Text = ResourceStrings.cpn(133314681)
                    ShowStepControls(4)
                Case 24
                    .GetLabel102().Text = ResourceStrings.cpn(133315083)
                    .GetLabel01().Text = ResourceStrings.cpn(133315042)
                    .GetLabel02().Text = ResourceStrings.cpn(133314694)
                    .GetLabel03().Text = ResourceStrings.cpn(133314681)
                    .GetLabel04().Text = ResourceStrings.cpn(133314772)
                    ShowStepControls(5)
                ' Case 25 uses the same Label01 and Label02 texts as case 22 but a different
                ' Label102. Both show three fields.
                Case 25
                    .GetLabel102().Text = ResourceStrings.cpn(133302045)
                    .GetLabel01().Text = ResourceStrings.cpn(133314941)
                    .GetLabel02().Text = ResourceStrings.cpn(133315002)
                    ShowStepControls(3)
            End Select
        End With
    End Sub
#End Region
End Module
