Option Strict Off
Option Explicit On
Partial Public Class MainForm
	Inherits System.Windows.Forms.Form
#Region "3D Plot"
    ''' <summary>
    ''' Acts only when Calculator.LabelText1, uppercased, matches one resource string; any other
    ''' label makes the click do nothing. A node must already be selected, since its Parent is read
    ''' with no check.
    ''' </summary>
    Private Sub OnTreeNodeActivated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tcal.Click
        Dim parent As System.Windows.Forms.TreeNode
        '
        ' retrieve parent node
        '
        parent = treeView1.SelectedNode.Parent
        Select Case Calculator.LabelText1.ToUpper()
            '
            Case ResourceStrings.cpn(133210206)
                '
                ' first order isotherms
                '
                If Not IsNothing(parent) Then
                    ' Passes the node text, the parent's index among its siblings and the node's
                    ' index among its siblings, so a child such as the third under the second root
                    ' yields indexes 1 and 2.
                    Calculator.HandleSelection(treeView1.SelectedNode.Text, treeView1.SelectedNode.Parent.Index, treeView1.SelectedNode.Index, eventSender)
                Else
                    ' A root node has no parent, so it cannot give the parent index that
                    ' procedures needs and only gets an information message.
                    MsgBox(ResourceStrings.cpn(133214046), MsgBoxStyle.Information)
                End If
        End Select
    End Sub
#End Region
#Region "Hyperlink Event Handler"
    Private Sub OnLinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs)
        '
        ' display a web page
        '
        Process.Start(e.LinkText)
    End Sub
#End Region
#Region "Spreadsheet setup"

    ''' <summary>
    ''' Each matched node opens a spreadsheet folder. The path is a wildcard under the startup
    ''' folder and the second argument is empty; sParentNode and iCase do not affect the choice.
    ''' </summary>
    Public Sub Cspreadsheet_Setup(ByVal sNode As String, ByVal sParentNode As String, ByVal iCase As Integer)
        Dim node_text As String = String.Empty
        With MainForm.DefInstance
            Select Case sNode.ToUpper()
                Case UCase(ResourceStrings.cpn(133211031))
                    '
                    ' case adsorption
                    '
                    If Not (bol_register) Then MsgBox(ResourceStrings.cpn(133210907) + Calculator.ItemText1 + _
                                                      ResourceStrings.cpn(133210938))
                    ' With a startup path of C:\App, this yields C:\App\cal\*.xls.
                    CurrentSelection = System.Windows.Forms.Application.StartupPath + "\cal\*.xls"
                    PreviousSelection = String.Empty
                    Calculator.LaunchProcess(CurrentSelection, PreviousSelection)
                    '
                Case UCase(ResourceStrings.cpn(133211126))
                    '
                    ' case uptake
                    '
                    If Not (bol_register) Then MsgBox(ResourceStrings.cpn(133210907) + Calculator.ItemText1 + _
                                                        ResourceStrings.cpn(133210938))
                    CurrentSelection = System.Windows.Forms.Application.StartupPath + "\mm\*.xls"
                    PreviousSelection = String.Empty
                    Calculator.LaunchProcess(CurrentSelection, PreviousSelection)
                Case UCase(ResourceStrings.cpn(133210660))
                    '
                    ' thermodynamic properties
                    '
                    If Not (bol_register) Then MsgBox(ResourceStrings.cpn(133210907) + Calculator.ItemText1 + _
                                                                         ResourceStrings.cpn(133210938))
                    CurrentSelection = System.Windows.Forms.Application.StartupPath + "\therm\*.xls"
                    PreviousSelection = String.Empty
                    Calculator.LaunchProcess(CurrentSelection, PreviousSelection)
                ' Same steps as the cases above, for the mr2 folder.
                Case UCase(ResourceStrings.cpn(133207954))
                    If Not (bol_register) Then MsgBox(ResourceStrings.cpn(133210907) + Calculator.ItemText1 + _
                                                                         ResourceStrings.cpn(133210938))
                    CurrentSelection = System.Windows.Forms.Application.StartupPath + "\mr2\*.xls"
                    PreviousSelection = String.Empty
                    Calculator.LaunchProcess(CurrentSelection, PreviousSelection)
            End Select
        End With
    End Sub
#End Region
#Region "External programs menu"
    ''' <summary>
    ''' Sets the label that OnTreeNodeActivated tests, then builds the tree and selects its first
    ''' leaf; this requires at least one root node with at least one child, or Item(0) throws.
    ''' </summary>
    Private Sub OnFormLoad(ByVal e As Object, ByVal eventArgs As System.EventArgs)
        '
        ' Field Strip Program
        '
        Calculator.LabelText1 = UCase(ResourceStrings.cpn(133211372))
        Calculator.PopulateBasicTree2()
        _activeTree = treeView1
        _activeTree.SelectedNode = treeView1.Nodes.Item(0).Nodes.Item(0)
        ' setup companion characteristic sheets
        Calculator.SetHelpText(16, String.Empty)
    End Sub

    ''' <summary>
    ''' Opens Hydraulic.xls with a resource string plus Calculator._footerText as the second
    ''' argument and help index 17. OnLaunchTertiary opens the same file but uses a different
    ''' resource string and index 18.
    ''' </summary>
    Private Sub OnLaunchPrimary(ByVal e As Object, ByVal eventArgs As System.EventArgs)
        '
        ' Hydraulic.xls
        '
        If Not (bol_register) Then MsgBox(ResourceStrings.cpn(133210907) + Calculator.ItemText1 + _
                                        ResourceStrings.cpn(133210938))
        CurrentSelection = System.Windows.Forms.Application.StartupPath + "\Hydraulic.xls"
        PreviousSelection = ResourceStrings.cpn(133210214) + Calculator._footerText
        Calculator.SetHelpText(17, String.Empty)
        Calculator.LaunchProcess(CurrentSelection, PreviousSelection)
    End Sub
    ''' <summary>
    ''' Starts the companion executable instead of a spreadsheet, with an empty second argument and
    ''' help index 19.
    ''' </summary>
    Private Sub OnLaunchSecondary(ByVal e As Object, ByVal eventArgs As System.EventArgs)
        '
        ' different program
        '
        If Not (bol_register) Then MsgBox(ResourceStrings.cpn(133210907) + Calculator.ItemText1 + _
                                ResourceStrings.cpn(133210938))
        CurrentSelection = System.Windows.Forms.Application.StartupPath + "\VBAdsorbAPI.exe"
        PreviousSelection = String.Empty
        Calculator.SetHelpText(19, String.Empty)
        Calculator.LaunchProcess(CurrentSelection, PreviousSelection)
    End Sub
    Private Sub OnLaunchTertiary(ByVal e As Object, ByVal eventArgs As System.EventArgs)
        '
        ' Drop size distribution
        '
        If Not (bol_register) Then MsgBox(ResourceStrings.cpn(133210907) + Calculator.ItemText1 + _
                                        ResourceStrings.cpn(133210938))
        CurrentSelection = System.Windows.Forms.Application.StartupPath + "\Hydraulic.xls"
        ' Only this string and the help index tell this launch apart from OnLaunchPrimary.
        PreviousSelection = ResourceStrings.cpn(133210224) + Calculator._footerText
        Calculator.SetHelpText(18, String.Empty)
        Calculator.LaunchProcess(CurrentSelection, PreviousSelection)
    End Sub
    ''' <summary>
    ''' Reopens the startup dialog and changes no state in this form.
    ''' </summary>
    Private Sub OnResetState(ByVal e As Object, ByVal eventArgs As System.EventArgs)
        Calculator.ShowStartupDialog()
    End Sub
    ''' <summary>
    ''' Menu dispatcher mirroring the OnLaunch handlers case by case: drop size (index 18),
    ''' adsorption trains (19), hydraulic design (17), plus one case that rebuilds the tree as on
    ''' form load.
    ''' </summary>
    Public Sub Cextprograms(ByVal sNode As String, ByVal sParentNode As String, ByVal iCase As Integer)
        Dim node_text As String = String.Empty
        With MainForm.DefInstance
            Select Case sNode.ToUpper()
                Case UCase(ResourceStrings.cpn(133208020))
                    '
                    ' drop size distribution calculations
                    '
                    If Not (bol_register) Then MsgBox(ResourceStrings.cpn(133210907) + Calculator.ItemText1 + _
                                                         ResourceStrings.cpn(133210938))
                    ' setup companion characteristic sheets
                    Calculator.SetHelpText(18, String.Empty)
                    ' Here the help text is set before the paths, unlike the other cases; the
                    ' arguments reaching LaunchProcess are unchanged.
                    CurrentSelection = System.Windows.Forms.Application.StartupPath + "\Hydraulic.xls"
                    PreviousSelection = ResourceStrings.cpn(133210224) + Calculator._footerText
                    Calculator.LaunchProcess(CurrentSelection, PreviousSelection)
                    '
                Case UCase(ResourceStrings.cpn(133211679))
                    '
                    ' Adsorption Trains
                    '
                    If Not (bol_register) Then MsgBox(ResourceStrings.cpn(133210907) + Calculator.ItemText1 + _
                                                       ResourceStrings.cpn(133210938))
                    CurrentSelection = System.Windows.Forms.Application.StartupPath + "\VBAdsorbAPI.exe"
                    PreviousSelection = String.Empty
                    Calculator.SetHelpText(19, String.Empty)
                    Calculator.LaunchProcess(CurrentSelection, PreviousSelection)
                Case UCase(ResourceStrings.cpn(133208009))
                    '
                    ' Hydraulic Design
                    '
                    If Not (bol_register) Then MsgBox(ResourceStrings.cpn(133210907) + Calculator.ItemText1 + _
                                                            ResourceStrings.cpn(133210938))
                    CurrentSelection = System.Windows.Forms.Application.StartupPath + "\Hydraulic.xls"
                    PreviousSelection = ResourceStrings.cpn(133210214) + Calculator._footerText
                    Calculator.SetHelpText(17, String.Empty)
                    Calculator.LaunchProcess(CurrentSelection, PreviousSelection)
                ' Repeats the OnFormLoad steps, so the same requirement of a first root node with
                ' a child applies.
                Case UCase(ResourceStrings.cpn(133175387))
                    Calculator.LabelText1 = UCase(ResourceStrings.cpn(133211372))
                    Calculator.PopulateBasicTree2()
                    _activeTree = treeView1
                    _activeTree.SelectedNode = treeView1.Nodes.Item(0).Nodes.Item(0)
                    ' setup companion characteristic sheets
                    Calculator.SetHelpText(16, String.Empty)
                    '
            End Select
        End With
    End Sub

