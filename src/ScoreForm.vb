''' <summary>
''' Collects 24 numbers from the dialog's text boxes and stores them in the shared
''' Calculator._valueBuffer. It folds them into one weighted sum and writes that sum to a label on
''' MainForm. GetInstance creates a shared default instance on demand, which gives other code access
''' to the dialog; the click handler closes that instance once the score is shown. Load puts zero
''' into the material and database boxes before the user types.
''' </summary>
Friend Class ScoreForm
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared instance returned by GetInstance; it is rebuilt whenever it is Nothing or disposed.
    ''' </summary>
    Private Shared _defaultInstance As ScoreForm
    ''' <summary>
    ''' True only while GetInstance runs the constructor, so that the new object registers itself as
    ''' the default.
    ''' </summary>
    Private Shared _initializingDefaultInstance As Boolean

    Public Sub New()
        MyBase.New()
        If _defaultInstance Is Nothing Then
            If _initializingDefaultInstance Then
                _defaultInstance = Me
            Else
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly().EntryPoint.DeclaringType Is Me.GetType() Then
                        _defaultInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Public Shared Function GetInstance() As ScoreForm
        ' A closed form is disposed, so the IsDisposed check makes the next call build a fresh
        ' dialog instead of returning a dead one.
        If _defaultInstance Is Nothing OrElse _defaultInstance.IsDisposed Then
            _initializingDefaultInstance = True
            _defaultInstance = New ScoreForm()
            _initializingDefaultInstance = False
        End If
        GetInstance = _defaultInstance
    End Function

    ''' <summary>
    ''' Replaces the default without any check; passing Nothing makes the next GetInstance call
    ''' create a new form.
    ''' </summary>
    Public Shared Sub SetInstance(ByVal instance As ScoreForm)
        _defaultInstance = instance
    End Sub

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Dim m As Double

        ' Any runtime error jumps to the label and skips both the score write and the close.
        On Error GoTo Command1_Error

        ' Val reads the leading numeric part of the text and gives 0 for empty or non-numeric
        ' text, so blank boxes count as zero. Slots 16 to 19 take _st1_3, _st1_4, _st1_5 and
        ' _st1_2 in that order, not in box order.
        Calculator._valueBuffer(0) = Val(_am_0.Text)
        Calculator._valueBuffer(1) = Val(_am_1.Text)
        Calculator._valueBuffer(2) = Val(_am_2.Text)
        Calculator._valueBuffer(3) = Val(_am_3.Text)
        Calculator._valueBuffer(4) = Val(_am_4.Text)
        Calculator._valueBuffer(5) = Val(_am_5.Text)
        Calculator._valueBuffer(6) = Val(_am_6.Text)
        Calculator._valueBuffer(7) = Val(_db_0.Text)
        Calculator._valueBuffer(8) = Val(_db_1.Text)
        Calculator._valueBuffer(9) = Val(_db_2.Text)
        Calculator._valueBuffer(10) = Val(_db_3.Text)
        Calculator._valueBuffer(11) = Val(_db_4.Text)
        Calculator._valueBuffer(12) = Val(_db_5.Text)
        Calculator._valueBuffer(13) = Val(_db_6.Text)
        Calculator._valueBuffer(14) = Val(_st1_0.Text)
        Calculator._valueBuffer(15) = Val(_st1_1.Text)
        Calculator._valueBuffer(16) = Val(_st1_3.Text)
        Calculator._valueBuffer(17) = Val(_st1_4.Text)
        Calculator._valueBuffer(18) = Val(_st1_5.Text)
        Calculator._valueBuffer(19) = Val(_st1_2.Text)
        Calculator._valueBuffer(20) = Val(_st1_6.Text)
        Calculator._valueBuffer(21) = Val(_st1_7.Text)
        Calculator._valueBuffer(22) = Val(_st1_8.Text)
        Calculator._valueBuffer(23) = Val(_st1_9.Text)

        ' Subtracting the negation adds m, so each line adds one weighted input to a running total
        ' that starts at 0. Example: with _am_0 = 10 and _db_0 = 2 and every other box zero, the
        ' total is 27, then 27 − 31 = −4.
        m = Calculator._valueBuffer(0) * 2.7 - -(m)
        m = (Calculator._valueBuffer(1) * 29.7) - -(m)
        m = (Calculator._valueBuffer(2) * 50.2) - -(m)
        m = (Calculator._valueBuffer(3) * 37) - -(m)
        m = (Calculator._valueBuffer(4) * 60) - -(m)
        m = (Calculator._valueBuffer(5) * 79) - -(m)
        m = (Calculator._valueBuffer(6) * 110) - -(m)

        m = (Calculator._valueBuffer(7) * -15.5) - -(m)
        m = (Calculator._valueBuffer(8) * -24) - -(m)
        m = (Calculator._valueBuffer(9) * -21) - -(m)
        m = (Calculator._valueBuffer(10) * -9) - -(m)
        m = (Calculator._valueBuffer(11) * -17) - -(m)
        m = (Calculator._valueBuffer(12) * 3) - -(m)
        m = (Calculator._valueBuffer(13) * -1) - -(m)

        m = (Calculator._valueBuffer(14) * 8) - -(m)
        m = (Calculator._valueBuffer(15) * 10) - -(m)
        m = (Calculator._valueBuffer(16) * 10) - -(m)
        m = (Calculator._valueBuffer(17) * 4) - -(m)
        m = (Calculator._valueBuffer(18) * 6) - -(m)

        m = (Calculator._valueBuffer(19) * 55.6) - -(m)
        m = (Calculator._valueBuffer(20) * 57.1) - -(m)
        m = (Calculator._valueBuffer(21) * 90) - -(m)
        m = (Calculator._valueBuffer(22) * 104.4) - -(m)
        m = (Calculator._valueBuffer(23) * 80) - -(m)

        ' The score is shown in the Double's default string form.
        WindowsApplication4.MainForm.DefInstance.GetLabel27().Text = CStr(m)
        GetInstance().Close()

' No Exit Sub comes before this label, so ApplicationHelper.ReportError runs after every click, whether it
' succeeded or failed.
Command1_Error:
        ApplicationHelper.ReportError()
    End Sub

    Private Sub ScoreForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Only the _am and _db boxes are filled; the _st1 boxes stay empty and count as 0 through
        ' Val.
        Me._am_0.Text = CStr(0)
        Me._am_1.Text = CStr(0)
        Me._am_2.Text = CStr(0)
        Me._am_3.Text = CStr(0)
        Me._am_4.Text = CStr(0)
        Me._am_5.Text = CStr(0)
        Me._am_6.Text = CStr(0)
        Me._db_0.Text = CStr(0)
        Me._db_1.Text = CStr(0)
        Me._db_2.Text = CStr(0)
        Me._db_3.Text = CStr(0)
        Me._db_4.Text = CStr(0)
        Me._db_5.Text = CStr(0)
        Me._db_6.Text = CStr(0)
    End Sub

    Private Sub _am_0_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _am_0.TextChanged

    End Sub
End Class
