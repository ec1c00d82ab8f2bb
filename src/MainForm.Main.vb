Option Explicit On 
Option Strict On

Imports System.Drawing.Printing
Imports ZedGraph
Imports System.Windows.Forms
Imports Microsoft.Win32
Partial Public Class MainForm
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Entry point that prepares and shows the main window. It fills the shared Calculator texts
	''' and hides menu items before the form is visible. It then reads licence and counter values
	''' from one HKLM subkey and decides between the registered and counted paths. The counted path
	''' raises the launch counter and shows the splash screen before the main form. Errors not
	''' caught by the inner blocks end in the message box at the bottom, and the form is then never
	''' shown.
	''' </summary>
	<STAThread()> _
	Public Shared Sub Main(ByVal sargs() As String)

		Dim stol As Boolean = True
		Dim _Efile, _filename, _data, dir2 As String
		' Three slots are allocated, but only args(0) is filled here, and its text is copied into
		' ItemText15.
		Dim args(2) As String

		' Created before anything is shown so its title and menu visibility can be set first, and
		' so the activation check further down can read its title afterwards.
		Dim Form1 As New MainForm
		Dim k As Byte
		Dim usereg As Boolean = False
		Dim Comp1, Comp2, Comp3 As String
		Dim insDate As String = Nothing
		Dim hdName, keyValue As String
		Dim reg As RegistryKey = Nothing
		Try

			Calculator.ItemText7 = ResourceStrings.cpn(133177294)
			Calculator.ItemText9 = ResourceStrings.cpn(133177313)
			Calculator.ItemText8 = ResourceStrings.cpn(133176843)
			_filename = ResourceStrings.cpn(133176833)
			_data = ResourceStrings.cpn(133176877)
			_Efile = ResourceStrings.cpn(133176918)
			dir2 = ResourceStrings.cpn(133176899)
			' This value is overwritten further down by the concatenation of ItemText10 to
			' ItemText13 plus Comp1.
			Calculator.ItemText17 = ResourceStrings.cpn(133176943)
			Calculator.ItemText1 = ResourceStrings.cpn(133176976)
			Calculator.ItemText16 = ResourceStrings.cpn(133176962)
			Calculator.LabelText3 = ResourceStrings.cpn(133177011)
			' The title is ItemText1, a separator, ItemText8 and a suffix. The registered branch
			' replaces the suffix with another string, and the activation check compares against
			' that string, so the title text doubles as the registered marker.
			Form1.Text = Calculator.ItemText1 & ResourceStrings.cpn(133171530) & Calculator.ItemText8 & ResourceStrings.cpn(133177054)
			Form1.GetMenuItem19().Visible = False
			Form1.MenuItem24.Visible = False
			Form1.GetMenuItem04().Visible = False
			Form1.menureg.Visible = False
			Form1.GetMenuItem02().Visible = False
			Form1.GetMenuItem21().Visible = False
			Form1.GetMenuItemOne().Visible = False
			Form1.GetMenuItemSix().Visible = False
			Calculator.ItemText10 = ResourceStrings.cpn(133177032)
			Calculator.ItemText11 = ResourceStrings.cpn(133177084)
			Calculator.ItemText12 = ResourceStrings.cpn(133177072)
			Calculator.ItemText13 = ResourceStrings.cpn(133177060)
			Comp1 = ResourceStrings.cpn(133176600)
			args(0) = ResourceStrings.cpn(133180654)
			Calculator.ItemText15 = args(0)

			' The title on the MainForm3 singleton gets the same prefix but no suffix.
			MainForm3.GetInstance().TitleLabel.Text = Calculator.ItemText1 & ResourceStrings.cpn(133171530) & Calculator.ItemText8
			Form1.GetMenuItem48().Text = Form1.GetMenuItem48().Text & ResourceStrings.cpn(133184044) & Calculator.ItemText1
			Calculator.ArrangeLayout()
			'FIRST LEVEL CHECK
			Calculator.ItemText17 = Calculator.ItemText10 & Calculator.ItemText11 & Calculator.ItemText12 & Calculator.ItemText13 & Comp1
			Try
				' OpenSubKey returns Nothing when the key is missing, so the first GetValue
				' throws. The When filter then matches, shows a message and End terminates the
				' process. If the key opens but a later conversion fails, the filter is false and
				' the exception goes to the outer handler instead.
				reg = Registry.LocalMachine.OpenSubKey(Calculator.ItemText7, True)
				' When the value is absent, today's date becomes the default and CStr formats it
				' with the current culture.
				insDate = CStr(reg.GetValue(ResourceStrings.cpn(133176588), Date.Today))
				hdName = CStr(reg.GetValue(ResourceStrings.cpn(133171886), Calculator.ItemText9))
				keyValue = CStr(reg.GetValue(ResourceStrings.cpn(133176634), Calculator.ItemText8))
				' The stored value, or the text default, must convert to a number from 0 to 255,
				' or CByte throws.
				k = CByte(reg.GetValue(ResourceStrings.cpn(133176620), ResourceStrings.cpn(133180614)))
				Calculator.ItemText2 = CStr(reg.GetValue(ResourceStrings.cpn(133171759), ResourceStrings.cpn(133176608)))
				Calculator.ItemText3 = CStr(reg.GetValue(ResourceStrings.cpn(133171784), ResourceStrings.cpn(133176651)))
				Calculator.ItemText4 = CStr(reg.GetValue(ResourceStrings.cpn(133171837), ResourceStrings.cpn(133176690)))
				Calculator.ItemText5 = CStr(reg.GetValue(ResourceStrings.cpn(133171868), ResourceStrings.cpn(133176732)))
				Calculator.ItemText6 = CStr(reg.GetValue(ResourceStrings.cpn(133171901), ResourceStrings.cpn(133176710)))
				Comp2 = CStr(reg.GetValue(ResourceStrings.cpn(133171928), ResourceStrings.cpn(133176752)))
				Comp3 = CStr(reg.GetValue(ResourceStrings.cpn(133171914), ResourceStrings.cpn(133176795)))
				' Scans the value names so that a missing value can be written with a default
				' before it is read back. On that path the default passed to the read below is not
				' used.
				Dim t() As String = reg.GetValueNames
				Dim templ As Boolean = False
				Dim tt As String
				For Each tt In t
					If tt = ResourceStrings.cpn(133176773) Then
						templ = True
					End If
				Next
				If Not templ Then
					reg.SetValue(ResourceStrings.cpn(133176773), ResourceStrings.cpn(133176823))
				End If
				Calculator.NumberFormat = CStr(reg.GetValue(ResourceStrings.cpn(133176773), ResourceStrings.cpn(133176804)))
			Catch When reg Is Nothing
				MsgBox(Calculator.ItemText1 & ResourceStrings.cpn(133176345))
				End
			End Try
			' Reached only when all reads succeeded, because every failure path above either ends
			' the process or leaves this block.
			If Not IsNothing(reg) Then
				reg.Close()
			End If

			' The install counts as registered only when ItemText3 read from the registry exactly
			' equals LabelText3.
			If Calculator.ItemText3 = Calculator.LabelText3 Then
				usereg = True
			End If
			Select Case usereg
				Case True
				Case False
					' For unregistered runs the stored counter is checked before it is raised. For
					' example, a stored 19 passes and 20 is written back; on the next launch k is
					' 20 and the activation prompt appears.
					If CInt(k) >= 20 Then
						MsgBox(ResourceStrings.cpn(133176508))
						ActivationForm.GetInstance().ShowDialog()
						' After the dialog closes, activation counts only if the main form's title
						' now equals the registered title. Any other title ends the program.
						If Form1.Text = Calculator.ItemText1 & ResourceStrings.cpn(133171530) & Calculator.ItemText8 & ResourceStrings.cpn(133171523) Then
							usereg = True
						Else
							End
						End If
					End If
			End Select
			' This second Select sees the result of activation, so a run that was just activated
			' skips the counter increment.
			Select Case usereg
				Case False
					Try
						reg = Registry.LocalMachine.OpenSubKey(Calculator.ItemText7, True)
						' The new count is the old value plus one, for example 7 becomes 8, and it
						' is stored under the same value name read earlier.
						Dim q As Byte = CByte(k + 1)
						reg.SetValue(ResourceStrings.cpn(133176620), q)
						reg.Close()
					Catch When reg Is Nothing
						MsgBox(Calculator.ItemText1 & ResourceStrings.cpn(133171952))
						End
					End Try
					' The install date read earlier, or today's date when none was stored, is
					' shown on the splash screen.
					Calculator._startTimestamp = insDate
					frmsplash.DefInstance.GetDateLabel().Text = Calculator._startTimestamp
					' Both dialogs are modal, so the main form opens only after the splash screen
					' is closed.
					frmsplash.DefInstance.ShowDialog()

					Form1.ShowDialog()
				' stol is always True, so this is the registered branch.
				Case stol
					Try
						' The key is opened and closed only to confirm that it is still reachable.
						' A missing key leaves reg as Nothing, Close throws, and the filter ends
						' the program.
						reg = Registry.LocalMachine.OpenSubKey(Calculator.ItemText7, True)
						reg.Close()


					Catch When reg Is Nothing
						MsgBox(Calculator.ItemText1 & ResourceStrings.cpn(133171952))
						End
					End Try
					Form1.Text = Calculator.ItemText1 & ResourceStrings.cpn(133171530) & Calculator.ItemText8 & ResourceStrings.cpn(133171523)
					Form1.ShowDialog()
			End Select

		Catch exception As Exception
			' Catches anything the inner filtered handlers let through, such as a failed
			' conversion, and shows its message prefixed by a stored text.
			MsgBox(ResourceStrings.cpn(133176122) & exception.Message.ToString())
		End Try

	End Sub
	''' <summary>
	''' Lazily creates a shared form and recreates it after it is disposed. IsInitialized is True
	''' only while the constructor runs. The setter replaces the shared instance without disposing
	''' the old one.
	''' </summary>
	Public Shared Property DefInstance() As MainForm
		Get
			If SharedInstance Is Nothing OrElse SharedInstance.IsDisposed Then
				IsInitialized = True
				SharedInstance = New MainForm()
				IsInitialized = False
			End If
			DefInstance = SharedInstance
		End Get
		Set(ByVal value As MainForm)
			SharedInstance = value
		End Set
	End Property


	Public Sub CreateMyMenu()



	End Sub
End Class

Partial Public Class MainForm
	Public WithEvents _Label10_1 As System.Windows.Forms.Label
	Public WithEvents Label39 As System.Windows.Forms.Label
	Public WithEvents Line18 As System.Windows.Forms.Label
	Public WithEvents Label43 As System.Windows.Forms.Label
	Public WithEvents n_num_lab As System.Windows.Forms.Label
	Friend WithEvents miymin As System.Windows.Forms.MenuItem

End Class
