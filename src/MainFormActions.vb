Imports System.IO

Module MainFormActions

    ''' <summary>
    ''' Holds the index that Nodes.Add returned for the most recently added root node, used only to
    ''' fetch that node back so children can be attached; the second root overwrites it.
    ''' </summary>
    Private nodeImg0 As Integer
    ''' <summary>
    ''' The "Fixed effects" root, reassigned each time PopulateTree rebuilds the tree.
    ''' </summary>
    Private node1 As TreeNode
    ''' <summary>
    ''' The "Calculation Fit" root, reassigned each time PopulateTree rebuilds the tree.
    ''' </summary>
    Private node2 As TreeNode

    ''' <summary>
    ''' Reads the file in two passes with two independent readers. The first pass (shr1) reads the
    ''' header to create and name the columns, then counts the remaining lines so RowCount can be
    ''' set once. The second pass (shr) skips the header and writes each field into cell (k, j).
    ''' Both callers in this module run ClearGrid first, so the grid is rebuilt from scratch.
    ''' </summary>
    Public Sub LoadCsvIntoGrid(ByVal filename1 As String)
        Dim filename As String = String.Empty
        Dim data1 As String = String.Empty
        ' Both readers are made inside the Try, so a path that cannot be opened reaches the
        ' message box below.
        Dim shr1 As StreamReader = Nothing
        ' A second reader on the same file, starting again at the beginning, serves the data
        ' pass after shr1 has been consumed and closed.
        Dim shr As StreamReader = Nothing

        Dim str1 As String
        Dim st1() As String
        Dim k As Integer = 0
        Dim j As Integer = 0
        Dim i As Integer = 0
        Dim m As Integer = 0
        Dim ctrl As New Control
        '========================================================
        'Open a csv file and will show every line of its data
        'Open the file to read from.
        Try
            shr1 = New StreamReader(filename1)
            shr = New StreamReader(filename1)
            With MainForm.DefInstance
                ' On an empty file nothing is read and the grid keeps whatever shape it already
                ' had.
                If shr1.EndOfStream = False Then
                    str1 = shr1.ReadLine()
                    ' Splits on every comma with no handling of quotes, so a header "x,y,z"
                    ' becomes three columns named x, y and z. A quoted field that contains a comma
                    ' yields extra columns.
                    st1 = str1.Split(",")

                    ' The header alone fixes the column count, and m walks the columns in the same
                    ' order as the header fields.
                    .GetGridView().ColumnCount = st1.Length
                    .GetGridView().ColumnHeadersVisible = True
                    For Each columnName As String In st1
                        filename = columnName
                        .GetGridView().Columns(m).HeaderText = filename
                        m += 1
                    Next columnName

                    ' Counts data lines only, since the header was already read; for example, a
                    ' header plus 10 data lines gives i = 10. Peek returns -1 at end of stream,
                    ' which ends the loop.
                    While shr1.Peek() > 0
                        data1 = shr1.ReadLine()
                        i += 1
                    End While
                    shr1.Close()
                    ' Sizes the rows before any cell is written, so Item(k, j) can address every
                    ' row directly in the second pass. The i rows are added ahead of the grid's
                    ' new-row placeholder, so the last data line does not land in it.
                    .GetGridView().Rows.Add(i)
                    ' Discards the header so that j = 0 lines up with the first data line.
                    data1 = shr.ReadLine

                    ' k is the column and resets to 0 for each line, while j is the row and
                    ' advances once per line. A line with fewer fields than the header leaves its
                    ' trailing cells empty. A line with more fields makes Item(k, j) address a
                    ' missing column and throw, which ends in the Catch below.
                    While shr.Peek() > 0
                        data1 = shr.ReadLine()
                        st1 = data1.Split(",")

                        For Each name As String In st1
                            filename = name
                            .GetGridView().Item(k, j).Value = filename
                            k += 1
                        Next name
                        k = 0
                        j = j + 1
                    End While
                End If
                shr1.Close()
                shr.Close()
            End With
        Catch ex As Exception
            ' Reports the error as a critical message box without rethrowing, then closes the
            ' readers that were made. Closing a reader that is already closed has no further effect.
            MsgBox("Error see: " + ex.Message, vbCritical)
            If shr1 IsNot Nothing Then shr1.Close()
            If shr IsNot Nothing Then shr.Close()
        End Try

        '========================================================
    End Sub

    ''' <summary>
    ''' Resets the form, shows the panel and the tree, and hides the group box and the grid. It then
    ''' rebuilds two roots with fixed children. The tree is cleared before it is filled, so repeated
    ''' calls never stack duplicate roots.
    ''' </summary>
    Public Sub PopulateTree()
        'load module variables
        Call ResetMainForm()

        MainForm.DefInstance.GetPanelOne().Visible = True
        MainForm.DefInstance.treeView1.Visible = True
        MainForm.DefInstance.treeView1.Nodes.Clear()
        MainForm.DefInstance.treeView1.Refresh()

        MainForm.DefInstance.GetGroupBoxOne().Visible = False
        MainForm.DefInstance.GetGridView().Visible = False

        With MainForm.DefInstance.treeView1
            .Visible = True

            .Nodes.Clear()
            .Refresh()
            'It will show the first node of the tree when call it
            nodeImg0 = .Nodes.Add(New TreeNode("Fixed effects", 2, 2))
            node1 = .Nodes.Item(nodeImg0)
            node1.Nodes.Add(New TreeNode("Optimizations"))
            node1.Nodes.Add(New TreeNode("Equilibrium"))
            node1.Nodes.Add(New TreeNode("Constants"))
            node1.Nodes.Add(New TreeNode("Nonlinear"))
            node1.Nodes.Add(New TreeNode("Taylor"))

            ' add nodes and sub-nodes
            nodeImg0 = .Nodes.Add(New TreeNode("Calculation Fit", 1, 1))
            node2 = .Nodes.Item(nodeImg0)
            node2.Nodes.Add(New TreeNode("Add data"))
            node2.Nodes.Add(New TreeNode("Add equation"))
            node2.Nodes.Add(New TreeNode("Model"))
            node2.Nodes.Add(New TreeNode("Parameters"))
            node2.Nodes.Add(New TreeNode("Graphs"))
            node2.Nodes.Add(New TreeNode("Plots"))
            node2.Nodes.Add(New TreeNode("Iteration"))
            node2.Nodes.Add(New TreeNode("Correlation"))
            node2.Nodes.Add(New TreeNode("Statistics"))
            node2.Nodes.Add(New TreeNode("Maximum"))
            node2.Nodes.Add(New TreeNode("Reductions"))
            node2.Nodes.Add(New TreeNode("Parabolic"))
            node2.Nodes.Add(New TreeNode("Integrations"))
            node2.Nodes.Add(New TreeNode("Sets"))
            node2.Nodes.Add(New TreeNode("Fix"))
            node2.Nodes.Add(New TreeNode("Limits"))
            node2.Nodes.Add(New TreeNode("Smith"))
            node2.Nodes.Add(New TreeNode("MathLab"))

            node2.Nodes.Add(New TreeNode("Dataset"))
            node2.Nodes.Add(New TreeNode("Quality Assesment"))
            node2.Nodes.Add(New TreeNode("Variables"))
            node2.Nodes.Add(New TreeNode("Model match"))
            node2.Nodes.Add(New TreeNode("Theory self-cosistence"))
            node2.Nodes.Add(New TreeNode("Agreement"))
            node2.Nodes.Add(New TreeNode("Theory self-cosistence"))

        End With

        MainForm.DefInstance.treeView1.Refresh()
    End Sub

    ''' <summary>
    ''' opc is a String matched against numeric cases, so it is converted to a number for each
    ''' comparison; "1" selects the dataset branch. nopc picks the entry within that branch.
    ''' </summary>
    Public Sub SelectItem(ByVal nfile As String, ByVal opc As String, ByVal nopc As Integer)
        Dim hlink As String = String.Empty

        ' Runs before any branch, so every call hides the group box, shows the grid and the
        ' caption label, and blanks the caption.
        With MainForm.DefInstance
            .GetGroupBoxOne().Visible = False
            .GetGridView().Visible = True
            .GetLabelTen().Visible = True
            .GetLabelTen().Text = String.Empty

            Select Case opc
                Case 0
                    ' Passes nopc 0 to 4 straight to RunMenuCommand; any other nopc does nothing.
                    Select Case nopc
                        Case 0
                            RunMenuCommand(nopc)
                        Case 1
                            RunMenuCommand(nopc)
                        Case 2
                            RunMenuCommand(nopc)
                        Case 3
                            RunMenuCommand(nopc)
                        Case 4
                            RunMenuCommand(nopc)
                    End Select
                Case 1
                    ' Sets a caption and a file path under the application's startup folder for
                    ' each nopc from 0 to 24. A value outside that range leaves hlink as
                    ' String.Empty and the caption blank.
                    Select Case nopc

                        Case 0  'Pre-modeling == Open Dataset
                            .GetLabelTen().Text = "Pre-modeling == Open Dataset"
                            ' The startup path and the resource string are joined with no
                            ' separator added, so the resource text has to supply its own leading
                            ' separator, as the literal "\file\..." paths do.
                            hlink = Application.StartupPath() & ResourceStrings.cpn(133206363)
                        Case 1  'End Pre-modeling
                            .GetLabelTen().Text = "Open Standard Dataset"
                            hlink = Application.StartupPath() & ResourceStrings.cpn(133206468)
                        Case 2  'Modeling == Open Template Processing
                            .GetLabelTen().Text = "Template Processing"
                            hlink = Application.StartupPath() & ResourceStrings.cpn(133206170)
                        Case 3  'Post-Modeling == Open Equation Fitting
                            .GetLabelTen().Text = "Equation Fitting"
                            hlink = Application.StartupPath() & ResourceStrings.cpn(133206244)
                        Case 4
                            .GetLabelTen().Text = "Taylor theorem"
                            hlink = Application.StartupPath() & "\file\shhh"
                        Case 5  'Correlation == open members
                            .GetLabelTen().Text = "Nonlinear correlation"
                            hlink = Application.StartupPath() & "\file\shh"
                        Case 6  'Maximum Principle == Open Equation Maximum Principle
                            .GetLabelTen().Text = "Maximum Principle"
                            hlink = Application.StartupPath() & ResourceStrings.cpn(133210018)
                        Case 7  'Profile Reductions == open Table Profile Reductions
                            .GetLabelTen().Text = "Profile Reductions"
                            hlink = Application.StartupPath() & "\file\shhhh"
                        Case 8  'Parabolic Interpolations == Open Table Parabolic Interpolations
                            .GetLabelTen().Text = "Parabolic Interpolations"
                            hlink = Application.StartupPath() & "\file\shh"
                        Case 9
                            .GetLabelTen().Text = "Parametric Integrations"
                            hlink = Application.StartupPath() & "\file\shh"
                        Case 10  ' Sets == Open Dataset
                            .GetLabelTen().Text = "Sets"
                            hlink = Application.StartupPath() & ResourceStrings.cpn(133209364)
                        Case 11  'Fixed Effects == Open Dataset
                            .GetLabelTen().Text = "Fixed Effects"
                            hlink = Application.StartupPath() & ResourceStrings.cpn(133209411)
                        Case 12  'Confidence Intervals == Open Dataset
                            .GetLabelTen().Text = "Confidence Intervals"
                            hlink = Application.StartupPath() & ResourceStrings.cpn(133209478)
                        Case 13 'Smith predictor == open members
                            .GetLabelTen().Text = "Smith predictor"
                            hlink = Application.StartupPath() & "\file\sh"
                        Case 14 'MathLab == Open dataset
                            .GetLabelTen().Text = "MathLab"
                            hlink = Application.StartupPath() & ResourceStrings.cpn(133209597)
                        Case 15 'Sets == Open Dataset
                            .GetLabelTen().Text = "Dataset"
                            hlink = Application.StartupPath() & ResourceStrings.cpn(133209115)
                        Case 16 'Quality Assesment == member
                            .GetLabelTen().Text = "Quality Assesment"
                            hlink = Application.StartupPath() & "\file\s"
                        Case 17 'Variables == member
                            .GetLabelTen().Text = "Independent variables"
                            hlink = Application.StartupPath() & "\file\sh"
                        Case 18
                            .GetLabelTen().Text = "Asymptotic analysis"
                            hlink = Application.StartupPath & "\file\shh"
                        Case 19
                            .GetLabelTen().Text = "Model match"
                            hlink = Application.StartupPath & "\file\shhh"
                        Case 20
                            .GetLabelTen().Text = "Theory self-cosistence"
                            hlink = Application.StartupPath & "\file\shhhh"
                        Case 21
                            .GetLabelTen().Text = "Agreement"
                            hlink = Application.StartupPath & "\file\shhhhh"
                        Case 22
                            .GetLabelTen().Text = "Unknown"
                            hlink = Application.StartupPath & "\file\sm9343.csv"
                        Case 23
                            .GetLabelTen().Text = "Mathematical 1"
                            hlink = Application.StartupPath & "\file\sm9725.csv"
                        Case 24
                            .GetLabelTen().Text = "Mathematical 2"
                            hlink = Application.StartupPath & "\file\sm9725.csv"
                    End Select 'Select Case nopc

            End Select 'Select Case opc

            ' Only the dataset branch loads a file. Clearing first removes the previous columns so
            ' that the new header defines the grid.
            If opc = 1 Then
                Call ClearGrid()
                Call LoadCsvIntoGrid(hlink)
            End If

        End With

    End Sub '==SelectItem

    ''' <summary>
    ''' Dispatches on index: 0 prepares the counting grid, 1 opens a file, 2 saves, 3 clears, and 4
    ''' toggles editing. 5 and any other value do nothing.
    ''' </summary>
    Public Sub RunMenuCommand(ByVal index As Integer)
        '======================================
        Dim k As Integer = 0
        Dim j As Integer = 0
        Dim str1 As String = String.Empty
        Dim filename As String
        Dim savename As String
        Dim sw As StreamWriter
        Dim fs1 As FileStream
        Dim fs2 As FileStream

        With MainForm.DefInstance
            Select Case index
                Case 1
                    ' Loads only when the dialog returns OK; cancelling leaves the grid as it was.
                    .GetDlgfile().Filter = ResourceStrings.cpn(133209007)
                    If .GetDlgfile().ShowDialog() = DialogResult.OK Then
                        Call ClearGrid()
                        filename = .GetDlgfile().FileName
                        Call LoadCsvIntoGrid(filename)
                    End If
                Case 2
                    .GetSaveFileDialog1().DefaultExt = ResourceStrings.cpn(133209082)
                    .GetSaveFileDialog1().Filter = ResourceStrings.cpn(133209007)
                    If .GetSaveFileDialog1().ShowDialog() = DialogResult.OK Then
                        savename = .GetSaveFileDialog1().FileName
                        ' Makes sure the file exists: Create makes an empty file, while Append
                        ' opens an existing one without changing it, and both streams close at
                        ' once. The StreamWriter below opens the path without appending, so an
                        ' existing file's contents are replaced.
                        If Not FileIO.FileSystem.FileExists(.GetSaveFileDialog1().FileName) Then
                            fs1 = New FileStream(.GetSaveFileDialog1().FileName, FileMode.Create)
                            fs1.Close()
                        Else
                            fs2 = New FileStream(.GetSaveFileDialog1().FileName, FileMode.Append)
                            fs2.Close()
                        End If
                        sw = New StreamWriter(savename)
                        str1 = String.Empty
                        If .GetGridView().ColumnHeadersVisible Then
                            For k = 0 To .GetGridView().Columns.Count - 1
                                ' Appends a separator taken from the resources after each header
                                ' text.
                                str1 = str1 & .GetGridView().Columns(k).HeaderText & ResourceStrings.cpn(133209072)
                            Next k
                            ' Removes the last character, which drops the trailing separator when
                            ' that separator is one character long. With no columns str1 stays
                            ' empty and no header line is written.
                            If Len(str1) > 0 Then
                                str1 = str1.Substring(0, Len(str1) - 1)
                                sw.WriteLine(str1)
                            End If
                        End If
                        str1 = String.Empty
                        ' Writes one line per grid row, using the same separator and trimming as
                        ' the header. The new-row placeholder at the end holds no data and is
                        ' not written.
                        For j = 0 To .GetGridView().Rows.Count - 1
                            If .GetGridView().Rows(j).IsNewRow Then Exit For
                            For k = 0 To .GetGridView().Columns.Count - 1
                                ' VB's & turns a cell whose Value is Nothing into an empty field,
                                ' so blank cells still keep their position between separators.
                                str1 = str1 + (.GetGridView().Item(k, j).Value & ResourceStrings.cpn(133209072))
                            Next k
                            ' The trim expects each row to have at least one column.
                            str1 = str1.Substring(0, Len(str1) - 1)
                            sw.WriteLine(str1)
                            str1 = String.Empty
                        Next j
                        ' Closing flushes the buffered lines to disk.
                        sw.Close()
                    End If
                    .GetSaveFileDialog1().Dispose()
                Case 4
                    ' Each call flips the grid between editable and read-only.
                    If .GetGridView().ReadOnly Then
                        .GetGridView().ReadOnly = False
                    Else
                        .GetGridView().ReadOnly = True
                    End If
                Case 0
                    Call ShowGridForCount()
                Case 3
                    Call ClearGrid()
                Case 5
            End Select
        End With
    End Sub 'RunMenuCommand

    ''' <summary>
    ''' Clears DataSource before Rows.Clear, because a DataGridView refuses to clear rows while it
    ''' is data-bound. Removing the columns as well lets the next load set ColumnCount from its own
    ''' header.
    ''' </summary>
    Public Sub ClearGrid()
        With MainForm.DefInstance
            .GetGridView().DataSource = Nothing
            .GetGridView().Rows.Clear()
            .GetGridView().Columns.Clear()
        End With
    End Sub

    ''' <summary>
    ''' Uses the same clearing order as ClearGrid, then leaves one column with two rows.
    ''' </summary>
    Public Sub ResetGridToSingleColumn()
        '=========================================
        'clear the dataset of the tool fx or regression
        With MainForm.DefInstance
            .GetGridView().DataSource = Nothing
            .GetGridView().Rows.Clear()
            .GetGridView().Columns.Clear()
            .GetGridView().ColumnCount = 1
            .GetGridView().RowCount = 2
        End With
    End Sub

    ''' <summary>
    ''' Uses the same clearing order, then shows the group box and hides the headers. The column
    ''' count comes from GetNumericThree().Value, converted to an integer; for example, 4 gives four
    ''' unnamed columns over two rows.
    ''' </summary>
    Public Sub ShowGridForCount()
        ' ====================================================
        'prepare table
        With MainForm.DefInstance
            .GetGridView().DataSource = Nothing
            .GetGridView().Rows.Clear()
            .GetGridView().Columns.Clear()
            .GetGroupBoxOne().Visible = True
            .GetGridView().ColumnHeadersVisible = False
            .GetGridView().ColumnCount = .GetNumericThree().Value
            .GetGridView().RowCount = 2
        End With
    End Sub
End Module
