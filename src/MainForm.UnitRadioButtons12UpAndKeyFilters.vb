Partial Public Class MainForm
Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every CheckedChanged of radioButton12, both when it becomes checked and when it is
    ''' cleared.
    ''' </summary>
    Private Sub ConvertEnergyClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton12.CheckedChanged

        ' Validation comes before any parsing, because each case below parses txtunitinput.Text
        ' itself.
        Calculator.ValidateUnitInput()

        ' Exact string comparison against each resource string in turn, where the first match
        ' wins. If the caption matches no case, nothing is converted, but the button is still
        ' cleared and the status labels are still updated.
        Select Case radioButton12.Text
            Case ResourceStrings.GetString(133202358)
                ' CDbl parses with the current culture and throws InvalidCastException on text it
                ' cannot read, such as an empty box; with "2" typed, this call receives 2 and
                ' 2647700.
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 2647700)
            Case ResourceStrings.GetString(133202338)
                ' Floating division evaluates 1 / 1000000000 to the Double 1E-09, so input 3 is
                ' passed with 1E-09.
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1 / 1000000000)
            Case ResourceStrings.GetString(133202387)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1055.1)
            Case ResourceStrings.GetString(133202375)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1000000)
            Case ResourceStrings.GetString(133202424)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.20819)
            ' From this id down, the ids and factors recur unchanged in ConvertSpeedClick,
            ' ConvertPowerClick, ConvertPressureClick and ConvertAreaClick, so a caption matching
            ' one of them converts the same way under any of those buttons.
            Case ResourceStrings.GetString(133202981)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.00064516)
            Case ResourceStrings.GetString(133202775)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.092903)
            Case ResourceStrings.GetString(133202495)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 4046.9)
            Case ResourceStrings.GetString(133202683)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 10000)
            Case ResourceStrings.GetString(133202672)
                ' 1 / 1000000000000 gives 1E-12 and 1 / 100 below gives 0.01.
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1 / 1000000000000)
            Case ResourceStrings.GetString(133202501)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1 / 100)
        End Select
        ' Clearing the button lets the same option raise CheckedChanged again on the next click.
        ' The change itself raises CheckedChanged once more, re-entering this handler with the
        ' same Text.
        radioButton12.Checked = False
        ' Status labels are refreshed with the caption after the conversion call, whichever case
        ' matched.
        Calculator.ShowStatusLabels(radioButton12.Text)

    End Sub

    ''' <summary>
    ''' Same sequence as ConvertEnergyClick, driven by radioButton13's caption.
    ''' </summary>
    Private Sub ConvertSpeedClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton13.CheckedChanged

        Calculator.ValidateUnitInput()

        ' Only the first five ids differ from ConvertEnergyClick. Id 133202402 maps to 1055.1 here
        ' and in the power, pressure and area handlers.
        Select Case radioButton13.Text
            Case ResourceStrings.GetString(133202402)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1055.1)
            Case ResourceStrings.GetString(133201944)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1852)
            Case ResourceStrings.GetString(133201924)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 4186.8)
            Case ResourceStrings.GetString(133201977)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 100000)
            Case ResourceStrings.GetString(133203684)
                ' 1 / 10000 evaluates to 0.0001; id 133203684 carries that factor in every handler
                ' that lists it.
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1 / 10000)
            Case ResourceStrings.GetString(133202981)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.00064516)
            Case ResourceStrings.GetString(133202775)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.092903)
            Case ResourceStrings.GetString(133202495)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 4046.9)
            Case ResourceStrings.GetString(133202683)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 10000)
            Case ResourceStrings.GetString(133202672)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1 / 1000000000000)
            Case ResourceStrings.GetString(133202501)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1 / 100)
        End Select
        ' Cleared for the same reason as in ConvertEnergyClick, so the option can fire again.
        radioButton13.Checked = False
        Calculator.ShowStatusLabels(radioButton13.Text)

    End Sub

    ''' <summary>
    ''' Same sequence as the other Convert handlers, reading radioButton14's caption.
    ''' </summary>
    Private Sub ConvertPowerClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton14.CheckedChanged

        Calculator.ValidateUnitInput()

        Select Case radioButton14.Text
            Case ResourceStrings.GetString(133202402)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1055.1)
            Case ResourceStrings.GetString(133201967)
                ' 1 / 1000000000000 is 1E-12 and the next factor, 1 / 10000000, is 1E-07; input 5
                ' would be passed with 5E-07.
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1 / 1000000000000)
            Case ResourceStrings.GetString(133202013)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1 / 10000000)
            Case ResourceStrings.GetString(133202001)
                ' A whole-number factor: input 0.5 is passed with 100.
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 100)
            Case ResourceStrings.GetString(133203684)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1 / 10000)
            Case ResourceStrings.GetString(133202981)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.00064516)
            Case ResourceStrings.GetString(133202775)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.092903)
            Case ResourceStrings.GetString(133202495)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 4046.9)
            Case ResourceStrings.GetString(133202683)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 10000)
            Case ResourceStrings.GetString(133202672)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1 / 1000000000000)
            Case ResourceStrings.GetString(133202501)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1 / 100)
        End Select
        ' Clears radioButton14 so a later click registers as a change.
        radioButton14.Checked = False
        Calculator.ShowStatusLabels(radioButton14.Text)

    End Sub

    ''' <summary>
    ''' Same sequence as the other Convert handlers, keyed on radioButton15's caption.
    ''' </summary>
    Private Sub ConvertPressureClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton15.CheckedChanged

        Calculator.ValidateUnitInput()

        Select Case radioButton15.Text
            Case ResourceStrings.GetString(133202402)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1055.1)
            Case ResourceStrings.GetString(133201988)
                ' Id 133201988 with factor 0.9144 appears in this and every later Convert handler,
                ' so that caption gives the same result under any of those buttons.
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.9144)
            Case ResourceStrings.GetString(133202043)
                ' Input 4 is passed to ShowConversion as 4 with 28.15.
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 28.15)
            Case ResourceStrings.GetString(133202022)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 6894.8)
            Case ResourceStrings.GetString(133203684)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1 / 10000)
            Case ResourceStrings.GetString(133202981)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.00064516)
            Case ResourceStrings.GetString(133202775)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.092903)
            Case ResourceStrings.GetString(133202495)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 4046.9)
            Case ResourceStrings.GetString(133202683)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 10000)
            Case ResourceStrings.GetString(133202672)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1 / 1000000000000)
            Case ResourceStrings.GetString(133202501)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1 / 100)
        End Select
        ' Unchecked after the conversion so the status update below sees the same caption.
        radioButton15.Checked = False
        Calculator.ShowStatusLabels(radioButton15.Text)

    End Sub

    ''' <summary>
    ''' Same sequence as the other Convert handlers, keyed on radioButton16's caption.
    ''' </summary>
    Private Sub ConvertAreaClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton16.CheckedChanged

        Calculator.ValidateUnitInput()

        Select Case radioButton16.Text
            Case ResourceStrings.GetString(133202402)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1055.1)
            Case ResourceStrings.GetString(133201988)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.9144)
            Case ResourceStrings.GetString(133202076)
                ' Factor 0.022597, so an input of 10 goes to ShowConversion as 10 and 0.022597.
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.022597)
            Case ResourceStrings.GetString(133202270)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 3386.6)
            Case ResourceStrings.GetString(133203684)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1 / 10000)
            Case ResourceStrings.GetString(133202981)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.00064516)
            Case ResourceStrings.GetString(133202775)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.092903)
            Case ResourceStrings.GetString(133202495)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 4046.9)
            Case ResourceStrings.GetString(133202683)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 10000)
            Case ResourceStrings.GetString(133202672)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1 / 1000000000000)
            Case ResourceStrings.GetString(133202501)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1 / 100)
        End Select
        ' Clears radioButton16 before the status labels are shown.
        radioButton16.Checked = False
        Calculator.ShowStatusLabels(radioButton16.Text)

    End Sub

    ''' <summary>
    ''' Only two captions are recognised; any other Text falls through with no conversion shown.
    ''' </summary>
    Private Sub ConvertYardClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton17.CheckedChanged

        Calculator.ValidateUnitInput()

        Select Case radioButton17.Text
            Case ResourceStrings.GetString(133202061)
                ' Largest factor of this pair; input 1 is passed with 98067.
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 98067)
            Case ResourceStrings.GetString(133201988)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.9144)
        End Select
        radioButton17.Checked = False
        Calculator.ShowStatusLabels(radioButton17.Text)

    End Sub

    ''' <summary>
    ''' Two-case handler keyed on radioButton18's caption.
    ''' </summary>
    Private Sub ConvertBarClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton18.CheckedChanged

        Calculator.ValidateUnitInput()

        Select Case radioButton18.Text
            Case ResourceStrings.GetString(133202050)
                ' Input 2 is passed as 2 with 1101330.
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1101330)
            Case ResourceStrings.GetString(133201988)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.9144)
        End Select
        radioButton18.Checked = False
        Calculator.ShowStatusLabels(radioButton18.Text)

    End Sub

    ''' <summary>
    ''' Two-case handler keyed on radioButton19's caption.
    ''' </summary>
    Private Sub ConvertAtmosphereClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton19.CheckedChanged

        Calculator.ValidateUnitInput()

        Select Case radioButton19.Text
            Case ResourceStrings.GetString(133202104)
                ' Input 3 is passed with 101.33.
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 101.33)
            Case ResourceStrings.GetString(133201988)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.9144)
        End Select
        radioButton19.Checked = False
        Calculator.ShowStatusLabels(radioButton19.Text)

    End Sub

    ''' <summary>
    ''' Two-case handler keyed on radioButton20's caption.
    ''' </summary>
    Private Sub ConvertDecimeterClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton20.CheckedChanged

        Calculator.ValidateUnitInput()

        Select Case radioButton20.Text
            Case ResourceStrings.GetString(133202092)
                ' 1 / 10 evaluates to 0.1, so input 25 is passed with 0.1.
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 1 / 10)
            Case ResourceStrings.GetString(133201988)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.9144)
        End Select
        radioButton20.Checked = False
        Calculator.ShowStatusLabels(radioButton20.Text)

    End Sub

    ''' <summary>
    ''' Two-case handler keyed on radioButton21's caption.
    ''' </summary>
    Private Sub ConvertCentimeterClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton21.CheckedChanged

        Calculator.ValidateUnitInput()

        Select Case radioButton21.Text
            Case ResourceStrings.GetString(133202143)
                ' Input 0.5 is passed with 15444000.
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 15444000)
            Case ResourceStrings.GetString(133201988)
                Calculator.ShowConversion(CDbl(txtunitinput.Text), 0.9144)
        End Select
        radioButton21.Checked = False
        Calculator.ShowStatusLabels(radioButton21.Text)

    End Sub

    ''' <summary>
    ''' Reminder filter attached to txtunitinput.KeyPress.
    ''' </summary>
    Private Sub FilterKeyPressD(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtunitinput.KeyPress

        '定义变量type
        Dim type As Short
        '获得按键的ASCII
        type = Asc(e.KeyChar)
        ' Traced codes: '5' is 53 and matches no range, so it is silent, while 'x' is 120 in 102
        ' To 126 and shows the reminder.
        Select Case type
            ' Printable codes left out of the list are '-' 45, '.' 46, digits 48–57, '?' 63, 'E'
            ' 69 and 'e' 101; control codes below 32 match nothing either.
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        ' Only code 0 is swallowed. Every other key, including one that just showed the reminder,
        ' still reaches the box.
        If type = 0 Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Same table as FilterKeyPressD: '+' is 43, inside 32 To 44, so it shows the reminder, while
    ''' '-' at 45 does not.
    ''' </summary>
    Private Sub FilterKeyPressE(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        '定义变量type
        Dim type As Short
        '获得按键的ASCII
        type = Asc(e.KeyChar)
        Select Case type
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If type = 0 Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' '.' is 46 and passes silently, but '/' is 47, the lone value in the list, and shows the
    ''' reminder.
    ''' </summary>
    Private Sub FilterKeyPressF(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        '定义变量type
        Dim type As Short
        '获得按键的ASCII
        type = Asc(e.KeyChar)
        Select Case type
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If type = 0 Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Digits '0' to '9' are codes 48 to 57, a gap between 47 and 58 To 62, so they never show the
    ''' reminder.
    ''' </summary>
    Private Sub FilterKeyPressG(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        '定义变量type
        Dim type As Short
        '获得按键的ASCII
        type = Asc(e.KeyChar)
        Select Case type
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If type = 0 Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' ':' at 58 through '&gt;' at 62 show the reminder, while '?' at 63 is left out and passes
    ''' silently.
    ''' </summary>
    Private Sub FilterKeyPressH(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        '定义变量type
        Dim type As Short
        '获得按键的ASCII
        type = Asc(e.KeyChar)
        Select Case type
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If type = 0 Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' '@' at 64 and 'A' to 'D' at 65–68 show the reminder; 'E' at 69 sits in the gap before 70.
    ''' </summary>
    Private Sub FilterKeyPressI(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        '定义变量type
        Dim type As Short
        '获得按键的ASCII
        type = Asc(e.KeyChar)
        Select Case type
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If type = 0 Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' 'F' at 70 through 'd' at 100 form one range covering the rest of the capitals and the
    ''' symbols between; 'e' at 101 is skipped.
    ''' </summary>
    Private Sub FilterKeyPressJ(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        '定义变量type
        Dim type As Short
        '获得按键的ASCII
        type = Asc(e.KeyChar)
        Select Case type
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If type = 0 Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' 'f' at 102 through '~' at 126 show the reminder, covering all lowercase letters except 'e'.
    ''' </summary>
    Private Sub FilterKeyPressK(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        '定义变量type
        Dim type As Short
        '获得按键的ASCII
        type = Asc(e.KeyChar)
        Select Case type
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If type = 0 Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Backspace is code 8, below every range, and Handled stays False, so deleting works without a
    ''' reminder.
    ''' </summary>
    Private Sub FilterKeyPressL(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        '定义变量type
        Dim type As Short
        '获得按键的ASCII
        type = Asc(e.KeyChar)
        Select Case type
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If type = 0 Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Enter is code 13; it matches no range and is not handled here.
    ''' </summary>
    Private Sub FilterKeyPressM(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        '定义变量type
        Dim type As Short
        '获得按键的ASCII
        type = Asc(e.KeyChar)
        Select Case type
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If type = 0 Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Code 127 lies just past 102 To 126, so it produces no reminder.
    ''' </summary>
    Private Sub FilterKeyPressN(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        '定义变量type
        Dim type As Short
        '获得按键的ASCII
        type = Asc(e.KeyChar)
        Select Case type
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If type = 0 Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Any code above 126 falls past every range and shows no reminder.
    ''' </summary>
    Private Sub FilterKeyPressO(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        '定义变量type
        Dim type As Short
        '获得按键的ASCII
        type = Asc(e.KeyChar)
        Select Case type
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If type = 0 Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' e.Handled stays False for every code but 0, so 'x' at 120 still enters the box after the
    ''' reminder appears.
    ''' </summary>
    Private Sub FilterKeyPressP(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        '定义变量type
        Dim type As Short
        '获得按键的ASCII
        type = Asc(e.KeyChar)
        Select Case type
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If type = 0 Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' A comma-separated Case matches if any item matches; 'A' at 65 hits 64 To 68.
    ''' </summary>
    Private Sub FilterKeyPressQ(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        '定义变量type
        Dim type As Short
        '获得按键的ASCII
        type = Asc(e.KeyChar)
        Select Case type
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If type = 0 Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Space is 32, the first value of 32 To 44, so typing a space shows the reminder.
    ''' </summary>
    Private Sub FilterKeyPressR(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        '定义变量type
        Dim type As Short
        '获得按键的ASCII
        type = Asc(e.KeyChar)
        Select Case type
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If type = 0 Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Code 0 is outside every Case range, so it is discarded without a reminder.
    ''' </summary>
    Private Sub FilterKeyPressS(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        '定义变量type
        Dim type As Short
        '获得按键的ASCII
        type = Asc(e.KeyChar)
        Select Case type
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If type = 0 Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' 'e' and 'E' pass silently, so exponent forms such as 1E5 can be typed, which CDbl in the
    ''' Convert handlers reads as 100000.
    ''' </summary>
    Private Sub FilterKeyPressT(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        '定义变量type
        Dim type As Short
        '获得按键的ASCII
        type = Asc(e.KeyChar)
        Select Case type
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If type = 0 Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' '-' and '.' both pass, so "-2.5" can be typed with no reminder.
    ''' </summary>
    Private Sub FilterKeyPressU(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        '定义变量type
        Dim type As Short
        '获得按键的ASCII
        type = Asc(e.KeyChar)
        Select Case type
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If type = 0 Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' '(' at 40 and ')' at 41 fall in 32 To 44 and show the reminder.
    ''' </summary>
    Private Sub FilterKeyPressV(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        '定义变量type
        Dim type As Short
        '获得按键的ASCII
        type = Asc(e.KeyChar)
        Select Case type
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If type = 0 Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' ',' at 44 is the last code of the first range, so a comma shows the reminder.
    ''' </summary>
    Private Sub FilterKeyPressW(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        '定义变量type
        Dim type As Short
        '获得按键的ASCII
        type = Asc(e.KeyChar)
        Select Case type
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If type = 0 Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' '%' at 37 lies in 32 To 44 and shows the reminder.
    ''' </summary>
    Private Sub FilterKeyPressX(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        '定义变量type
        Dim type As Short
        '获得按键的ASCII
        type = Asc(e.KeyChar)
        Select Case type
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If type = 0 Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Tab is code 9, below 32, so it neither shows the reminder nor is handled.
    ''' </summary>
    Private Sub FilterKeyPressY(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        '定义变量type
        Dim type As Short
        '获得按键的ASCII
        type = Asc(e.KeyChar)
        Select Case type
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If type = 0 Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' The Select and the If are independent, but no code meets both: 0 is in no Case range, so a
    ''' key either shows the reminder or is swallowed, never both.
    ''' </summary>
    Private Sub FilterKeyPressZ(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        '定义变量type
        Dim type As Short
        '获得按键的ASCII
        type = Asc(e.KeyChar)
        Select Case type
            Case 47, 32 To 44, 58 To 62, 64 To 68, 70 To 100, 102 To 126
                Calculator.ShowHelpReminder()
        End Select
        If type = 0 Then
            e.Handled = True
        End If

    End Sub

End Class
