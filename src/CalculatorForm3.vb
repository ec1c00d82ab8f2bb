''' <summary>
''' Collects up to nineteen numeric entries, multiplies each positive one by a fixed weight and sums
''' them, then writes the sum into the main window and closes itself. A single shared default
''' instance is kept. GetDefaultInstance creates it on demand, or the constructor registers itself
''' as that instance, so callers and the button handler all reach the same window. A default that
''' has been disposed is replaced by a new form the next time it is requested.
''' </summary>
Friend NotInheritable Class CalculatorForm3

    Inherits System.Windows.Forms.Form
    '------------------------------------------------------
#Region "Upgrade Support "
    ''' <summary>
    ''' Shared by all callers. The flag below is True only while GetDefaultInstance is constructing
    ''' the form.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As CalculatorForm3
    Private Shared m_InitializingDefInstance As Boolean
    Public Sub New()
        MyBase.New()
        ' Registers itself as the default only if none exists and either GetDefaultInstance is
        ' building it or this type declares the entry point. Reflection failures are ignored so
        ' construction still completes.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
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
    ''' The flag set around New lets the constructor store itself before this method assigns the
    ''' result.
    ''' </summary>
    Public Shared Function GetDefaultInstance() As CalculatorForm3
        If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
            m_InitializingDefInstance = True
            m_vb6FormDefInstance = New CalculatorForm3()
            m_InitializingDefInstance = False
        End If
        GetDefaultInstance = m_vb6FormDefInstance
    End Function

    ''' <summary>
    ''' Passing Nothing makes the next GetDefaultInstance call build a new form.
    ''' </summary>
    Public Shared Sub SetDefaultInstance(ByVal value As CalculatorForm3)
        m_vb6FormDefInstance = value
    End Sub
#End Region

    ''' <summary>
    ''' Fields 0 to 12 add positive weights and fields 14 to 19 add negative weights.
    ''' </summary>
    Private Sub CalculateButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CalculateButton.Click
        On Error GoTo L0
        Dim total As Double = 0
        ' Blank, non-numeric, zero or negative text gives Val 0 or less, so that field is skipped.
        ' For example, "1.5" adds 1.5 × 0.0216 = 0.0324.
        If Val(ValueInput0.Text) > 0 Then
            total += CDbl(ValueInput0.Text) * 0.0216
        End If
        If Val(ValueInput1.Text) > 0 Then
            total += CDbl(ValueInput1.Text) * 0.0246
        End If
        If Val(ValueInput2.Text) > 0 Then
            total += CDbl(ValueInput2.Text) * 0.0156
        End If
        If Val(ValueInput3.Text) > 0 Then
            total += CDbl(ValueInput3.Text) * 0.0162
        End If
        If Val(ValueInput4.Text) > 0 Then
            total += CDbl(ValueInput4.Text) * 0.0105
        End If
        If Val(ValueInput5.Text) > 0 Then
            total += CDbl(ValueInput5.Text) * 0.012
        End If
        If Val(ValueInput6.Text) > 0 Then
            total += CDbl(ValueInput6.Text) * 0.0108
        End If
        If Val(ValueInput7.Text) > 0 Then
            total += CDbl(ValueInput7.Text) * 0.0074
        End If
        If Val(ValueInput8.Text) > 0 Then
            total += CDbl(ValueInput8.Text) * 0.0091
        End If
        If Val(ValueInput9.Text) > 0 Then
            total += CDbl(ValueInput9.Text) * 0.0099
        End If
        If Val(ValueInput10.Text) > 0 Then
            total += CDbl(ValueInput10.Text) * 0.011
        End If
        If Val(ValueInput11.Text) > 0 Then
            total += CDbl(ValueInput11.Text) * 0.012
        End If
        If Val(ValueInput12.Text) > 0 Then
            total += CDbl(ValueInput12.Text) * 0.0083
        End If
        If Val(ValueInput14.Text) > 0 Then
            ' From here the weights are negative: "2" adds 2 × -0.006 = -0.012.
            total += CDbl(ValueInput14.Text) * -0.006
        End If
        If Val(ValueInput15.Text) > 0 Then
            total += CDbl(ValueInput15.Text) * -0.0085
        End If
        If Val(ValueInput16.Text) > 0 Then
            total += CDbl(ValueInput16.Text) * -0.0115
        End If
        If Val(ValueInput17.Text) > 0 Then
            total += CDbl(ValueInput17.Text) * -0.015
        End If
        If Val(ValueInput18.Text) > 0 Then
            total += CDbl(ValueInput18.Text) * -0.03
        End If
        If Val(ValueInput19.Text) > 0 Then
            total += CDbl(ValueInput19.Text) * -0.0475
        End If
        ' CStr formats the total using the current culture.
        WindowsApplication4.MainForm.DefInstance.GetInitialYValue().Text = CStr(total)
        GetDefaultInstance().Close()
' Runtime errors jump here before the result is written. One example is "3abc", which Val reads as
' 3 but CDbl cannot convert.
L0:
        ApplicationHelper.ReportError()
    End Sub

    Private Sub CloseForm_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        ' Closes the shared default instance, which may not be Me.
        GetDefaultInstance().Close()
    End Sub
End Class
