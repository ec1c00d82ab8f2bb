''' <summary>
''' Runs an action while a timer closes every message box it raises, and returns their titles.
''' </summary>
Module MessageBoxes

    Function Closed(ByVal action As Action) As List(Of String)
        Dim titles As New List(Of String)
        Using closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick, Sub()
                                        For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1
                                            Dim box As Form = Application.OpenForms(i)
                                            If box.GetType().FullName.StartsWith("System.Windows.Forms.MessageBox") Then
                                                titles.Add(box.Text)
                                                box.Close()
                                            End If
                                        Next
                                    End Sub
            closer.Start()
            action()
        End Using
        Return titles
    End Function

End Module

''' <summary>
''' Finds the main menu's item that carries a caption, at any depth.
''' </summary>
Module Menus

    Function Leaf(ByVal items As Menu.MenuItemCollection, ByVal caption As String) As MenuItem
        For Each item As MenuItem In items
            If item.Text = caption Then Return item
            Dim found = Leaf(item.MenuItems, caption)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

End Module
