Imports Microsoft.Win32

''' <summary>
''' Settings form with one shared default instance: OK saves a format built from the decimal-place
''' count to the registry and Calculator, and Load reads the saved value back to set the checkbox.
''' </summary>
Friend NotInheritable Class UnitSettingsForm

    Shared m_vb6FormDefInstance As UnitSettingsForm
    Shared m_InitializingDefInstance As Boolean

    Public Sub New()
        MyBase.New()

        ' Only the first instance becomes the default: one built by GetInstance, or one whose type
        ' declares the entry point; exceptions from that lookup are ignored.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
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

    Public Shared Function GetInstance() As UnitSettingsForm
        ' A closed form is disposed, so the next call builds a new default, which the constructor
        ' adopts because the flag is set.
        If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
            m_InitializingDefInstance = True
            m_vb6FormDefInstance = New UnitSettingsForm
            m_InitializingDefInstance = False
        End If
        GetInstance = m_vb6FormDefInstance
    End Function

    Public Shared Sub SetInstance(ByVal value As UnitSettingsForm)
        m_vb6FormDefInstance = value
    End Sub

    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        'Save the settings....
        Dim i As Integer
        Dim p As String = "¬"
        Dim rk As RegistryKey = Nothing
        Try
            rk = Registry.LocalMachine.OpenSubKey(Calculator.ItemText7, True)
            ' Each decimal place adds one character, so 2 places gives p three characters and a
            ' four-character format, or five with scientific notation; 0 places skips the loop.
            For i = 1 To Convert.ToInt32(numdecplaces.Value)
                p += "¬"
            Next

            If chkscinotation.Checked Then
                Calculator.NumberFormat = "¬" + p + "¯"
            Else
                Calculator.NumberFormat = "¬" + p
            End If
            rk.SetValue("NumericDecimalPlaces", Calculator.NumberFormat)
            If Not IsNothing(rk) Then
                rk.Close()
            End If
            Calculator._footerText = Calculator.NumberFormat
            ' The form closes only after the registry and Calculator are updated; any failure
            ' shows a message and leaves it open.
            GetInstance().Close()
        Catch ex As Exception
            MsgBox("Update registry error: " + ex.Message.ToString)
        End Try
    End Sub

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'get the settings...
        Dim rk As RegistryKey = Nothing
        Dim curval As String = String.Empty
        Dim unitIndex As Integer
        Try


            If Integer.TryParse(Calculator._footerText, unitIndex) Then
                cmbunitset.SelectedIndex = unitIndex
            End If
            rk = Registry.LocalMachine.OpenSubKey(Calculator.ItemText7, True)

            ' A missing value reads as "0", which leaves the checkbox cleared.
            curval = CStr(rk.GetValue("NumericDecimalPlaces", "0"))

            If curval.Contains("¯") Then
                chkscinotation.Checked = True
            Else
                chkscinotation.Checked = False
            End If

            If Not IsNothing(rk) Then
                rk.Close()
            End If
        Catch ex As Exception
            MsgBox("Update registry error: " + ex.Message.ToString)
        End Try
    End Sub
End Class
