Imports WindowsApplication4

''' <summary>
''' The unit converter on main tab 0, driven through MainForm.DefInstance as the program
''' starts it (Calculator.ArrangeLayout builds the topics tree and selects the default topic).
''' </summary>
Public Class UnitConverterTests
    Implements IDisposable

    ' The converter is set up before the form is shown, and the shown form is disposed after each
    ' test (DefInstance then makes a new one), so no test meets a form left in another mode.
    Private Shared Function StartConverter() As MainForm
        Dim f As MainForm = MainForm.DefInstance
        Calculator.ArrangeLayout()
        f.Show()
        Return f
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        MainForm.DefInstance.Dispose()
    End Sub

    <Fact>
    Public Sub TopicRadioButtonConvertsAndDirectionBoxSwapsIt()
        Dim f As MainForm = StartConverter()
        f.treeView1.SelectedNode = f.treeView1.Nodes(0).Nodes(7)
        Assert.True(f.radioButton14.Visible)
        Assert.Equal(ResourceStrings.cpn(133202001), f.radioButton14.Text)

        f.txtunitinput.Text = "2"
        f.radioButton14.PerformClick()
        Assert.Equal(Format(200.0, Calculator.NumberFormat), f.label3.Text)
        Assert.Equal(CStr(100), f.Label4.Text)

        ' Ticking the direction box moves the unit text from Label6 to Label5 at once, and back.
        f.checkBox1.Checked = True
        Assert.Equal(f.GetLabelEleven().Text, f.Label5.Text)
        Assert.Equal(String.Empty, f.Label6.Text)
        f.radioButton14.PerformClick()
        Assert.Equal(Format(0.02, Calculator.NumberFormat), f.label3.Text)
        f.checkBox1.Checked = False
        Assert.Equal(String.Empty, f.Label5.Text)
        Assert.Equal(f.GetLabelEleven().Text, f.Label6.Text)
    End Sub

    <Fact>
    Public Sub TemperatureToKelvinAddsTheOffsets()
        Dim f As MainForm = StartConverter()
        f.treeView1.SelectedNode = f.treeView1.Nodes(2).Nodes(2)
        Assert.True(f.GetSelectionBox().Visible)

        f.GetSelectionBox().Text = ResourceStrings.cpn(133217102)
        f.txtunitinput.Text = "100"
        f.radioButton1.PerformClick()
        Assert.Equal(373.15, CDbl(f.label3.Text), 6)

        f.GetSelectionBox().Text = ResourceStrings.cpn(133217088)
        f.txtunitinput.Text = "32"
        f.radioButton1.PerformClick()
        Assert.Equal(273.15, CDbl(f.label3.Text), 6)
    End Sub

    <Fact>
    Public Sub NonNumericEntryGivesTheMessageAndResetsTheBox()
        Dim f As MainForm = StartConverter()
        f.treeView1.SelectedNode = f.treeView1.Nodes(0).Nodes(7)
        Dim titles = MessageBoxes.Closed(Sub()
                                             f.txtunitinput.Text = "abc"
                                             f.radioButton14.PerformClick()
                                         End Sub)
        Assert.Contains(ResourceStrings.cpn(133250040), titles)
        Assert.Equal("1", f.txtunitinput.Text)
        Assert.Equal(Format(100.0, Calculator.NumberFormat), f.label3.Text)
    End Sub

End Class
