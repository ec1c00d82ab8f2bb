''' <summary>
''' Weights each positive number in the first twenty-six text boxes by its own fixed factor and adds
''' the products into one total. The shared default-instance field lets other code reach one live
''' dialog through GetInstance, which builds a new form once the previous one has been disposed. On
''' Submit, the total goes to either a label or a text box on the main window's default instance,
''' chosen by Calculator.IsModeActive. The dialog then closes.
''' </summary>
Friend NotInheritable Class WeightCalculatorForm2
#Region "New Version"
    ''' <summary>
    ''' Holds the form that GetInstance returns; SetInstance may overwrite it, and setting it to
    ''' Nothing makes the next GetInstance build a fresh form.
    ''' </summary>
    Shared m_vb6FormDefInstance As WeightCalculatorForm2
    ''' <summary>
    ''' True only while GetInstance runs the constructor, so New knows to record itself as the
    ''' default instance.
    ''' </summary>
    Shared m_InitializingDefInstance As Boolean
    Public Sub New()
        MyBase.New()
        ' Only the first qualifying instance becomes the default; later constructions leave an
        ' existing default alone.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' If the assembly has no entry point, the lookup throws and the empty Catch leaves
                ' the default unset.
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' A closed modeless form is disposed, so the IsDisposed check makes the next call build a new
    ''' one.
    ''' </summary>
    Public Shared Function GetInstance() As WeightCalculatorForm2
        If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
            m_InitializingDefInstance = True
            m_vb6FormDefInstance = New WeightCalculatorForm2()
            m_InitializingDefInstance = False
        End If
        GetInstance = m_vb6FormDefInstance

    End Function
    Public Shared Sub SetInstance(ByVal Instance As WeightCalculatorForm2)
        m_vb6FormDefInstance = Instance
    End Sub
#End Region
#Region "Controls"
    Private Sub CalculateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculateButton.Click
        ' A conversion error below jumps straight to Err_Renamed, so nothing is written to the
        ' main window and the form is not closed.
        On Error GoTo Err_Renamed
        Dim N27 As Double

        N27 = 0

        ' Val gives 0 for blank or non-numeric text, so blank boxes and zero or negative entries
        ' add nothing. The product converts the whole Text, so an entry such as "2x" passes Val
        ' and then raises the error; 0.5 here adds 0.5 × 16.5 = 8.25.
        If Val(WeightInput0.Text) > 0 Then
            N27 = N27 + WeightInput0.Text * 16.5
        End If
        If Val(WeightInput1.Text) > 0 Then
            N27 = N27 + WeightInput1.Text * 1.98
        End If
        If Val(WeightInput2.Text) > 0 Then
            N27 = N27 + WeightInput2.Text * 5.48
        End If
        If Val(WeightInput3.Text) > 0 Then
            N27 = N27 + WeightInput3.Text * 5.69
        End If
        If Val(WeightInput4.Text) > 0 Then
            N27 = N27 + WeightInput4.Text * 19.5
        End If
        If Val(WeightInput5.Text) > 0 Then
            N27 = N27 + WeightInput5.Text * 17.0
        End If
        If Val(WeightInput6.Text) > 0 Then
            N27 = N27 + WeightInput6.Text * 7.07
        End If
        If Val(WeightInput7.Text) > 0 Then
            N27 = N27 + WeightInput7.Text * 6.7
        End If
        If Val(WeightInput8.Text) > 0 Then
            N27 = N27 + WeightInput8.Text * 2.88
        End If
        If Val(WeightInput9.Text) > 0 Then
            N27 = N27 + WeightInput9.Text * 17.9
        End If
        If Val(WeightInput10.Text) > 0 Then
            N27 = N27 + WeightInput10.Text * 16.6
        End If
        If Val(WeightInput11.Text) > 0 Then
            N27 = N27 + WeightInput11.Text * 20.1
        End If
        If Val(WeightInput12.Text) > 0 Then
            N27 = N27 + WeightInput12.Text * 5.59
        End If
        If Val(WeightInput13.Text) > 0 Then
            N27 = N27 + WeightInput13.Text * 22.8
        End If
        If Val(WeightInput14.Text) > 0 Then
            N27 = N27 + WeightInput14.Text * 37.9
        End If
        If Val(WeightInput15.Text) > 0 Then
            N27 = N27 + WeightInput15.Text * 18.9
        End If
        If Val(WeightInput16.Text) > 0 Then
            N27 = N27 + WeightInput16.Text * 26.9
        End If
        If Val(WeightInput17.Text) > 0 Then
            N27 = N27 + WeightInput17.Text * 35.9
        End If
        If Val(WeightInput18.Text) > 0 Then
            N27 = N27 + WeightInput18.Text * 14.9
        End If
        If Val(WeightInput19.Text) > 0 Then
            N27 = N27 + WeightInput19.Text * 12.7
        End If
        If Val(WeightInput20.Text) > 0 Then
            N27 = N27 + WeightInput20.Text * 114.8
        End If
        If Val(WeightInput21.Text) > 0 Then
            N27 = N27 + WeightInput21.Text * 69.7
        End If
        If Val(WeightInput22.Text) > 0 Then
            N27 = N27 + WeightInput22.Text * 37.7
        End If
        If Val(WeightInput23.Text) > 0 Then
            N27 = N27 + WeightInput23.Text * 67.2
        End If
        If Val(WeightInput24.Text) > 0 Then
            N27 = N27 + WeightInput24.Text * 41.1
        End If
        If Val(WeightInput25.Text) > 0 Then
            ' The factor is negative, so a positive entry lowers the total; for example, 0.6
            ' subtracts 12.
            N27 = N27 + WeightInput25.Text * -20.0
        End If
        ' The Double total is converted to text implicitly by the assignment.
        If Calculator.IsModeActive Then
            WindowsApplication4.MainForm.DefInstance.GetLabel27().Text = N27
        Else
            WindowsApplication4.MainForm.DefInstance.GetInitialYValue().Text = N27
        End If
        ' This closes the shared default instance, which is this form only when this form is the
        ' default.
        GetInstance.Close()

' A failed conversion in the sum lands here.
Err_Renamed:
        ApplicationHelper.ReportError()

    End Sub
#End Region
End Class