#End Region
    ''' <summary>
    ''' Ignores all three arguments; always shows the startup dialog and then sets help index 21.
    ''' </summary>
    Public Sub Cunitsprograms(ByVal sNode As String, ByVal sParentNode As String, ByVal iCase As Integer)
        Calculator.ShowStartupDialog()
        Calculator.SetHelpText(21, String.Empty)
    End Sub
#Region "Set node"
    ''' <summary>
    ''' Runs on every keystroke, so ComponentsLeft follows the box text as it is typed.
    ''' </summary>
    Private Sub OnValueChanged(ByVal e As Object, ByVal eventArgs As System.EventArgs) Handles ncomp.TextChanged
        On Error GoTo careful
        If ncomp.Text <> String.Empty And Not IsNothing(ncomp.Text) Then
            ' CDbl accepts decimals and CShort rounds half to even: 3.6 gives 4, 2.5 gives 2. Text
            ' that is not numeric, or a value outside -32768 to 32767, is reported at careful and
            ' leaves the count as it was.
            Calculator.ComponentsLeft = CShort(CDbl(ncomp.Text))
        Else
            ' An empty box resets the count to 0.
            Calculator.ComponentsLeft = 0
        End If
careful:
        ApplicationHelper.ReportError()
    End Sub
#End Region
#Region "Form Methods"
#End Region
End Class
