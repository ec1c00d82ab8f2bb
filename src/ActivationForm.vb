Option Strict Off
Option Explicit On
Imports Microsoft
Imports Microsoft.Win32
Imports Microsoft.VisualBasic
Imports System.Reflection.Assembly
''' <summary>
''' Password gate for activation. The form keeps a shared default instance that GetInstance creates,
''' or rebuilds once the old one is disposed. Clicking btnpass compares the upper-cased entry with
''' Calculator.LabelText3. On a match it writes a set of named values under a LocalMachine subkey,
''' rewrites the main form's title, shows a confirmation and disposes itself; on a mismatch it
''' clears the entry for another try. Both buttons end by disposing, so the next GetInstance call
''' returns a fresh form.
''' </summary>
Friend NotInheritable Class ActivationForm
	''' <summary>
	''' The constructor registers itself as the default instance only when none exists yet. That
	''' happens always when GetInstance is building it, and otherwise only if this form's type
	''' declares the assembly entry point.
	''' </summary>
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' Any exception while reading the entry point is swallowed, so the form still
				' builds but is not made the default instance.
				Try 
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'该调用是 Windows 窗体设计器所必需的。
		InitializeComponent()
	End Sub
#Region "窗体的默认实例创建和销毁管理"
	''' <summary>
	''' Shared default instance handed out by GetInstance. It becomes unusable after Dispose, which
	''' is why GetInstance also tests IsDisposed.
	''' </summary>
	Private Shared m_vb6FormDefInstance As ActivationForm
	''' <summary>
	''' True only while GetInstance runs the constructor, telling New to register itself without
	''' checking the entry point.
	''' </summary>
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Function GetInstance() As ActivationForm
		' A disposed form cannot be shown again, so either a missing or a disposed instance makes
		' GetInstance build a new one.
		If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
			m_InitializingDefInstance = True
			m_vb6FormDefInstance = New ActivationForm()
			m_InitializingDefInstance = False
		End If
		GetInstance = m_vb6FormDefInstance
	End Function
	''' <summary>
	''' Replaces the default instance outright; passing Nothing makes the next GetInstance build a
	''' new form.
	''' </summary>
	Public Shared Sub SetInstance(ByVal Value As ActivationForm)
		m_vb6FormDefInstance = Value
	End Sub
#End Region 

	''' <summary>
	''' Acts only when ItemText15 is "0", "1", "2" or "3", and those four branches run identical
	''' steps. Any other value, including Nothing, makes the click do nothing at all, with no
	''' message shown.
	''' </summary>
	Private Sub btnpass_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnpass.Click
		Dim rk As RegistryKey = Nothing
		Select Case Calculator.ItemText15
            Case "0"
                ' The typed text is upper-cased before an exact comparison. For example, typing
                ' "abc" matches a stored "ABC", but a stored value containing lowercase letters
                ' can never match.
                If txtpass.Text.ToUpper = Calculator.LabelText3 Then
                    Try
                        ' OpenSubKey with write access returns Nothing when the subkey is absent,
                        ' and the first SetValue then throws. That case, or a throw from
                        ' OpenSubKey itself, leaves rk as Nothing and is handled by the filtered
                        ' Catch below.
                        rk = Registry.LocalMachine.OpenSubKey(Calculator.ItemText7, True)
                        ' Each value joins Calculator.ItemText17 with strings from
                        ' ResourceStrings.cpn. DATAPRO and DATAPRO1 receive the same text, and
                        ' PASSWORD stores the expected password itself.
                        rk.SetValue("hardwarelink", Calculator.ItemText17 & ResourceStrings.cpn(133171807) & Calculator.ItemText17 & ResourceStrings.cpn(133171796))
                        rk.SetValue("PASSWORD", Calculator.LabelText3)
                        rk.SetValue("hardwarelink2", Calculator.ItemText17 & ResourceStrings.cpn(133171827) & Calculator.ItemText17 & ResourceStrings.cpn(133171816))
                        rk.SetValue("DATAPRO", Calculator.ItemText17 & ResourceStrings.cpn(133171856) & Calculator.ItemText17 & ResourceStrings.cpn(133171849))
                        rk.SetValue("DATAPRO1", Calculator.ItemText17 & ResourceStrings.cpn(133171856) & Calculator.ItemText17 & ResourceStrings.cpn(133171849))
                        rk.SetValue("ALL", Calculator.ItemText17 & Calculator.ItemText17 & ResourceStrings.cpn(133171877))
                        rk.SetValue("BJ_21023908", Calculator.ItemText17 & Calculator.ItemText17 & ResourceStrings.cpn(133171877) & Calculator.ItemText17)
                        rk.SetValue("CQ_21023908", ResourceStrings.cpn(133171967) & Calculator.ItemText17 & ResourceStrings.cpn(133171877) & Calculator.ItemText17)
                        ' Close is reached only when every write succeeded. An exception raised
                        ' after rk was assigned does not match the When filter and leaves the
                        ' handler.
                        rk.Close()
                    Catch When rk Is Nothing
                        ' Reached only when the key was never opened. The message is shown, then
                        ' End terminates the whole application, so nothing after the Try runs.
                        MsgBox(Calculator.ItemText1 & ResourceStrings.cpn(133171952))
                        End
                    End Try
                    ' Runs only after all values were written. The main form's default instance
                    ' gets a title built from ItemText1, ItemText8 and two cpn strings.
                    WindowsApplication4.MainForm.DefInstance.Text = Calculator.ItemText1 & ResourceStrings.cpn(133171530) & Calculator.ItemText8 & ResourceStrings.cpn(133171523)
                    MsgBox(ResourceStrings.cpn(133171567), MsgBoxStyle.OkOnly)
                    ' Disposing rather than hiding means GetInstance must rebuild the form the
                    ' next time it is needed.
                    Me.Dispose()
                Else
                    ' A wrong entry keeps the dialog open, and clearing and refocusing the box
                    ' lets the user retry at once.
                    MsgBox(ResourceStrings.cpn(133171601), MsgBoxStyle.OkOnly)
                    txtpass.Clear()
                    txtpass.Focus()
                End If
            ' Same steps as case "0". A change to the written values has to be repeated in all
            ' four branches to keep the modes consistent.
            Case "1"
                If txtpass.Text.ToUpper = Calculator.LabelText3 Then
                Try
                    rk = Registry.LocalMachine.OpenSubKey(Calculator.ItemText7, True)
                    rk.SetValue("hardwarelink", Calculator.ItemText17 & ResourceStrings.cpn(133171807) & Calculator.ItemText17 & ResourceStrings.cpn(133171796))
                    rk.SetValue("PASSWORD", Calculator.LabelText3)
                    rk.SetValue("hardwarelink2", Calculator.ItemText17 & ResourceStrings.cpn(133171827) & Calculator.ItemText17 & ResourceStrings.cpn(133171816))
                    rk.SetValue("DATAPRO", Calculator.ItemText17 & ResourceStrings.cpn(133171856) & Calculator.ItemText17 & ResourceStrings.cpn(133171849))
                    rk.SetValue("DATAPRO1", Calculator.ItemText17 & ResourceStrings.cpn(133171856) & Calculator.ItemText17 & ResourceStrings.cpn(133171849))
                    rk.SetValue("ALL", Calculator.ItemText17 & Calculator.ItemText17 & ResourceStrings.cpn(133171877))
                    rk.SetValue("BJ_21023908", Calculator.ItemText17 & Calculator.ItemText17 & ResourceStrings.cpn(133171877) & Calculator.ItemText17)
                    rk.SetValue("CQ_21023908", ResourceStrings.cpn(133171967) & Calculator.ItemText17 & ResourceStrings.cpn(133171877) & Calculator.ItemText17)
                    rk.Close()
                Catch When rk Is Nothing
                    MsgBox(Calculator.ItemText1 & ResourceStrings.cpn(133171952))
                    End
                End Try
                WindowsApplication4.MainForm.DefInstance.Text = Calculator.ItemText1 & ResourceStrings.cpn(133171530) & Calculator.ItemText8 & ResourceStrings.cpn(133171523)
                MsgBox(ResourceStrings.cpn(133171567), MsgBoxStyle.OkOnly)
                Me.Dispose()
            Else
                MsgBox(ResourceStrings.cpn(133171601), MsgBoxStyle.OkOnly)
                txtpass.Clear()
                txtpass.Focus()
            End If

        ' Identical to the other branches: same key, same values, same title and messages.
        Case "2"
            If txtpass.Text.ToUpper = Calculator.LabelText3 Then
                Try
                    rk = Registry.LocalMachine.OpenSubKey(Calculator.ItemText7, True)
                    rk.SetValue("hardwarelink", Calculator.ItemText17 & ResourceStrings.cpn(133171807) & Calculator.ItemText17 & ResourceStrings.cpn(133171796))
                    rk.SetValue("PASSWORD", Calculator.LabelText3)
                    rk.SetValue("hardwarelink2", Calculator.ItemText17 & ResourceStrings.cpn(133171827) & Calculator.ItemText17 & ResourceStrings.cpn(133171816))
                    rk.SetValue("DATAPRO", Calculator.ItemText17 & ResourceStrings.cpn(133171856) & Calculator.ItemText17 & ResourceStrings.cpn(133171849))
                    rk.SetValue("DATAPRO1", Calculator.ItemText17 & ResourceStrings.cpn(133171856) & Calculator.ItemText17 & ResourceStrings.cpn(133171849))
                    rk.SetValue("ALL", Calculator.ItemText17 & Calculator.ItemText17 & ResourceStrings.cpn(133171877))
                    rk.SetValue("BJ_21023908", Calculator.ItemText17 & Calculator.ItemText17 & ResourceStrings.cpn(133171877) & Calculator.ItemText17)
                    rk.SetValue("CQ_21023908", ResourceStrings.cpn(133171967) & Calculator.ItemText17 & ResourceStrings.cpn(133171877) & Calculator.ItemText17)
                    rk.Close()
                Catch When rk Is Nothing
                    MsgBox(Calculator.ItemText1 & ResourceStrings.cpn(133171952))
                    End
                End Try
                WindowsApplication4.MainForm.DefInstance.Text = Calculator.ItemText1 & ResourceStrings.cpn(133171530) & Calculator.ItemText8 & ResourceStrings.cpn(133171523)
                MsgBox(ResourceStrings.cpn(133171567), MsgBoxStyle.OkOnly)
                Me.Dispose()
            Else
                MsgBox(ResourceStrings.cpn(133171601), MsgBoxStyle.OkOnly)
                txtpass.Clear()
                txtpass.Focus()
            End If
        ' Last accepted mode, again identical, so the value of ItemText15 only decides whether the
        ' click acts at all.
        Case "3"
            If txtpass.Text.ToUpper = Calculator.LabelText3 Then
                Try
                    rk = Registry.LocalMachine.OpenSubKey(Calculator.ItemText7, True)
                    rk.SetValue("hardwarelink", Calculator.ItemText17 & ResourceStrings.cpn(133171807) & Calculator.ItemText17 & ResourceStrings.cpn(133171796))
                    rk.SetValue("PASSWORD", Calculator.LabelText3)
                    rk.SetValue("hardwarelink2", Calculator.ItemText17 & ResourceStrings.cpn(133171827) & Calculator.ItemText17 & ResourceStrings.cpn(133171816))
                    rk.SetValue("DATAPRO", Calculator.ItemText17 & ResourceStrings.cpn(133171856) & Calculator.ItemText17 & ResourceStrings.cpn(133171849))
                    rk.SetValue("DATAPRO1", Calculator.ItemText17 & ResourceStrings.cpn(133171856) & Calculator.ItemText17 & ResourceStrings.cpn(133171849))
                    rk.SetValue("ALL", Calculator.ItemText17 & Calculator.ItemText17 & ResourceStrings.cpn(133171877))
                    rk.SetValue("BJ_21023908", Calculator.ItemText17 & Calculator.ItemText17 & ResourceStrings.cpn(133171877) & Calculator.ItemText17)
                    rk.SetValue("CQ_21023908", ResourceStrings.cpn(133171967) & Calculator.ItemText17 & ResourceStrings.cpn(133171877) & Calculator.ItemText17)
                    rk.Close()
                Catch When rk Is Nothing
                    MsgBox(Calculator.ItemText1 & ResourceStrings.cpn(133171952))
                    End
                End Try
                WindowsApplication4.MainForm.DefInstance.Text = Calculator.ItemText1 & ResourceStrings.cpn(133171530) & Calculator.ItemText8 & ResourceStrings.cpn(133171523)

                MsgBox(ResourceStrings.cpn(133171567), MsgBoxStyle.OkOnly)
                Me.Dispose()
            Else
                MsgBox(ResourceStrings.cpn(133171601), MsgBoxStyle.OkOnly)
                txtpass.Clear()
                txtpass.Focus()
            End If
    End Select

    End Sub

    ''' <summary>
    ''' Cancel disposes without writing anything, leaving the registry and the main form's title
    ''' unchanged.
    ''' </summary>
    Private Sub btncancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btncancel.Click
        Me.Dispose()
    End Sub

    Private Sub ActivationForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub
End Class
