Option Strict Off
Option Explicit On

Imports System.Runtime.CompilerServices

Friend Class CalculatorForm7
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' Makes this form the shared default instance in two cases: when GetInstance is building it,
    ''' or when it is the first instance of the entry point's declaring type. Otherwise an existing
    ''' default is left as it is.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' Any failure in the entry-point check, such as EntryPoint being Nothing, is
                ' swallowed, so construction still reaches InitializeComponent.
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
#End Region

#Region "Control Access "
    Public Function GetCalculateButton() As System.Windows.Forms.Button
        Return Command1
    End Function

    ''' <summary>
    ''' InitializeComponent goes through this setter, which is how Command1_Click gets attached. The
    ''' old button's handler is removed first, so swapping buttons never leaves the calculation
    ''' wired to two buttons. RemoveHandler works with a freshly made delegate because delegates to
    ''' the same method and target compare equal.
    ''' </summary>
    <MethodImpl(MethodImplOptions.Synchronized)> Public Sub SetCalculateButton(ByVal value As System.Windows.Forms.Button)
        Dim handler As System.EventHandler = New System.EventHandler(AddressOf Command1_Click)
        If Command1 IsNot Nothing Then
            RemoveHandler Command1.Click, handler
        End If
        Command1 = value
        If Command1 IsNot Nothing Then
            AddHandler Command1.Click, handler
        End If
    End Sub

    ''' <summary>
    ''' The input and label setters only replace fields. Unlike SetCalculateButton, they attach no
    ''' handlers and leave the Controls collection unchanged.
    ''' </summary>
    Public Function GetFourthInput() As System.Windows.Forms.TextBox
        Return _h_h_3
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)> Public Sub SetFourthInput(ByVal value As System.Windows.Forms.TextBox)
        _h_h_3 = value
    End Sub

    Public Function GetThirdInput() As System.Windows.Forms.TextBox
        Return _h_h_2
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)> Public Sub SetThirdInput(ByVal value As System.Windows.Forms.TextBox)
        _h_h_2 = value
    End Sub

    Public Function GetSecondInput() As System.Windows.Forms.TextBox
        Return _h_h_1
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)> Public Sub SetSecondInput(ByVal value As System.Windows.Forms.TextBox)
        _h_h_1 = value
    End Sub

    Public Function GetFirstInput() As System.Windows.Forms.TextBox
        Return _h_h_0
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)> Public Sub SetFirstInput(ByVal value As System.Windows.Forms.TextBox)
        _h_h_0 = value
    End Sub

    Public Function GetTitleLabel() As System.Windows.Forms.Label
        Return Label5
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)> Public Sub SetTitleLabel(ByVal value As System.Windows.Forms.Label)
        Label5 = value
    End Sub

    Public Function GetFourthLabel() As System.Windows.Forms.Label
        Return _Label1_3
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)> Public Sub SetFourthLabel(ByVal value As System.Windows.Forms.Label)
        _Label1_3 = value
    End Sub

    Public Function GetFourthLine() As System.Windows.Forms.Label
        Return _Line1_3
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)> Public Sub SetFourthLine(ByVal value As System.Windows.Forms.Label)
        _Line1_3 = value
    End Sub

    Public Function GetThirdLabel() As System.Windows.Forms.Label
        Return _Label1_2
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)> Public Sub SetThirdLabel(ByVal value As System.Windows.Forms.Label)
        _Label1_2 = value
    End Sub

    Public Function GetThirdLine() As System.Windows.Forms.Label
        Return _Line1_2
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)> Public Sub SetThirdLine(ByVal value As System.Windows.Forms.Label)
        _Line1_2 = value
    End Sub

    Public Function GetSecondLabel() As System.Windows.Forms.Label
        Return _Label1_1
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)> Public Sub SetSecondLabel(ByVal value As System.Windows.Forms.Label)
        _Label1_1 = value
    End Sub

    Public Function GetSecondLine() As System.Windows.Forms.Label
        Return _Line1_1
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)> Public Sub SetSecondLine(ByVal value As System.Windows.Forms.Label)
        _Line1_1 = value
    End Sub

    Public Function GetFirstLabel() As System.Windows.Forms.Label
        Return _Label1_0
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)> Public Sub SetFirstLabel(ByVal value As System.Windows.Forms.Label)
        _Label1_0 = value
    End Sub

    Public Function GetFirstLine() As System.Windows.Forms.Label
        Return _Line1_0
    End Function

    <MethodImpl(MethodImplOptions.Synchronized)> Public Sub SetFirstLine(ByVal value As System.Windows.Forms.Label)
        _Line1_0 = value
    End Sub
