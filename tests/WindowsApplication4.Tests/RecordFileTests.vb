' Each test rebuilds the records tree with OpenRecordsTree and then calls RecordFileLoader
' directly. LoadRecordFile fills Combox_dataload from a data file, and LookupRecord writes one
' record's fields and derived values to the main window's labels. The window is
' MainForm.DefInstance and is never disposed here, so its state carries from test to test. The
' data files are recopied with overwrite at the start of each test, which also drops the line the
' mixture test appends.
Imports WindowsApplication4

Public Class RecordFileTests

    ' Opens the records tree as the data-sets menu does, so a node is selected when the combo's
    ' SelectedIndexChanged handler runs. Under the test host Application.StartupPath is the host's
    ' folder, so the data files the build puts next to the program are copied there first.
    Private Function OpenRecordsTree() As MainForm
        ' The folder is created first because File.Copy needs the target directory to exist.
        Dim target As String = IO.Path.Combine(Application.StartupPath, "tools", "datafiles")
        IO.Directory.CreateDirectory(target)
        For Each src As String In IO.Directory.GetFiles(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "tools", "datafiles"))
            IO.File.Copy(src, IO.Path.Combine(target, IO.Path.GetFileName(src)), True)
        Next
        Dim f As MainForm = MainForm.DefInstance
        Calculator.LabelText1 = ResourceStrings.cpn(133210607)
        Calculator.PopulateFullTree(ResourceStrings.cpn(133210136))
        ' The tree raises AfterSelect once its window exists, as it does on the shown form.
        f.treeView1.Handle.ToInt64()
        f.treeView1.SelectedNode = f.treeView1.Nodes(0)
        Return f
    End Function

    <Fact>
    Public Sub ListsAViscosityFileAndLooksUpARecord()
        Dim f As MainForm = OpenRecordsTree()
        RecordFileLoader.LoadRecordFile("Viscosity.dat")
        Assert.Equal(2, f.Combox_dataload.Items.Count)
        Assert.Equal("Ethanol", f.Combox_dataload.Items(1))
        Assert.Equal("Water", f.Combox_dataload.Text)
        ' Label37 and Label28 already hold Water's values: loading filled the combo, and its
        ' change handler looked up the first item.
        Assert.Equal("998.2", f.Label37.Text)
        ' A "-" in the list marks a missing entry in the record.
        Assert.Equal("988.0,983.2,-,971.8,965.3", f.Label28.Text)
        ' The lowercase name still finds Ethanol, so the lookup is expected to ignore case.
        RecordFileLoader.LookupRecord("Viscosity.dat", "ethanol")
        Assert.Equal("789.3", f.Label37.Text)
        Assert.Equal("1.074", f.Label36.Text)
    End Sub

    <Fact>
    Public Sub MixtureLookupReadsWholeRecordsAndComputesFromTheTemperatures()
        Dim f As MainForm = OpenRecordsTree()
        ' Both temperatures are set before loading, because the derived values checked below are
        ' computed from them.
        f.GetTextBox03().Text = "298"
        f.GetText16().Text = "298"
        RecordFileLoader.LoadRecordFile("Mixture.dat")
        Assert.Equal(2, f.Combox_dataload.Items.Count)
        Assert.Equal("Methanol-Water", f.Combox_dataload.Items(1))
        RecordFileLoader.LookupRecord("Mixture.dat", "Methanol-Water")
        Assert.Equal("Liquid", f.GetLabel17().Text)
        ' With T = 298, 1/298 − 1/337.8 ≈ 0.000395, and times −1843 that is ≈ −0.729, so the label
        ' should hold about 0.187, compared to six decimals.
        Assert.Equal(10 ^ (-1843 * (1 / 298 - 1 / 337.8)), CDbl(f.Label28.Text), 6)
        Assert.Equal("273", f.Label23.Text)
        Assert.Equal("337", f.Label7.Text)
        Assert.Equal(ResourceStrings.GetString(133320359), f.GetLabel23().Text)
        ' 3626.55 / (298 − 34.29) ≈ 13.75 and 18.5875 − 13.75 ≈ 4.84, so the expected value is
        ' e^4.84 ≈ 126.
        Assert.Equal(Math.Exp(18.5875 - 3626.55 / (298 - 34.29)), CDbl(f.Label24.Text), 6)

        ' A record missing M and one coefficient of the cubic shows dashes, with no error box.
        IO.File.AppendAllText(IO.Path.Combine(Application.StartupPath, "tools", "datafiles", "Mixture.dat"), "Null-M,Liquid,1,1,0-1,0-1,x,1,1,1,1,-2016,NULL,0.5,0.5,59.3,NULL,-0.001,0.000001,18.9,3803.98,-41.68,0,78" & vbLf)
        Assert.Empty(MessageBoxes.Closed(Sub() RecordFileLoader.LookupRecord("Mixture.dat", "Null-M")))
        ' The NULL fields leave dashes in both labels that depend on them.
        Assert.Equal("-", f.Label28.Text)
        Assert.Equal("-", f.Label25.Text)
    End Sub

    <Fact>
    Public Sub ElementLookupsAddTheirMassesToTheTotal()
        OpenRecordsTree()
        ' Cleared so the total holds only the two lookups below.
        DialogFactory.GetInstance().ResultLabel.Text = ""
        Using closer As New Timer With {.Interval = 100}
            ' Closes MainForm2 whenever it is visible, so a lookup that shows it can return.
            AddHandler closer.Tick, Sub() If MainForm2.GetInstance().Visible Then MainForm2.GetInstance().Close()
            closer.Start()
            RecordFileLoader.LookupRecord("Log.dat", "Hydrogen")
            RecordFileLoader.LookupRecord("Log.dat", "Carbon")
        End Using
        Assert.Equal(13.019, CDbl(DialogFactory.GetInstance().ResultLabel.Text), 6)
    End Sub

    <Fact>
    Public Sub EmptyTemperatureTakesTheDefault()
        Dim f As MainForm = OpenRecordsTree()
        f.GetTextBox03().Text = "298"
        f.GetText16().Text = "298"
        RecordFileLoader.LoadRecordFile("Mixture.dat")
        ' Emptied after loading, so the lookup sees no temperature and writes 298 back.
        f.GetText16().Text = String.Empty
        RecordFileLoader.LookupRecord("Mixture.dat", "Ethanol-Water")
        Assert.Equal("298", f.GetText16().Text)
    End Sub

    <Fact>
    Public Sub MissingFileTakesTheLoadersErrorPath()
        Dim f As MainForm = OpenRecordsTree()
        Dim shown As Integer = 0
        Dim t As New Timer()
        t.Interval = 200
        AddHandler t.Tick, Sub()
                               For Each w As Form In Application.OpenForms
                                   ' Matched by type name, and Exit For closes at most one box per
                                   ' tick.
                                   If w.GetType().Name = "MessageBoxForm" Then
                                       shown += 1
                                       w.Close()
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        RecordFileLoader.LoadRecordFile("NoSuchFile.dat")
        t.Dispose()
        Assert.Equal(1, shown)
        Assert.Equal(0, f.Combox_dataload.Items.Count)
        ' Err.Number 0 shows the loader's error path left no pending Visual Basic error behind.
        Assert.Equal(0, Err.Number)
    End Sub

End Class
