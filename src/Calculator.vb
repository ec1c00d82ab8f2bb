Imports ZedGraph

Partial Module Calculator
#Region "Declarations"

    ''' <summary>
    ''' Holds pi to eleven decimal places, as the trailing note says. It is a Public field that can
    ''' be changed, so any code in the program can overwrite it, and later readers then get the new
    ''' value instead of pi.
    ''' </summary>
    Public ElasticModulus As Double = 3.14159265359         'pi

    ''' <summary>
    ''' An upper bound of 23 gives 24 elements, indexed 0 to 23, and all of them start at 0. Using
    ''' index 24 or a negative index raises IndexOutOfRangeException at run time.
    ''' </summary>
    Public _valueBuffer(23) As Double
    ''' <summary>
    ''' Upper bounds of (1, 1) make each of these arrays 2 by 2, which is four values with both
    ''' indexes running from 0 to 1. The three arrays are separate storage, so writing to one never
    ''' changes another.
    ''' </summary>
    Public FStreamValues(1, 1) As Double
    Public PStreamValues(1, 1) As Double
    Public _transformMatrix3(1, 1) As Double

    ''' <summary>
    ''' Module-level private state shared by every part of Calculator. Values last for the whole run
    ''' and carry over between calls. Strings start as Nothing and numbers start at 0, so code that
    ''' reads one before anything has written it gets those defaults.
    ''' </summary>
    Private _currentStatus As String
    Private DimensionA As Double
    Private DimensionB As Double
    Private DimensionC As Double
    Private DimensionD As Double
    Private DimensionE As Double
    Private ThirdParameter As Double
    Private _calcValue7 As Double
    Private _calcValue8 As Double
    Private _calcValue9 As Double
    Private _calcValue10 As Double
    Private _calcValue11 As Double
    Private _lastResult As Double
    Private SecondResult As Double
    Private _calcValue14 As Double
    Private _calcValue15 As Double
    Private _calcValue16 As Double
    Private _calcValue17 As Double
    Private _calcValue18 As Double
    Public IsModeActive As Boolean

    ''' <summary>
    ''' Counters and sizes typed Short, with a range of -32768 to 32767. Arithmetic that goes past
    ''' that range raises OverflowException instead of wrapping around, because Visual Basic checks
    ''' integer overflow by default.
    ''' </summary>
    Public SecondTableRows As Short
    Public SecondTableColumns As Short
    Public ThirdTableRows As Short
    Public ThirdTableColumns As Short
    Public FirstTableColumns As Short
    Public FirstTableRows As Short
    Public RecordIndex As Short = 2
    Public CurrentColumnIndex As Short = 2
    Public EnteredRows As Short = 1
    Public StreamNumber As Short = 1
    Public ComponentsLeft As Short
    Public NameColumn As Short
    Public EntryCount As Short
    Public PhaseChangesLeft As Short
    Public PhaseChangeCount As Short = 1
    Public ShortValue16 As Short
    Public ShortValue17 As Short
    Public ShortValue18 As Short
    Public ShortValue19 As Short
    Public ShortValue20 As Short
    Public HeadersWritten As Short

    ''' <summary>
    ''' Double working values that start at 0. A division by one of them while it is still 0 gives
    ''' Infinity or NaN instead of an exception, so a value that was never set passes silently into
    ''' later results.
    ''' </summary>
    Private PartialValue As Double
    Private _storedValue2 As Double
    Private CurrentValue As Double
    Private SubtotalP As Double
    Private CumulativeRatio As Double
    Private CumulativeValue As Double
    Private SumColumnSix As Double
    Private RunningTotal As Double
    Private PercentValue As Double
    Private SumColumnTwo As Double
    Private RatioValue As Double
    Private ItemAmount As Double
    Private SumColumnEight As Double
    Private QuantityValue As Double
    Private SumColumnThree As Double
    Private RowAmount As Double
    Private GrandAmount As Double
    Private SumColumnFive As Double

    Public ResultScale As Double
    Public ResultOffset As Double
    ''' <summary>
    ''' Byte allows only 0 to 255. Assigning a negative number or anything above 255 raises
    ''' OverflowException, so a caller that derives a digit count must keep it inside that range.
    ''' </summary>
    Public DecimalPlaces As Byte
    Public Tolerance As Double
    Public SelectedLevel As Short
    Public IsSolved As Boolean
    ''' <summary>
    ''' The explicit False is the same as the Boolean default. The field is Public, so any form can
    ''' set it, and every reader sees the last value written.
    ''' </summary>
    Public HasValue As Boolean = False
    Public CalcMode As Short
    Public AttemptCount As Short
    Public LabelText1 As String
    Public DisplayText As String
    Public LabelText3 As String
    ''' <summary>
    ''' Initializers like this one run once, in the module's shared initialization, the first time
    ''' any member of Calculator is used. If the cpn call throws at that point, the failure surfaces
    ''' as a TypeInitializationException, and every member of the module becomes unusable for the
    ''' rest of the run.
    ''' </summary>
    Private LastFilledText As String = ResourceStrings.cpn(133184044)
    Private ResultLabel As String
    Private SymbolOne As String
    Private SymbolTwo As String
    Private ResultPrimary As Double
    Private ResultSecondary As Double
    Private ResultTertiary As Double
    Public NumberFormat As String
    ''' <summary>
    ''' Filled once from the same resource lookup during module initialization. Because the field is
    ''' Public, any form can replace the text afterwards, and the replacement is what later readers
    ''' get.
    ''' </summary>
    Public _footerText As String = ResourceStrings.cpn(133180182)
    ''' <summary>
    ''' CStr(Now) is taken once, when the module is first used, not each time the field is read. It
    ''' is formatted with the current culture's date and time patterns, so the text varies from
    ''' machine to machine and cannot be parsed back reliably under a different culture.
    ''' </summary>
    Public _startTimestamp As String = CStr(Now)

    Public ItemText1 As String
    Public ItemText2 As String
    Public ItemText3 As String
    Public ItemText4 As String
    Public ItemText5 As String
    Public ItemText6 As String
    Public ItemText7 As String
    Public ItemText8 As String
    Public ItemText9 As String
    Public ItemText10 As String
    Public ItemText11 As String
    Public ItemText12 As String
    Public ItemText13 As String
    Public ItemText14 As String
    Public ItemText15 As String
    Public ItemText16 As String
    Public ItemText17 As String
    ''' <summary>
    ''' Declared with no size, so it stays Nothing until a ReDim or an assignment gives it storage.
    ''' Indexing it or reading its Length before then raises NullReferenceException.
    ''' </summary>
    Private _textItems() As String
    ''' <summary>
    ''' Step position and step total, both Short and both starting at 0. Together they are the only
    ''' step-tracking state declared in this module.
    ''' </summary>
    Private _currentStep As Short
    Private _totalSteps As Short

#End Region

#Region "Function Declarations"

    ''' <summary>
    ''' Binds to the ANSI WinHelp entry point in user32. A Declare statement with no Unicode or Auto
    ''' modifier marshals lpHelpFile as an ANSI string, and every numeric argument crosses as a
    ''' 32-bit integer, including the window handle.
    ''' </summary>
    Public Declare Function WinHelpA Lib "user32" (ByVal hwnd As Integer, ByVal lpHelpFile As String, ByVal wCommand As Integer,
        ByVal dwData As Integer) As Integer

    ''' <summary>
    ''' Binds to the GDI LineTo function, which draws from the device context's current position to
    ''' (x, y) and then makes (x, y) the new current position. It returns nonzero on success and
    ''' zero on failure. The hdc argument is passed as a 32-bit integer.
    ''' </summary>
    Public Declare Function LineTo Lib "GDI32" (ByVal hdc As Integer, ByVal x As Integer, ByVal y As Integer) As Integer

#End Region

#Region "Tree Initialization"

    ''' <summary>
    ''' Receives the Integer index that TreeNodeCollection.Add returns for each new root. The same
    ''' field is reused for every root, so after either build it holds the index of the last root
    ''' that was added.
    ''' </summary>
    Private _lastNodeIndex As Integer

    'declare a Node object for this procedure
    Private _firstGroupNode As TreeNode
    ''' <summary>
    ''' Each rebuild replaces these references. After Nodes.Clear, the TreeNode objects from the
    ''' previous build are detached from the view, so a reference kept from an earlier build points
    ''' at a node that is no longer shown.
    ''' </summary>
    Private _secondGroupNode As TreeNode
    Private _categoryNode As TreeNode
    Private _sectionNode4 As TreeNode
    Private _sectionNode5 As TreeNode
    Private _sectionNode6 As TreeNode
    Private _sectionNode7 As TreeNode
    Private _sectionNode8 As TreeNode
    Private _sectionNode9 As TreeNode
    Private _sectionNode10 As TreeNode
    Private _sectionNode11 As TreeNode
    Private _sectionNode12 As TreeNode
    Private _sectionNode13 As TreeNode
    Private _sectionNode14 As TreeNode
    Private _sectionNode15 As TreeNode
    Private _sectionNode16 As TreeNode
    Private _sectionNode17 As TreeNode
    Private _sectionNode18 As TreeNode
    Private _sectionNode19 As TreeNode
    Private _sectionNode20 As TreeNode
    Private _sectionNode21 As TreeNode
    Private _sectionNode22 As TreeNode
    Private _sectionNode23 As TreeNode
    Private _sectionNode24 As TreeNode
    Private _sectionNode25 As TreeNode
    Private _sectionNode26 As TreeNode
    Private _sectionNode27 As TreeNode
    Private _sectionNode28 As TreeNode
    Private _sectionNode29 As TreeNode
    Private _sectionNode30 As TreeNode
    Private _sectionNode31 As TreeNode
    Private _sectionNode32 As TreeNode

#End Region

#Region "Flags"
    'PreviewFlags
    Public UseDegrees As Boolean = True
    ''' <summary>
    ''' Defaults are degrees on, inverse off and hyperbolic off. These are Public module fields, so
    ''' a change made by any form lasts until something sets them again.
    ''' </summary>
    Public IsInverse As Boolean = False
    Public IsHyperbolic As Boolean = False
#End Region

#Region "Graph Declarations"
    ''' <summary>
    ''' Filled from the resource lookup during module initialization, so the first access to
    ''' Calculator fixes the starting value. After that, any code can assign a different string.
    ''' </summary>
    Public CurrentFunction As String = ResourceStrings.cpn(133181737)
    ''' <summary>
    ''' A single PointPairList is created when the module initializes and shared for the whole run.
    ''' Nothing in this module clears it, so points added to it build up until some code calls Clear
    ''' or replaces the list.
    ''' </summary>
    Public _graphPoints As New ZedGraph.PointPairList()
