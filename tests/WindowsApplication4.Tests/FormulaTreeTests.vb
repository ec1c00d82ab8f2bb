Imports WindowsApplication4

''' <summary>
''' The formula tree. Menu item, formula node, input boxes and the calculate button of
''' MainForm.DefInstance. A timer closes the modal windows that open (frmsolutions, message boxes)
''' and records what each showed.
''' </summary>
Public Class FormulaTreeTests

    ''' <summary>
    ''' One entry per modal window closed during the calculate click: "frmsolutions:N" with N the
    ''' number of answer values visible, or "MessageBoxForm:" and the message text (Mono).
    ''' </summary>
    Private Shared ReadOnly Shown As New List(Of String)

    Private Shared Function AnswerLabels() As Label()
        With frmsolutions.DefInstance
            Return {.GetAnswerPrs7Label(), .GetAnswerPrs8Label(), .GetAnswerPrs9Label(), .GetAnswerPrs10Label(), .GetAnswerPrs11Label(), .GetAnswerPrs12Label(), .GetAnswerPrs13Label()}
        End With
    End Function

    ''' <summary>The value the results dialog showed in lab_ans_prs_N.</summary>
    Private Shared Function Answer(ByVal n As Integer) As Double
        Return CDbl(AnswerLabels()(n - 7).Text)
    End Function

    ''' <summary>Runs action while a timer closes every modal window that opens.</summary>
    Private Shared Sub WithDialogsClosed(ByVal action As Action)
        Dim t As New Timer()
        t.Interval = 50
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If Not f.Modal Then Continue For
                                   If TypeOf f Is frmsolutions Then
                                       Shown.Add("frmsolutions:" & AnswerLabels().Count(Function(l) l.Visible))
                                   Else
                                       Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                       Shown.Add(f.GetType().Name & ":" & If(text Is Nothing, "", CStr(text.GetValue(f))))
                                   End If
                                   f.Close()
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Stop()
            t.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' From the formula tree's menu item, selects the formula with the given text id, types the
    ''' values into the boxes in the order they are shown (10, 01, 02, ...) and clicks calculate.
    ''' </summary>
    Private Shared Sub Calculate(ByVal formulaId As Integer, ByVal ParamArray values() As String)
        Dim form As MainForm = MainForm.DefInstance
        Dim boxes() As TextBox = {form.GetInputBox10(), form.GetInputBox01(), form.GetInputBox02(), form.GetInputBox03(), form.GetInputBox04(), form.GetInputBox05(), form.GetInputBox06(), form.GetInputBox07(), form.GetInputBox08(), form.GetInputBox09()}
        ' The program shows its main window before any click. A formula selection (also one
        ' made before the window was shown) reports the missing picture file through the error tail.
        WithDialogsClosed(Sub()
                              form.Show()
                              FindMenuItem(form.Menu, ResourceStrings.cpn(133210566)).PerformClick()
                              form.treeView1.SelectedNode = FindNode(form.treeView1, ResourceStrings.GetString(formulaId))
                          End Sub)
        For i As Integer = 0 To values.Length - 1
            boxes(i).Text = values(i)
        Next
        Shown.Clear()
        WithDialogsClosed(Sub() form.GetActionButton01().PerformClick())
    End Sub

    Private Shared Function FindMenuItem(ByVal menu As Menu, ByVal text As String) As MenuItem
        For Each item As MenuItem In menu.MenuItems
            If item.Text = text Then Return item
            Dim found As MenuItem = FindMenuItem(item, text)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    Private Shared Function FindNode(ByVal tree As TreeView, ByVal text As String) As TreeNode
        For Each root As TreeNode In tree.Nodes
            For Each node As TreeNode In root.Nodes
                If node.Text = text Then Return node
            Next
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub FormulaFromTreeToResultsDialog()
        ' First formula, L = A·(C − B).
        Calculate(133228067, "2", "3", "8")
        Assert.Equal(ResourceStrings.GetString(133226573) & ResourceStrings.GetString(133228067), MainForm.DefInstance.GetLabEquname().Text)
        Assert.Equal({"frmsolutions:1"}, Shown.ToArray())
        Assert.Equal(10.0, Answer(7), 2)
    End Sub

    <Fact>
    Public Sub EmptyShownBoxGivesMessageInsteadOfResults()
        Calculate(133228067, "2", "")
        Assert.Equal({"MessageBoxForm:" & ResourceStrings.GetString(133226598)}, Shown.ToArray())
        Assert.False(Calculator.HasValue)
    End Sub

    <Fact>
    Public Sub PlaneWallInterfaceTemperaturesDivideByArea()
        ' Example of the code's own comment: Q = 160 through area 2; drops 16 per 0.2 of resistance.
        Calculate(133227369, "1", "0.5", "0.5", "0.2", "0.1", "0.3", "20", "100", "2")
        Assert.Equal(160.0, Answer(11), 2)
        Assert.Equal(84.0, Answer(12), 2)
        Assert.Equal(68.0, Answer(13), 2)
    End Sub

    <Fact>
    Public Sub InclineWithHangingMassSubtractsTheSlopeForce()
        ' A = 1, B = 3, C = π/2, D = 10: (30 − 10)/4 = 5, tension 10 + 5 = 15.
        Calculate(133226778, "1", "3", CStr(Math.PI / 2), "10")
        Assert.Equal(5.0, Answer(7), 2)
        Assert.Equal(15.0, Answer(8), 2)
    End Sub

    <Fact>
    Public Sub InclineTimeReadsTheShownBoxes()
        ' D·sin B with D = 9.81, B = π/2; time √(2·19.62/9.81) = 2.
        Calculate(133227139, "2", CStr(Math.PI / 2), "19.62", "9.81")
        Assert.Equal(9.81, Answer(7), 2)
        Assert.Equal(2.0, Answer(8), 2)
    End Sub

    <Fact>
    Public Sub TubeFormulaUsesItsCaptionedSixthBox()
        Calculate(133227504, "2", "1", "50", "3", "4", "5", "10")
        ' The seventh caption sits on the label shown beside box 06.
        Assert.Equal(ResourceStrings.GetString(133224607), MainForm.DefInstance.GetLabel06().Text)
        Assert.Equal(7.5 * Math.PI, Answer(7), 2)
        Assert.Equal(3 * 7.5 * Math.PI * 40, Answer(8), 2)
    End Sub

    <Fact>
    Public Sub ResultsDialogShowsEveryAnswerTheFormulaWrites()
        Calculate(133227572, "20", "50", "80", "40", "2", "1", "3", "0.5", "1")
        Assert.Equal({"frmsolutions:4"}, Shown.ToArray())
        Assert.Equal(0.15, Answer(9), 2)
        Calculate(133227317, "2", "2", "1", "1", "1", "1", "1")
        Assert.Equal({"frmsolutions:6"}, Shown.ToArray())
        ' The fifth of seven answers is the separate product, 5 × 1 × 40 ÷ 100.
        Calculate(133228276, "2", "20", "50", "4", "1", "3", "5", "60", "40")
        Assert.Equal(2.0, Answer(11), 2)
    End Sub

End Class