#End Region

#Region "Upgrade Support "
    ''' <summary>
    ''' Shared by all callers. GetInstance and the constructor together decide which form is stored
    ''' here.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As CalculatorForm7
    Private Shared m_InitializingDefInstance As Boolean

    Public Shared Function GetInstance() As CalculatorForm7
        ' A disposed default is replaced, so calling again after the calculator has been closed
        ' and disposed yields a new form with empty inputs.
        If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
            m_InitializingDefInstance = True
            m_vb6FormDefInstance = New CalculatorForm7()
            m_InitializingDefInstance = False
        End If
        GetInstance = m_vb6FormDefInstance
    End Function

    ''' <summary>
    ''' Replaces the default without closing or disposing the previous form.
    ''' </summary>
    Public Shared Sub SetInstance(ByVal Value As CalculatorForm7)
        m_vb6FormDefInstance = Value
    End Sub
#End Region

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim WtL0 As Double
        Dim WtL60 As Double
        Dim LockCount As Double

        ' A conversion error jumps to foo1, which skips the writes to the main window and the
        ' Close.
        On Error GoTo foo1

        ' All three totals restart at zero on every click, so results never carry over from
        ' earlier clicks.
        LockCount = 0
        WtL60 = 0
        WtL0 = 0
        ' Val reads only the leading number and returns 0 for empty text, so blank, zero or
        ' negative boxes add nothing. Text such as "3x" passes Val but makes CDbl fail, which
        ' jumps to foo1.
        If Val(_h_h_0.Text) > 0 Then
            ' Example: 10 in the first box adds 0.18, 2.24 and 0.18 to the three totals. Adding 10
            ' in the second box then raises them to 0.35, 5.44 and 0.67.
            LockCount = CDbl(_h_h_0.Text) * 0.018 + LockCount
            WtL60 = CDbl(_h_h_0.Text) * 0.224 + WtL60
            WtL0 = CDbl(_h_h_0.Text) * 0.018 + WtL0
        End If
        If Val(_h_h_1.Text) > 0 Then
            LockCount = CDbl(_h_h_1.Text) * 0.017 + LockCount
            WtL60 = CDbl(_h_h_1.Text) * 0.32 + WtL60
            WtL0 = CDbl(_h_h_1.Text) * 0.049 + WtL0
        End If
        If Val(_h_h_2.Text) > 0 Then
            LockCount = CDbl(_h_h_2.Text) * 0.01 + LockCount
            WtL60 = CDbl(_h_h_2.Text) * 0.5 + WtL60
            WtL0 = CDbl(_h_h_2.Text) * 0.07 + WtL0
        End If
        If Val(_h_h_3.Text) > 0 Then
            LockCount = CDbl(_h_h_3.Text) * 0.012 + LockCount
            WtL60 = CDbl(_h_h_3.Text) * 0.83 + WtL60
            WtL0 = CDbl(_h_h_3.Text) * 0.095 + WtL0
        End If

        ' CStr writes the totals unrounded, in the current culture's number format, into labels on
        ' the main window's default instance.
        WindowsApplication4.MainForm.DefInstance.GetLabel292().Text = CStr(LockCount) ' LockCount
        WindowsApplication4.MainForm.DefInstance.GetLabel022().Text = CStr(WtL60)
        WindowsApplication4.MainForm.DefInstance.GetLabel11().Text = CStr(WtL0)

        ' Closes the shared default instance, which is this form when it was opened through
        ' GetInstance or is the start-up form.
        GetInstance().Close()

' This line is reached both after a normal close and after an error, so ApplicationHelper.ReportError runs
' on every click.
foo1:
        ApplicationHelper.ReportError()

    End Sub

    ''' <summary>
    ''' Like the success path of the calculation, this closes the shared default instance rather
    ''' than Me.
    ''' </summary>
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        GetInstance().Close()
    End Sub
End Class