#End Region

#Region "subs"

    ''' <summary>
    ''' Rebuilds the topic tree from scratch with three roots holding 13, 51 and 7 leaf entries.
    ''' Every caption comes from ResourceStrings.cpn. The first root gets image index 2, and the
    ''' other two roots get image index 1.
    ''' </summary>
    Public Sub BuildMainTree()

        ' Runs before any control is changed, so the visibility and tree contents set below take
        ' precedence over whatever it leaves behind.
        ResetMainForm()
        MainForm.DefInstance.GetImpan().Visible = True
        MainForm.DefInstance.treeView1.Visible = True
        ' Clearing before adding is what makes repeated calls safe. Without it, each call would
        ' append another full copy of every root and leaf.
        MainForm.DefInstance.treeView1.Nodes.Clear()
        MainForm.DefInstance.treeView1.Refresh()

        'add element to the root
        With MainForm.DefInstance.treeView1

            .Visible = True

            .Nodes.Clear()
            .Refresh()

            'add first node
            _lastNodeIndex = .Nodes.Add(
              New TreeNode(ResourceStrings.cpn(133208476), 2, 2))
            ' Reading the node back through the returned index gives the TreeNode held in the
            ' collection. That is why children added through _firstGroupNode appear under the
            ' first root in the view.
            _firstGroupNode = .Nodes(_lastNodeIndex)

            ' Only the root constructors pass image indexes, so each child shows the TreeView's
            ' default image. A child's Index follows insertion order: these 13 entries take Index
            ' 0 to 12, and adding a line in the middle renumbers every later sibling.
            _firstGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133208505)))
            _firstGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133208481)))
            _firstGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133208525)))
            _firstGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133208567)))
            _firstGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133208545)))
            _firstGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133208075)))
            _firstGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133208117)))
            _firstGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133208153)))
            _firstGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133213103)))
            _firstGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133213124)))
            _firstGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133212694)))
            _firstGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133212712)))
            _firstGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133212797)))

            'add the second node
            _lastNodeIndex = .Nodes.Add(
                New TreeNode(ResourceStrings.cpn(133208135), 1, 1))
            _secondGroupNode = .Nodes(_lastNodeIndex)

            ' The second root's 51 entries are numbered Index 0 to 50 in the order they are added
            ' here. Moving, inserting or removing a line shifts the Index of every entry below it.
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133208182)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133208166)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133208215)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133208248)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133208276)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133208302)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133228304)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133228336)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133228373)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133228406)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133228440)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133228470)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133216205)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133215750)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133215828)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133215892)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133214945)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133214930)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133214855)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133214786)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133214720)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133215173)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133215162)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133215089)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133215012)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133215004)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133215443)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133215366)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133215359)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133215236)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133215681)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133215617)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133215606)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133215531)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133215516)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133215955)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133212890)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133212814)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133214507)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133214571)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133214633)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133214695)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133214266)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133214321)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133214376)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133214435)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133218120)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133218225)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133217814)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133217919)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133217956)))

            'add the third node
            _lastNodeIndex = .Nodes.Add(
                New TreeNode(ResourceStrings.cpn(133211794), 1, 1))
            _categoryNode = .Nodes(_lastNodeIndex)

            ' The third root gets 7 entries, numbered Index 0 to 6. The root was added with image
            ' index 1, which matches the second root and not the first.
            _categoryNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133207804)))
            _categoryNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133228506)))
            _categoryNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133228492)))
            _categoryNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133228543)))
            _categoryNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133228518)))
            _categoryNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133228053)))
            _categoryNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133228033)))
        End With

        ' A final Refresh redraws the tree after every node has been added, so the finished tree
        ' appears in one repaint instead of in partial states.
        MainForm.DefInstance.treeView1.Refresh()
    End Sub

    ''' <summary>
    ''' Builds the results tree with six roots holding 4, 16, 3, 4, 12 and 3 leaves, 42 leaves in
    ''' all. It then puts the ten input boxes and the instruction text back to their starting state.
    ''' Unlike BuildMainTree, it does not make GetImpan visible.
    ''' </summary>
    Public Sub BuildResultsTree()

        ResetMainForm()

        With MainForm.DefInstance.treeView1

            .Visible = True
            .Nodes.Clear()
            .Refresh()

            'add first node
            _lastNodeIndex = .Nodes.Add(
              New TreeNode(ResourceStrings.cpn(133228076), 2, 2))
            ' Same pattern as BuildMainTree: the first root passes image index 2, and each later
            ' root passes 1, for both the normal and the selected image.
            _firstGroupNode = .Nodes(_lastNodeIndex)

            _firstGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133228067)))
            _firstGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133228146)))
            _firstGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133228222)))
            _firstGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133228246)))

            'add the second node
            _lastNodeIndex = .Nodes.Add(
                New TreeNode(ResourceStrings.cpn(133228225), 1, 1))
            _secondGroupNode = .Nodes(_lastNodeIndex)

            ' The 16 entries take Index 0 to 15 in the order they appear here, and that Index is
            ' what distinguishes siblings within this root.
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133228276)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133227799)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133227837)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133227852)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133227931)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133227906)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133227945)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133227987)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133228029)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133227545)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133227572)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133227605)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133227631)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133227659)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133227685)))
            _secondGroupNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133227772)))

            'add the third node
            _lastNodeIndex = .Nodes.Add(
              New TreeNode(ResourceStrings.cpn(133227746), 1, 1))
            _categoryNode = .Nodes(_lastNodeIndex)

            _categoryNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133227282)))
            _categoryNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133227317)))
            _categoryNode.Nodes.Add(New TreeNode(ResourceStrings.cpn(133227343)))

            'add the fourth node
            _lastNodeIndex = .Nodes.Add(
                New TreeNode(ResourceStrings.cpn(133227391), 1, 1))
            ' Roots four to six follow the same steps as the first three. Add returns an index,
            ' the node is read back through that index, and its children are then appended in
            ' order.
            _sectionNode4 = .Nodes(_lastNodeIndex)

            _sectionNode4.Nodes.Add(New TreeNode(ResourceStrings.cpn(133227369)))
            _sectionNode4.Nodes.Add(New TreeNode(ResourceStrings.cpn(133227448)))
            _sectionNode4.Nodes.Add(New TreeNode(ResourceStrings.cpn(133227480)))
            _sectionNode4.Nodes.Add(New TreeNode(ResourceStrings.cpn(133227504)))

            'add the fifth node
            _lastNodeIndex = .Nodes.Add(
               New TreeNode(ResourceStrings.cpn(133227026), 1, 1))
            _sectionNode5 = .Nodes(_lastNodeIndex)

            ' The fifth root has 12 children, Index 0 to 11. This is the largest group in the
            ' results tree after the second root's 16.
            _sectionNode5.Nodes.Add(New TreeNode(ResourceStrings.cpn(133227067)))
            _sectionNode5.Nodes.Add(New TreeNode(ResourceStrings.cpn(133227046)))
            _sectionNode5.Nodes.Add(New TreeNode(ResourceStrings.cpn(133227091)))
            _sectionNode5.Nodes.Add(New TreeNode(ResourceStrings.cpn(133227132)))
            _sectionNode5.Nodes.Add(New TreeNode(ResourceStrings.cpn(133227106)))
            _sectionNode5.Nodes.Add(New TreeNode(ResourceStrings.cpn(133227139)))
            _sectionNode5.Nodes.Add(New TreeNode(ResourceStrings.cpn(133227171)))
            _sectionNode5.Nodes.Add(New TreeNode(ResourceStrings.cpn(133227252)))
            _sectionNode5.Nodes.Add(New TreeNode(ResourceStrings.cpn(133226778)))
            _sectionNode5.Nodes.Add(New TreeNode(ResourceStrings.cpn(133226804)))
            _sectionNode5.Nodes.Add(New TreeNode(ResourceStrings.cpn(133226823)))
            _sectionNode5.Nodes.Add(New TreeNode(ResourceStrings.cpn(133226911)))

            'add sixth node
            _lastNodeIndex = .Nodes.Add(
            New TreeNode(ResourceStrings.cpn(133226923), 1, 1))
            _sectionNode6 = .Nodes(_lastNodeIndex)

            _sectionNode6.Nodes.Add(New TreeNode(ResourceStrings.cpn(133226958)))
            _sectionNode6.Nodes.Add(New TreeNode(ResourceStrings.cpn(133226982)))
            _sectionNode6.Nodes.Add(New TreeNode(ResourceStrings.cpn(133226556)))
        End With

        MainForm.DefInstance.treeView1.Refresh()

        'initialize for first time
        With MainForm.DefInstance
            ' Each box gets CStr(0), which is the text "0" under any culture. Every box therefore
            ' starts as a parseable number and not as empty text, whatever values were left from a
            ' previous topic.
            .GetInputBox10().Text = CStr(0)
            .GetInputBox09().Text = CStr(0)
            .GetInputBox01().Text = CStr(0)
            .GetInputBox02().Text = CStr(0)
            .GetInputBox03().Text = CStr(0)
            .GetInputBox04().Text = CStr(0)
            .GetInputBox05().Text = CStr(0)
            .GetInputBox06().Text = CStr(0)
            .GetInputBox07().Text = CStr(0)
            .GetInputBox08().Text = CStr(0)
            ' Called with 8 and an empty string, after the input boxes have been reset and before
            ' the instruction box is cleared.
            SetHelpText(8, String.Empty)
            ' ResetText puts the control's Text back to its default, which clears the instructions
            ' left by the previously selected topic.
            .GetRtxtInstr().ResetText()
        End With
    End Sub

    ''' <summary>
    ''' Shows and enables the equation panel's labels, ten input boxes, the action button and the
    ''' preview picture, while keeping Picture1, PanelTwo and the plot panel hidden. Visible and
    ''' Enabled are both set for each control, because HideEquationControls clears both of them.
    ''' </summary>
    Private Sub ShowEquationControls()
        With MainForm.DefInstance
            .GetPicture1().Visible = False
            .panel_equations.Visible = True
            .GetPanelTwo().Visible = False
            .GetPlotPanel().Visible = False
            ' Each control gets its Visible and Enabled settings in a pair. A control added to
            ' this list must also be added to HideEquationControls, or it will stay shown or
            ' hidden out of step with the rest of the panel.
            .GetLabel102().Visible = True
            .GetLabel102().Enabled = True
            .GetLabel01().Visible = True
            .GetLabel01().Enabled = True
            .GetLabel02().Visible = True
            .GetLabel02().Enabled = True
            .GetLabel03().Visible = True
            .GetLabel03().Enabled = True
            .GetLabel04().Visible = True
            .GetLabel04().Enabled = True
            .GetLabel052().Visible = True
            .GetLabel052().Enabled = True
            .GetLabel06().Visible = True
            .GetLabel06().Enabled = True
            .GetLabel072().Visible = True
            .GetLabel072().Enabled = True
            .GetLabel082().Visible = True
            .GetLabel082().Enabled = True
            .GetLabel09().Visible = True
            .GetLabel09().Enabled = True
            .GetInputBox10().Visible = True
            .GetInputBox10().Enabled = True
            .GetInputBox01().Visible = True
            .GetInputBox01().Enabled = True
            .GetInputBox02().Visible = True
            .GetInputBox02().Enabled = True
            .GetInputBox03().Visible = True
            .GetInputBox03().Enabled = True
            .GetInputBox04().Visible = True
            .GetInputBox04().Enabled = True
            .GetInputBox05().Visible = True
            .GetInputBox05().Enabled = True
            .GetInputBox06().Visible = True
            .GetInputBox06().Enabled = True
            .GetInputBox07().Visible = True
            .GetInputBox07().Enabled = True
            .GetInputBox08().Visible = True
            .GetInputBox08().Enabled = True
            .GetInputBox09().Visible = True
            .GetInputBox09().Enabled = True
            .GetActionButton01().Visible = True
            .GetActionButton01().Enabled = True
            .GetPreviewPicture().Visible = True
            .GetPreviewPicture().Enabled = True
            .GetActionButton01().Visible = True
            .GetActionButton01().Enabled = True
        End With
    End Sub

    ''' <summary>
    ''' Hides the answer labels on the solutions form: the first one, Answer2 to Answer7, and
    ''' AnswerPrs7 to AnswerPrs13. Only Visible is changed, so each label's Enabled state and text
    ''' remain as they were.
    ''' </summary>
    Private Sub HideSolutionLabels()
        With frmsolutions.DefInstance
            .lab_ans_1.Visible = False
            .GetAnswer2Label().Visible = False
            .GetAnswer3Label().Visible = False
            .GetAnswer4Label().Visible = False
            .GetAnswer5Label().Visible = False
            .GetAnswer6Label().Visible = False
            .GetAnswer7Label().Visible = False
            .GetAnswerPrs7Label().Visible = False
            .GetAnswerPrs8Label().Visible = False
            .GetAnswerPrs9Label().Visible = False
            .GetAnswerPrs10Label().Visible = False
            .GetAnswerPrs11Label().Visible = False
            .GetAnswerPrs12Label().Visible = False
            .GetAnswerPrs13Label().Visible = False
        End With
    End Sub

    ''' <summary>
    ''' Mirror of ShowEquationControls. It hides and disables the same labels, input boxes, button
    ''' and preview picture. It also hides panel_equations, PanelOne and GroupBox01.
    ''' </summary>
    Private Sub HideEquationControls()
        With MainForm.DefInstance
            .GetPicture1().Visible = False
            .panel_equations.Visible = False
            .GetPanelTwo().Visible = False
            .GetPlotPanel().Visible = False
            .GetPanelOne().Visible = False
            ' GroupBox01 and PanelOne are hidden here, but ShowEquationControls never makes them
            ' visible again. After a hide followed by a show, they stay hidden.
            .GetGroupBox01().Visible = False
            .GetPanelOne().Visible = False
            .GetLabel102().Visible = False
            .GetLabel102().Enabled = False
            .GetLabel01().Visible = False
            .GetLabel01().Enabled = False
            .GetLabel02().Visible = False
            .GetLabel02().Enabled = False
            .GetLabel03().Visible = False
            .GetLabel03().Enabled = False
            .GetLabel04().Visible = False
            .GetLabel04().Enabled = False
            .GetLabel052().Visible = False
            .GetLabel052().Enabled = False
            .GetLabel06().Visible = False
            .GetLabel06().Enabled = False
            .GetLabel072().Visible = False
            .GetLabel072().Enabled = False
            .GetLabel082().Visible = False
            .GetLabel082().Enabled = False
            .GetLabel09().Visible = False
            .GetLabel09().Enabled = False
            .GetInputBox10().Visible = False
            .GetInputBox10().Enabled = False
            .GetInputBox01().Visible = False
            .GetInputBox01().Enabled = False
            .GetInputBox02().Visible = False
            .GetInputBox02().Enabled = False
            .GetInputBox03().Visible = False
            .GetInputBox03().Enabled = False
            .GetInputBox04().Visible = False
            .GetInputBox04().Enabled = False
            .GetInputBox05().Visible = False
            .GetInputBox05().Enabled = False
            .GetInputBox06().Visible = False
            .GetInputBox06().Enabled = False
            .GetInputBox07().Visible = False
            .GetInputBox07().Enabled = False
            .GetInputBox08().Visible = False
            .GetInputBox08().Enabled = False
            .GetInputBox09().Visible = False
            .GetInputBox09().Enabled = False
            .GetActionButton01().Visible = False
            .GetActionButton01().Enabled = False
            .GetPreviewPicture().Visible = False
            .GetPreviewPicture().Enabled = False
            .GetActionButton01().Visible = False
            .GetActionButton01().Enabled = False
        End With
    End Sub

    ''' <summary>
    ''' Hides and disables every unit-conversion control, in the same order that ShowUnitControls
    ''' makes them visible and enabled. The two lists must be kept in step, or a control will be
    ''' left in the wrong state when the user switches panels.
    ''' </summary>
    Private Sub HideUnitControls()
        ' ---   Hides thes items if Units is selected
        With MainForm.DefInstance
            .GetPicture1().Visible = False
            .panel_units.Visible = False
            .groupBox1.Visible = False
            .groupBox1.Enabled = False
            .label1.Visible = False
            .label1.Enabled = False
            .label2.Visible = False
            .label2.Enabled = False
            .label3.Visible = False
            .label3.Enabled = False
            .Label4.Visible = False
            .Label4.Enabled = False
            .Label5.Visible = False
            .Label5.Enabled = False
            .Label6.Visible = False
            .Label6.Enabled = False
            .checkBox1.Visible = False
            .checkBox1.Enabled = False
            .GetSelectionBox().Visible = False
            .GetSelectionBox().Enabled = False
            .labunitresult.Visible = False
            .labunitresult.Enabled = False
            .txtunitinput.Visible = False
            .txtunitinput.Enabled = False
            ' Only Visible is changed for this label. Its Enabled state is never touched by either
            ' unit method.
            .GetLabTimetemp().Visible = False
        End With
    End Sub

    ''' <summary>
    ''' Makes panel_units and its group box, labels, check box, selection box, input box and result
    ''' label visible and enabled. It leaves Picture1 hidden, so the unit panel appears on its own
    ''' in that area.
    ''' </summary>
    Private Sub ShowUnitControls()
        ' ---    Shows these items when selected by user
        With MainForm.DefInstance
            .GetPicture1().Visible = False
            .panel_units.Visible = True
            .groupBox1.Visible = True
            .groupBox1.Enabled = True
            .label1.Visible = True
            .label1.Enabled = True
            .label2.Visible = True
            .label2.Enabled = True
            .label3.Visible = True
            .label3.Enabled = True
            .Label4.Visible = True
            .Label4.Enabled = True
            .Label5.Visible = True
            .Label5.Enabled = True
            .Label6.Visible = True
            .Label6.Enabled = True
            .checkBox1.Visible = True
            .checkBox1.Enabled = True
            ' The selection box and the unit input box are enabled here as well as made visible,
            ' because HideUnitControls disables them. Showing them without enabling them would
            ' leave the user unable to enter or choose anything.
            .GetSelectionBox().Visible = True
            .GetSelectionBox().Enabled = True
            .labunitresult.Visible = True
            .labunitresult.Enabled = True
            .txtunitinput.Visible = True
            .txtunitinput.Enabled = True
            .GetLabTimetemp().Visible = True
        End With
    End Sub
#End Region

End Module
