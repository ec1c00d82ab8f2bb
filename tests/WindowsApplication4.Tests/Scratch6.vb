Imports WindowsApplication4
Public Class Scratch6
    <Fact>
    Public Sub Dbg()
        Dim form As MainForm = MainForm.DefInstance
        Dim mi As MenuItem = Nothing
        For Each a As MenuItem In form.Menu.MenuItems
            For Each b As MenuItem In a.MenuItems
                If b.Text = ResourceStrings.cpn(133210566) Then mi = b
            Next
        Next
        Console.WriteLine("menu found: " & (mi IsNot Nothing))
        Dim t As New Timer()
        t.Interval = 100
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   Console.WriteLine("open: " & f.GetType().Name & " modal=" & f.Modal & " text=" & f.Text)
                                   If f.Modal Then f.Close()
                               Next
                           End Sub
        t.Start()
        Try
            mi.PerformClick()
        Catch ex As Exception
            Console.WriteLine("EX " & ex.ToString())
        End Try
        t.Stop()
        Console.WriteLine("LabelText1=" & Calculator.LabelText1 & " nodes=" & form.treeView1.Nodes.Count & " sel=" & If(form.treeView1.SelectedNode Is Nothing, "none", form.treeView1.SelectedNode.Text) & " handle=" & form.treeView1.IsHandleCreated)
        Console.WriteLine("heading=" & form.GetLabEquname().Text & " rtxt=" & form.GetRtxtInstr().Text)
    End Sub
End Class
