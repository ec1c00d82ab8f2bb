Namespace My.Resources

    ''' <summary>
    ''' The project's own texts from Resources.resx, read by name.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("WindowsApplication4.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _mb_comp_header() As String
            Get
                Return ResourceManager.GetString("_mb_comp_header")
            End Get
        End Property

        Friend ReadOnly Property _mb_comp_header1() As String
            Get
                Return ResourceManager.GetString("_mb_comp_header1")
            End Get
        End Property

        Friend ReadOnly Property _mb_row_name() As String
            Get
                Return ResourceManager.GetString("_mb_row_name")
            End Get
        End Property

        Friend ReadOnly Property _mb_row_name1() As String
            Get
                Return ResourceManager.GetString("_mb_row_name1")
            End Get
        End Property

        Friend ReadOnly Property _mb_row_name2() As String
            Get
                Return ResourceManager.GetString("_mb_row_name2")
            End Get
        End Property

        Friend ReadOnly Property _mb_row_name_0() As String
            Get
                Return ResourceManager.GetString("_mb_row_name_0")
            End Get
        End Property

        Friend ReadOnly Property _mb_row_name_1() As String
            Get
                Return ResourceManager.GetString("_mb_row_name_1")
            End Get
        End Property

        Friend ReadOnly Property _mb_row_name_2() As String
            Get
                Return ResourceManager.GetString("_mb_row_name_2")
            End Get
        End Property

        Friend ReadOnly Property _msgbox_text_0105() As String
            Get
                Return ResourceManager.GetString("_msgbox_text_0105")
            End Get
        End Property

        Friend ReadOnly Property _msgbox_text_0106() As String
            Get
                Return ResourceManager.GetString("_msgbox_text_0106")
            End Get
        End Property

        Friend ReadOnly Property _msgbox_text_0107() As String
            Get
                Return ResourceManager.GetString("_msgbox_text_0107")
            End Get
        End Property

        Friend ReadOnly Property _msgbox_text_0108() As String
            Get
                Return ResourceManager.GetString("_msgbox_text_0108")
            End Get
        End Property

    End Module

End Namespace
