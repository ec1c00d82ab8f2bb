Imports System.Math

Module RecordFileLoader
    ''' <summary>
    ''' Holds the last field read by Input; both routines write it, so its value means something
    ''' only inside the loop that just read it.
    ''' </summary>
    Dim StrLine As String
    Dim I, N As Integer
    ''' <summary>
    ''' Str1 is a bare file name and must equal one of the Case values exactly; otherwise nothing is
    ''' listed and reading the first list item near the end raises.
    ''' </summary>
    Sub LoadRecordFile(ByVal Str1 As String)

        Cursor.Current = Cursors.WaitCursor ' Turns the cursor into an hourglass.

        ' This handler covers only the setup steps up to the file open; a missing file jumps to
        ' ErrorHandler and skips the listing and the lookup.
        On Error GoTo ErrorHandler

        MainForm.DefInstance.GetLabel1().Show()
        MainForm.DefInstance.Combox_dataload.Items.Clear()
        ' Called before the Select, so each case then shows only the labels its own dataset needs.
        Calculator.HideUnusedControls()
        ' Opens file number 1 for sequential input; LookupRecord uses the same number, so this
        ' file must be closed before LookupRecord is called.
        FileOpen(1, Application.StartupPath & "\tools\datafiles\" & Str1, OpenMode.Input)

        ' From here on errors are not trapped in this Sub and go to the caller instead of
        ' ErrorHandler.
        On Error GoTo 0
        N = 0
        I = 1
        Select Case Str1
            Case "Viscosity.dat"
                ' Each Input call reads one comma- or line-delimited field, so record sizes are
                ' counted in fields.
                Do While Not EOF(1) ' Loop until end of file.
                    Input(1, StrLine)               ' Read line into variable.
                    If I = 1 Then
                        MainForm.DefInstance.Combox_dataload.Items.Add(CType(StrLine, String))
                        I = -14 'number of lines in each record would be store in I; nuber of line = 15
                        N = N + 1
                    End If
                    I = I + 1
                Loop
                ' Ten value labels, Label28 to Label37, are shown because LookupRecord writes ten
                ' values for this file; the GetLabel texts below are their headings.
                With MainForm.DefInstance
                    .GetLabel212().Show()
                    .GetLabel20().Show()
                    .GetLabel18().Show()
                    .GetLabel19().Show()
                    .GetLabel14().Show()
                    .GetLabel15().Show()
                    .GetLabel16().Show()
                    .GetLabel172().Show()
                    .GetLabel112().Show()
                    .GetLabel122().Show()
                    .Label28.Show()
                    .Label29.Show()
                    .Label30.Show()
                    .Label31.Show()
                    .Label32.Show()
                    .Label33.Show()
                    .Label34.Show()
                    .Label35.Show()
                    .Label36.Show()
                    .Label37.Show()
                    .GetLabel1().Text = "Dataset"
                    .GetLabel22().Text = "System"
                    .GetLabel212().Text = "uDensity"
                    .GetLabel20().Text = "kViscosity"
                    .GetLabel18().Text = "uTemperature"
                    .GetLabel19().Text = "kTemperature"
                    .GetLabel14().Text = "ctDens1"
                    .GetLabel15().Text = "ctDens2"
                    .GetLabel16().Text = "mtDens1"
                    .GetLabel172().Text = "mtDens2"
                    .GetLabel112().Text = "tDens1"
                    .GetLabel122().Text = "tDens2"
                End With
            ' Explosivity.dat records hold a name and ten values.
            Case "Explosivity.dat"
                Do While Not EOF(1) ' Loop until end of file.

                    Input(1, StrLine)               ' Read line into variable.
                    If I = 1 Then
                        MainForm.DefInstance.Combox_dataload.Items.Add(CType(StrLine, String))
                        ' −10 gives 11 fields per record, the name plus the ten values
                        ' LookupRecord reads for this file.
                        I = -10
                        N = N + 1
                    End If
                    I = I + 1
                Loop
                With MainForm.DefInstance
                    .GetLabel212().Show()
                    .GetLabel20().Show()
                    .GetLabel18().Show()
                    .GetLabel19().Show()
                    .GetLabel14().Show()
                    .GetLabel15().Show()
                    .GetLabel16().Show()
                    .GetLabel172().Show()
                    .GetLabel112().Show()
                    .GetLabel122().Show()
                    .Label28.Show()
                    .Label29.Show()
                    .Label30.Show()
                    .Label31.Show()
                    .Label32.Show()
                    .Label33.Show()
                    .Label34.Show()
                    .Label35.Show()
                    .Label36.Show()
                    .Label37.Show()

                    .GetLabel1().Text = "Dataset"
                    .GetLabel22().Text = "System/Substance"
                    .GetLabel212().Text = "Dust Cloud Concentration (kg/m3)"
                    .GetLabel20().Text = "Dust Layer Thickness (mm)"
                    .GetLabel18().Text = "Max Explosible Conc. (g/m3)"
                    .GetLabel19().Text = "Max Pemissible Conc. (g/m3)"
                    .GetLabel14().Text = "ctDens1"
                    .GetLabel15().Text = "ctDens2"
                    .GetLabel16().Text = "mtDens1"
                    .GetLabel172().Text = "mtDens2"
                    .GetLabel112().Text = "DustCloudRange2"
                    .GetLabel122().Text = "Umin (um)"
                End With
            ' Mix-Solid.dat records hold a name and six values.
            Case "Mix-Solid.dat"
                Do While Not EOF(1) ' Loop until end of file.
                    Input(1, StrLine)               ' Read line into variable.
                    If I = 1 Then
                        MainForm.DefInstance.Combox_dataload.Items.Add(CType(StrLine, String))
                        ' −6 gives 7 fields per record; the six values go to Label32 to Label37,
                        ' the labels shown below.
                        I = -6
                    End If
                    I = I + 1
                Loop
                With MainForm.DefInstance
                    .GetLabel1().Text = "Dataset"
                    .GetLabel22().Text = "Solid"
                    .GetLabel212().Show()
                    .GetLabel20().Show()
                    .GetLabel18().Show()
                    .GetLabel19().Show()
                    .GetLabel14().Show()
                    .GetLabel15().Show()
                    .Label37.Show()
                    .Label36.Show()
                    .Label35.Show()
                    .Label34.Show()
                    .Label33.Show()
                    .Label32.Show()
                    .GetLabel212().Text = "Temperature(C)"
                    .GetLabel20().Text = "Enthalpy"
                    .GetLabel18().Text = "Entropy"
                    .GetLabel19().Text = "Solubility"
                    .GetLabel14().Text = "Melting Point (K)"
                    .GetLabel15().Text = "Heat of Evap"
                End With
            ' Solvent.dat records hold a name and five values, shown in Label33 to Label37.
            Case "Solvent.dat"
                Do While Not EOF(1) ' Loop until end of file.

                    Input(1, StrLine)               ' Read line into variable.
                    If I = 1 Then
                        MainForm.DefInstance.Combox_dataload.Items.Add(CType(StrLine, String))
                        ' −5 gives 6 fields per record.
                        I = -5
                    End If
                    I = I + 1
                Loop
                With MainForm.DefInstance
                    .GetLabel1().Text = "Dataset"
                    .GetLabel22().Text = "Solvent"
                    .GetLabel212().Show()
                    .GetLabel20().Show()
                    .GetLabel18().Show()
                    .GetLabel19().Show()
                    .GetLabel14().Show()
                    .Label37.Show()
                    .Label36.Show()
                    .Label35.Show()
                    .Label34.Show()
                    .Label33.Show()
                    .GetLabel212().Text = "Temperature(C)"
                    .GetLabel20().Text = "Enthalpy"
                    .GetLabel18().Text = "Entropy"
                    .GetLabel19().Text = "Solubility"
                    .GetLabel14().Text = "Pressure"
                End With
            ' Same 6-field layout and headings as Solvent.dat.
            Case "SolventEx.dat"
                Do While Not EOF(1) ' Loop until end of file.

                    Input(1, StrLine)               ' Read line into variable.
                    If I = 1 Then
                        MainForm.DefInstance.Combox_dataload.Items.Add(CType(StrLine, String))
                        I = -5
                    End If
                    I = I + 1
                Loop
                With MainForm.DefInstance
                    .GetLabel1().Text = "Dataset"
                    .GetLabel22().Text = "Solvent"
                    .GetLabel212().Show()
                    .GetLabel20().Show()
                    .GetLabel18().Show()
                    .GetLabel19().Show()
                    .GetLabel14().Show()
                    .Label37.Show()
                    .Label36.Show()
                    .Label35.Show()
                    .Label34.Show()
                    .Label33.Show()
                    .GetLabel212().Text = "Temperature(C)"
                    .GetLabel20().Text = "Enthalpy"
                    .GetLabel18().Text = "Entropy"
                    .GetLabel19().Text = "Solubility"
                    .GetLabel14().Text = "Pressure"
                End With
            ' The Case value is read from ResourceStrings at run time; this dataset uses 7-field
            ' records (I = −6), like Mix-Solid.dat.
            Case ResourceStrings.GetString(133213497)
                Do While Not EOF(1) ' Loop until end of file.
                    Input(1, StrLine)               ' Read line into variable.
                    If I = 1 Then
                        MainForm.DefInstance.Combox_dataload.Items.Add(CType(StrLine, String))
                        I = -6
                    End If
                    I = I + 1
                Loop
                With MainForm.DefInstance
                    .GetLabel1().Text = "Dataset"
                    .GetLabel22().Text = ResourceStrings.GetString(133316692)
                    .GetLabel212().Show()
                    .GetLabel20().Show()
                    .GetLabel18().Show()
                    .GetLabel19().Show()
                    .GetLabel14().Show()
                    .GetLabel15().Show()
                    .Label37.Show()
                    .Label36.Show()
                    .Label35.Show()
                    .Label34.Show()
                    .Label33.Show()
                    .Label32.Show()
                    .GetLabel212().Text = "Dust Layer Thickness (mm)"
                    .GetLabel20().Text = ResourceStrings.GetString(133316722)
                    .GetLabel18().Text = ResourceStrings.GetString(133316710)
                    .GetLabel19().Text = ResourceStrings.GetString(133316751)
                    .GetLabel14().Text = ResourceStrings.GetString(133316781)
                    .GetLabel15().Text = ResourceStrings.GetString(133316820)
                End With
            ' 6-field records (I = −5); LookupRecord writes the record name itself into Label37
            ' for this dataset, so six labels, Label32 to Label37, are shown.
            Case ResourceStrings.GetString(133213529)
                Do While Not EOF(1) ' Loop until end of file.
                    Input(1, StrLine)               ' Read line into variable.
                    If I = 1 Then
                        MainForm.DefInstance.Combox_dataload.Items.Add(CType(StrLine, String))
                        I = -5
                    End If
                    I = I + 1
                Loop
                With MainForm.DefInstance
                    .GetLabel1().Text = "Dataset"
                    .GetLabel22().Text = ResourceStrings.GetString(133316853)
                    .GetLabel212().Show()
                    .GetLabel20().Show()
                    .GetLabel18().Show()
                    .GetLabel19().Show()
                    .GetLabel14().Show()
                    .GetLabel15().Show()
                    .Label37.Show()
                    .Label36.Show()
                    .Label35.Show()
                    .Label34.Show()
                    .Label33.Show()
                    .Label32.Show()
                    .GetLabel212().Text = "Dust Layer Thickness (mm)"
                    .GetLabel20().Text = ResourceStrings.GetString(133316722)
                    .GetLabel18().Text = ResourceStrings.GetString(133316710)
                    .GetLabel19().Text = ResourceStrings.GetString(133316751)
                    .GetLabel14().Text = ResourceStrings.GetString(133316781)
                    .GetLabel15().Text = ResourceStrings.GetString(133316820)
                End With
            ' Mixture.dat uses the widest layout and also needs the two temperature inputs on the
            ' form.
            Case "Mixture.dat"
                Do While Not EOF(1) ' Loop until end of file.
                    Input(1, StrLine)               ' Read line into variable.
                    If I = 1 Then
                        MainForm.DefInstance.Combox_dataload.Items.Add(CType(StrLine, String))
                        ' −23 gives 24 fields per record; LookupRecord does not depend on this
                        ' size for this file because it compares every field with the wanted name.
                        I = -23
                    End If
                    I = I + 1
                Loop
                With MainForm.DefInstance
                    ' Besides the value labels, this view shows GetTextBox03 and GetText16, whose
                    ' text LookupRecord uses as temperatures, and the extra result labels Label7
                    ' and Label23 to Label27.
                    .GetLabel182().Show()
                    .Label8.Show()
                    .GetTextBox03().Show()
                    .Label9.Show()
                    .GetText16().Show()
                    .GetButton01().Show()
                    .GetLabel17().Show()
                    .GetLabel212().Show()
                    .GetLabel20().Show()
                    .GetLabel18().Show()
                    .GetLabel19().Show()
                    .GetLabel14().Show()
                    .GetLabel15().Show()
                    .GetLabel16().Show()
                    .GetLabel172().Show()
                    .GetLabel112().Show()
                    .GetLabel122().Show()
                    .GetLabel13().Show()
                    .GetLabel23().Show()
                    .GetLabel242().Show()
                    .GetLabel252().Show()
                    .GetLabel26().Show()
                    .GetLabel162().Show()
                    .Label7.Show()
                    .Label23.Show()
                    .Label24.Show()
                    .Label25.Show()
                    .Label26.Show()
                    .Label27.Show()
                    .Label28.Show()
                    .Label29.Show()
                    .Label30.Show()
                    .Label31.Show()
                    .Label32.Show()
                    .Label33.Show()
                    .Label34.Show()
                    .Label35.Show()
                    .Label36.Show()
                    .Label37.Show()
                    .GetLabel1().Text = "Dataset"
                    .GetLabel22().Text = "Mixture"
                    .GetLabel212().Text = "kViscosity"
                    .GetLabel20().Text = "No. of Iterations"
                    .GetLabel18().Text = "Temp. Range"
                    .GetLabel19().Text = "Dens. Range"
                    .GetLabel14().Text = "State in Solution"
                    .GetLabel15().Text = ResourceStrings.GetString(133320609)
                    .GetLabel16().Text = ResourceStrings.GetString(133320640)
                    .GetLabel172().Text = ResourceStrings.GetString(133320677)
                    .GetLabel112().Text = ResourceStrings.GetString(133320249)
                    .GetLabel122().Text = ResourceStrings.GetString(133320257)
                    .GetLabel13().Text = ResourceStrings.GetString(133320347)
                    .GetLabel23().Text = ResourceStrings.GetString(133320359)
                    .GetLabel242().Text = ResourceStrings.GetString(133320431)
                    .GetLabel252().Text = ResourceStrings.GetString(133319946)
                    .GetLabel26().Text = ResourceStrings.GetString(133319976)
                    .GetLabel162().Text = ResourceStrings.GetString(133320011)
                End With
        End Select

        ' Must close before LookupRecord reopens file number 1.
        FileClose(1)
        Cursor.Current = Cursors.Default   ' Returns the cursor to default.
        ' Selects the first listed name; with an empty list Items.Item(0) raises, and because
        ' trapping is off the error reaches the caller.
        MainForm.DefInstance.Combox_dataload.Text = MainForm.DefInstance.Combox_dataload.Items.Item(0)
        ' Fills the value labels for the first record just selected.
        LookupRecord(Str1, MainForm.DefInstance.Combox_dataload.Text)

' Reached both by falling through after a normal run and by a failed setup step, so
' ApplicationHelper.ReportError() runs on both paths.
ErrorHandler:
        ApplicationHelper.ReportError()
    End Sub
    ''' <summary>
    ''' Str1 picks the file and its block layout; str2 is the record name, compared
    ''' case-insensitively. An empty str2 does nothing except in the Mixture case, which has no such
    ''' check. Every branch returns right after a match or at end of file, so ErrorHandler runs only
    ''' for a trapped error or when the Select ends without returning.
    ''' </summary>
    Sub LookupRecord(ByVal Str1 As String, ByVal str2 As String)
        Dim a1 As String = String.Empty
        Dim b1 As String = String.Empty
        Dim c As String = String.Empty
        Dim d As String = String.Empty
        Dim e As String = String.Empty
        Dim f As String = String.Empty
        Dim Asplit As String = String.Empty
        Dim Bsplit As String = String.Empty
        Dim Csplit As String = String.Empty
        Dim Psplit As String = String.Empty
        Dim Ksplit As String = String.Empty
        ' All are Strings; the Mixture branch uses them in arithmetic through implicit conversion,
        ' so non-numeric text there raises error 13.
        Dim Vap, temp1, th1, temp3, th2, Tmin, Tmax, M, X, Y, Z, Ma As String

        Vap = String.Empty
        temp3 = String.Empty
        th2 = String.Empty
        temp1 = String.Empty
        th1 = String.Empty
        Tmin = String.Empty
        Tmax = String.Empty
        X = String.Empty
        Y = String.Empty
        Z = String.Empty

        M = String.Empty
        Ma = String.Empty

        ' Any run-time error below goes to ErrorHandler, which shows it and resumes at the next
        ' statement, so one failed step does not stop the later ones.
        On Error GoTo ErrorHandler
        Dim frmObj As MainForm

        frmObj = MainForm.DefInstance

        Select Case Str1
            Case "Viscosity.dat"
                If str2 <> String.Empty Then
                    ' Opened for each lookup and closed on every Return path below.
                    FileOpen(1, Application.StartupPath & "\tools\datafiles\" & Str1, OpenMode.Input)
                    While Not EOF(1)
                        ' A whole 15-field block is read on every pass, so the name check stays on
                        ' record starts as long as the file holds only whole records.
                        Input(1, StrLine)
                        Input(1, a1)
                        Input(1, b1)
                        Input(1, c)
                        Input(1, d)
                        Input(1, e)
                        Input(1, Asplit)
                        Input(1, Bsplit)
                        Input(1, Csplit)
                        Input(1, Psplit)
                        Input(1, f)
                        Input(1, M)
                        Input(1, X)
                        Input(1, Y)
                        Input(1, Z)

                        ' UCase on both sides, so "water" matches "WATER".
                        If UCase(StrLine) = UCase(str2) Then

                            ' a1 and b1 get no NULL check in this dataset and are shown as read;
                            ' they are written again unchanged below.
                            frmObj.Label37.Text = a1
                            frmObj.Label36.Text = b1
                            ' The literal text NULL in the file marks a missing value and is shown
                            ' as a dash.
                            If c = "NULL" Then
                                c = "-"
                            End If
                            If d = "NULL" Then
                                d = "-"
                            End If
                            If e = "NULL" Then
                                e = "-"
                            End If
                            If Asplit = "NULL" Then
                                Asplit = "-"
                            End If
                            If Bsplit = "NULL" Then
                                Bsplit = "-"
                            End If
                            If Csplit = "NULL" Then
                                Csplit = "-"
                            End If
                            If Psplit = "NULL" Then
                                Psplit = "-"
                            End If
                            If f = "NULL" Then
                                f = "-"
                            End If
                            If M = "NULL" Then
                                M = "-"
                            End If
                            If X = "NULL" Then
                                X = "-"
                            End If
                            If Y = "NULL" Then
                                Y = "-"
                            End If
                            If Z = "NULL" Then
                                Z = "-"
                            End If

                            frmObj.Label37.Text = a1
                            frmObj.Label36.Text = b1
                            frmObj.Label35.Text = c
                            frmObj.Label34.Text = d
                            frmObj.Label33.Text = e
                            frmObj.Label32.Text = Asplit
                            frmObj.Label31.Text = Bsplit
                            frmObj.Label30.Text = Csplit
                            frmObj.Label29.Text = Psplit
                            ' The last five fields share one label, joined by commas: f = 1.2, M =
                            ' NULL, X = 3, Y = 4, Z = 5 gives "1.2,-,3,4,5".
                            frmObj.Label28.Text = f & "," & M & "," & X & "," & Y & "," & Z
                            ' Closed before Return so file number 1 is free for the next call.
                            FileClose(1)

                            Return
                        End If
                        ' Ends the search after the last block with no match and leaves the labels
                        ' as they were.
                        If EOF(1) Then
                            FileClose(1)
                            Return
                        End If
                    End While
                End If
            Case "Explosivity.dat"
                ' Explosivity: the name plus ten values, all NULL-checked, written to Label37 down
                ' to Label28 in file order.
                If str2 <> String.Empty Then
                    FileOpen(1, Application.StartupPath & "\tools\datafiles\" & Str1, OpenMode.Input)
                    While Not EOF(1)
                        Input(1, StrLine)
                        Input(1, a1)
                        Input(1, b1)
                        Input(1, c)
                        Input(1, d)
                        Input(1, e)
                        Input(1, Asplit)
                        Input(1, Bsplit)
                        Input(1, Csplit)
                        Input(1, Psplit)
                        Input(1, f)

                        If UCase(StrLine) = UCase(str2) Then

                            If a1 = "NULL" Then

                                a1 = "-"

                            End If
                            If b1 = "NULL" Then
                                b1 = "-"
                            End If
                            frmObj.Label37.Text = a1
                            frmObj.Label36.Text = b1
                            If c = "NULL" Then
                                c = "-"
                            End If
                            If d = "NULL" Then
                                d = "-"
                            End If
                            If e = "NULL" Then
                                e = "-"
                            End If
                            If Asplit = "NULL" Then
                                Asplit = "-"
                            End If
                            If Bsplit = "NULL" Then
                                Bsplit = "-"
                            End If
                            If Csplit = "NULL" Then
                                Csplit = "-"
                            End If
                            If Psplit = "NULL" Then
                                Psplit = "-"
                            End If
                            If f = "NULL" Then
                                f = "-"
                            End If

                            frmObj.Label35.Text = c
                            frmObj.Label34.Text = d
                            frmObj.Label33.Text = e
                            frmObj.Label32.Text = Asplit
                            frmObj.Label31.Text = Bsplit
                            frmObj.Label30.Text = Csplit
                            frmObj.Label29.Text = Psplit
                            ' Only f goes to Label28 here, unlike the five joined values in the
                            ' Viscosity layout.
                            frmObj.Label28.Text = f
                            FileClose(1)

                            Return
                        End If
                        If EOF(1) Then
                            FileClose(1)
                            Return
                        End If
                    End While
                End If
            Case "Solvent.dat"
                If str2 <> String.Empty Then
                    ' Solvent: the name plus five values for Label37 to Label33; Label28 to
                    ' Label32 keep whatever text they already had.
                    FileOpen(1, Application.StartupPath & "\tools\datafiles\" & Str1, OpenMode.Input)
                    While Not EOF(1)
                        Input(1, StrLine)
                        Input(1, a1)
                        Input(1, b1)
                        Input(1, c)
                        Input(1, d)
                        Input(1, e)
                        If UCase(StrLine) = UCase(str2) Then

                            If a1 = "NULL" Then

                                a1 = "-"

                            End If
                            If b1 = "NULL" Then
                                b1 = "-"
                            End If
                            frmObj.Label37.Text = a1
                            frmObj.Label36.Text = b1
                            If c = "NULL" Then
                                c = "-"
                            End If
                            If d = "NULL" Then
                                d = "-"
                            End If
                            If e = "NULL" Then
                                e = "-"
                            End If

                            frmObj.Label35.Text = c
                            frmObj.Label34.Text = d
                            frmObj.Label33.Text = e

                            FileClose(1)

                            Return
                        End If
                        If EOF(1) Then
                            FileClose(1)
                            Return
                        End If
                    End While
                End If
            Case "SolventEx.dat"
                If str2 <> String.Empty Then
                    ' Same six-field layout and label mapping as Solvent.dat.
                    FileOpen(1, Application.StartupPath & "\tools\datafiles\" & Str1, OpenMode.Input)
                    While Not EOF(1)
                        Input(1, StrLine)
                        Input(1, a1)
                        Input(1, b1)
                        Input(1, c)
                        Input(1, d)
                        Input(1, e)
                        If UCase(StrLine) = UCase(str2) Then

                            If a1 = "NULL" Then

                                a1 = "-"

                            End If
                            If b1 = "NULL" Then
                                b1 = "-"
                            End If
                            frmObj.Label37.Text = a1
                            frmObj.Label36.Text = b1
                            If c = "NULL" Then
                                c = "-"
                            End If
                            If d = "NULL" Then
                                d = "-"
                            End If
                            If e = "NULL" Then
                                e = "-"
                            End If

                            frmObj.Label35.Text = c
                            frmObj.Label34.Text = d
                            frmObj.Label33.Text = e

                            FileClose(1)

                            Return
                        End If
                        If EOF(1) Then
                            FileClose(1)
                            Return
                        End If
                    End While
                End If
            Case "Mix-Solid.dat"
                If str2 <> String.Empty Then
                    ' The name plus six values; the sixth, Asplit, goes to Label32.
                    FileOpen(1, Application.StartupPath & "\tools\datafiles\" & Str1, OpenMode.Input)
                    While Not EOF(1)
                        Input(1, StrLine)
                        Input(1, a1)
                        Input(1, b1)
                        Input(1, c)
                        Input(1, d)
                        Input(1, e)
                        Input(1, Asplit)
                        If UCase(StrLine) = UCase(str2) Then

                            If a1 = "NULL" Then

                                a1 = "-"

                            End If
                            If b1 = "NULL" Then
                                b1 = "-"
                            End If
                            frmObj.Label37.Text = a1
                            frmObj.Label36.Text = b1
                            If c = "NULL" Then
                                c = "-"
                            End If
                            If d = "NULL" Then
                                d = "-"
                            End If
                            If e = "NULL" Then
                                e = "-"
                            End If
                            If Asplit = "NULL" Then
                                Asplit = "-"
                            End If

                            frmObj.Label35.Text = c
                            frmObj.Label34.Text = d
                            frmObj.Label33.Text = e
                            frmObj.Label32.Text = Asplit

                            FileClose(1)

                            Return
                        End If
                        If EOF(1) Then
                            FileClose(1)
                            Return
                        End If
                    End While
                End If
            ' Resource-named file with 7-field records, mapped to the labels like Mix-Solid.dat.
            Case ResourceStrings.GetString(133213497)
                If str2 <> String.Empty Then
                    FileOpen(1, Application.StartupPath & "\tools\datafiles\" & Str1, OpenMode.Input)
                    While Not EOF(1)
                        Input(1, StrLine)
                        Input(1, a1)
                        Input(1, b1)
                        Input(1, c)
                        Input(1, d)
                        Input(1, e)
                        Input(1, Asplit)
                        If UCase(StrLine) = UCase(str2) Then

                            If a1 = "NULL" Then

                                a1 = "-"

                            End If
                            If b1 = "NULL" Then
                                b1 = "-"
                            End If
                            frmObj.Label37.Text = a1
                            frmObj.Label36.Text = b1
                            If c = "NULL" Then
                                c = "-"
                            End If
                            If d = "NULL" Then
                                d = "-"
                            End If
                            If e = "NULL" Then
                                e = "-"
                            End If
                            If Asplit = "NULL" Then
                                Asplit = "-"
                            End If

                            frmObj.Label35.Text = c
                            frmObj.Label34.Text = d
                            frmObj.Label33.Text = e
                            frmObj.Label32.Text = Asplit

                            FileClose(1)

                            Return
                        End If
                        If EOF(1) Then
                            FileClose(1)
                            Return
                        End If
                    End While
                End If
            ' 6-field records shown shifted by one: the name goes to Label37 and a1 to e go to
            ' Label36 down to Label32.
            Case ResourceStrings.GetString(133213529)
                If str2 <> String.Empty Then
                    FileOpen(1, Application.StartupPath & "\tools\datafiles\" & Str1, OpenMode.Input)
                    While Not EOF(1)
                        Input(1, StrLine)
                        Input(1, a1)
                        Input(1, b1)
                        Input(1, c)
                        Input(1, d)
                        Input(1, e)
                        If UCase(StrLine) = UCase(str2) Then

                            If a1 = "NULL" Then

                                a1 = "-"

                            End If
                            If b1 = "NULL" Then
                                b1 = "-"
                            End If
                            frmObj.Label37.Text = StrLine
                            frmObj.Label36.Text = a1
                            If c = "NULL" Then
                                c = "-"
                            End If
                            If d = "NULL" Then
                                d = "-"
                            End If
                            If e = "NULL" Then
                                e = "-"
                            End If

                            frmObj.Label35.Text = b1
                            frmObj.Label34.Text = c
                            frmObj.Label33.Text = d
                            frmObj.Label32.Text = e

                            FileClose(1)

                            Return
                        End If
                        If EOF(1) Then
                            FileClose(1)
                            Return
                        End If
                    End While
                End If
            ' No empty-name check here, and the file is scanned one field at a time, so any field
            ' whose text equals the name counts as a match, not only a record start.
            Case "Mixture.dat"

                FileOpen(1, Application.StartupPath & "\tools\datafiles\" & Str1, OpenMode.Input)
                While Not EOF(1)
                    Input(1, StrLine)
                    If UCase(StrLine) = UCase(str2) Then
                        ' The 23 fields after the matched one, the rest of the 24-field record
                        ' LoadRecordFile counts, are read in order; the first of them is shown in
                        ' GetLabel17.
                        Input(1, StrLine)
                        Input(1, a1)
                        Input(1, b1)
                        Input(1, c)
                        Input(1, d)
                        Input(1, e)
                        Input(1, Asplit)
                        Input(1, Bsplit)
                        Input(1, Csplit)
                        Input(1, Psplit)
                        Input(1, f)
                        Input(1, M)
                        Input(1, X)
                        Input(1, Y)
                        Input(1, Z)
                        Input(1, Ma)
                        Input(1, Vap)
                        Input(1, temp1)
                        Input(1, th1)
                        Input(1, temp3)
                        Input(1, th2)
                        Input(1, Tmin)
                        Input(1, Tmax)
                        frmObj.GetLabel17().Text = StrLine
                        ' a1 is shown as read, without the NULL check the following fields get.
                        frmObj.Label37.Text = a1
                        If b1 = "NULL" Then
                            frmObj.Label36.Text = "-"
                        Else
                            frmObj.Label36.Text = b1
                        End If
                        If c = "NULL" Then
                            frmObj.Label35.Text = "-"
                        Else
                            frmObj.Label35.Text = c
                        End If
                        If d = "NULL" Then
                            frmObj.Label34.Text = "-"
                        Else
                            frmObj.Label34.Text = d
                        End If
                        If e = "NULL" Then
                            frmObj.Label33.Text = "-"
                        Else
                            frmObj.Label33.Text = e
                        End If
                        If Asplit = "NULL" Then
                            frmObj.Label32.Text = "-"
                        Else
                            frmObj.Label32.Text = Asplit
                        End If
                        If Bsplit = "NULL" Then
                            frmObj.Label31.Text = "-"
                        Else
                            frmObj.Label31.Text = Bsplit
                        End If
                        If Csplit = "NULL" Then
                            frmObj.Label30.Text = "-"
                        Else
                            frmObj.Label30.Text = Csplit
                        End If
                        If Psplit = "NULL" Then
                            frmObj.Label29.Text = "-"
                        Else
                            frmObj.Label29.Text = Psplit
                        End If
                        ' L_p is a String, so the product is stored as text and converted back for
                        ' the power below.
                        Dim L_p As String

                        If f = "NULL" Or M = "NULL" Then
                            frmObj.Label28.Text = "-"
                        Else
                            ' The base-10 log of the result is f·(1/T − 1/M), with T taken from
                            ' GetTextBox03: f = 1000, M = 500, T = 250 gives 1000·(0.004 − 0.002)
                            ' = 2, so Label28 shows 100. Empty or non-numeric T raises error 13.
                            L_p = f * ((1 / frmObj.GetTextBox03().Text) - (1 / M))

                            frmObj.Label28.Text = 10 ^ L_p
                        End If
                        If X = "NULL" Then
                            frmObj.Label27.Text = "-"
                        Else
                            frmObj.Label27.Text = X
                        End If
                        If Y = "NULL" Then
                            frmObj.Label26.Text = "-"
                        Else
                            frmObj.Label26.Text = Y
                        End If
                        ' Needs all four coefficients; any NULL shows a dash.
                        If Z = "NULL" Or Ma = "NULL" Or Vap = "NULL" Or temp1 = "NULL" Then

                            frmObj.Label25.Text = "-"
                        Else
                            ' Cubic in T: Z + Ma·T + Vap·T² + temp1·T³. With Z = 1, Ma = 0.1, Vap
                            ' = 0.001, temp1 = 0 and T = 10 this gives 1 + 1 + 0.1 + 0 = 2.1. Z is
                            ' text, but + with a numeric operand adds instead of joining strings.
                            frmObj.Label25.Text = Z + (Ma * frmObj.GetTextBox03().Text) + (Vap * (frmObj.GetTextBox03().Text ^ 2)) + (temp1 * (frmObj.GetTextBox03().Text ^ 3))
                        End If
                        ' Any missing fit value sets both temperature bounds to 0; the range check
                        ' further down then replaces any positive GetText16 entry with 0.
                        If Tmin = "NULL" Or Tmax = "NULL" Or th1 = "NULL" Or temp3 = "NULL" Or th2 = "NULL" Then
                            frmObj.Label23.Text = 0
                            frmObj.Label7.Text = 0
                            frmObj.Label24.Text = "-"
                        Else
                            ' The bounds are turned into kelvin by adding 273, so Tmin = 25 gives
                            ' 298.
                            frmObj.Label23.Text = Tmin + 273
                            frmObj.Label7.Text = Tmax + 273
                            ' First estimate at the lower bound and without th2: th1 = 10, temp3 =
                            ' 2980 and Label23 = 298 give Exp(10 − 10) = 1.
                            frmObj.Label24.Text = Exp(th1 - temp3 / frmObj.Label23.Text)

                        End If

                        ' The record is fully read, so the file is closed here; the remaining
                        ' steps use only the form.
                        FileClose(1)
                        ' If the text is empty, 298 is put in and the Sub ends before the
                        ' recalculation below.
                        If frmObj.GetTextBox03().Text = String.Empty Then
                            frmObj.GetTextBox03().Text = 298
                            Exit Sub
                        End If
                        ' Recomputes Label28 with the same formula, this time through
                        ' CDbl(CStr(...)), skipped when f or M is NULL as in the first pass.
                        If f = "NULL" Or M = "NULL" Then
                        Else
                            L_p = f * ((1 / frmObj.GetTextBox03().Text) - (1 / M))
                            frmObj.Label28.Text = CDbl(CStr(10 ^ L_p))
                        End If
                        If Z = "NULL" Or Ma = "NULL" Or Vap = "NULL" Or temp1 = "NULL" Then
                        Else

                            ' The same cubic again, stored through CDbl, skipped when any of its
                            ' four coefficients is NULL as in the first pass.
                            frmObj.Label25.Text = CDbl(Z + (Ma * frmObj.GetTextBox03().Text) + (Vap * (frmObj.GetTextBox03().Text ^ 2)) + (temp1 * (frmObj.GetTextBox03().Text ^ 3)))
                        End If
                        ' Same rule for the second temperature box: empty becomes 298 and the
                        ' Sub ends.
                        If frmObj.GetText16().Text = String.Empty Then
                            frmObj.GetText16().Text = 298
                            Exit Sub
                        End If
                        ' Stops if Label23 holds the literal text NULL.
                        If frmObj.Label23.Text = "NULL" Then
                            Exit Sub
                        End If
                        ' Range check in kelvin: with Tmin = 25 and Tmax = 100 the bounds are 298
                        ' and 373, so an entry of 400 is replaced with 298 and Label24 keeps its
                        ' first estimate. Val reads the leading number and gives 0 for non-numeric
                        ' text.
                        If Val(frmObj.GetText16().Text) < Val(frmObj.Label23.Text) Or Val(frmObj.GetText16().Text) > Val(frmObj.Label7.Text) Then
                            frmObj.GetText16().Text = frmObj.Label23.Text
                        Else
                            ' Antoine-style form exp(th1 − temp3/(T + th2)): th1 = 10, temp3 =
                            ' 3000, th2 = −2 and T = 302 give 3000/300 = 10 and Exp(0) = 1.
                            frmObj.Label24.Text = CDbl(CStr(Exp(th1 - temp3 / (CDbl(frmObj.GetText16().Text) + th2))))
                        End If

                        ' Returns before ErrorHandler; the file is already closed.
                        Return
                    End If
                    ' Reached for each field that did not match; the search ends at end of file.
                    If EOF(1) Then
                        FileClose(1)
                        Return
                    End If
                End While
            Case "Log.dat"
                ' Log.dat records hold 7 fields; LoadRecordFile has no case for this file.
                If str2 <> String.Empty Then
                    FileOpen(1, Application.StartupPath & "\tools\datafiles\" & Str1, OpenMode.Input)
                    While Not EOF(1)
                        Input(1, StrLine)
                        Input(1, a1)
                        Input(1, b1)
                        Input(1, c)
                        Input(1, d)
                        Input(1, e)
                        Input(1, Asplit)
                        If UCase(StrLine) = UCase(str2) Then

                            ' The fields go to labels on a second form rather than the main form.
                            MainForm2.GetInstance().BpelemLabel.Text = e
                            MainForm2.GetInstance().DelemLabel.Text = c
                            MainForm2.GetInstance().elname.Text = StrLine
                            MainForm2.GetInstance().MpelemLabel.Text = d
                            MainForm2.GetInstance().ShelemLabel.Text = Asplit
                            MainForm2.GetInstance().ZnumLabel.Text = a1
                            MainForm2.GetInstance().MlmassLabel.Text = b1
                            ' Fix drops the fractional part of b1 before a1 is subtracted: b1 =
                            ' 23.9 and a1 = 11 give 23 − 11 = 12.
                            MainForm2.GetInstance().ntrons.Text = Fix(b1) - a1
                            ' Adds b1 to the running total in the result text, so "1.5" and then
                            ' "2.0" give 3.5.
                            DialogFactory.GetInstance().ResultLabel.Text = Val(DialogFactory.GetInstance().ResultLabel.Text) + Val(b1)
                            ' Closed before the modal ShowDialog, so file number 1 is not held
                            ' while the dialog is open.
                            FileClose(1)
                            MainForm2.GetInstance().ShowDialog()

                            Return
                        End If
                        If EOF(1) Then
                            FileClose(1)
                            Return
                        End If
                    End While
                End If
        End Select
        ' Also reached when no Case matches Str1, when str2 is empty, or when the file has no
        ' fields; execution then falls into ErrorHandler with Err.Number 0, which no Case matches.
        frmObj = Nothing
ErrorHandler:
        ' Shared handler for every error jump in this Sub, including failures of FileOpen and
        ' Input.
        Select Case Err.Number
            Case 13         ' Type mismatch.
                MsgBox("Type mismatch trapped, " & _
                    Err.Number & Err.Description)
                ' Continues at the statement after the failing one; for example, a non-numeric
                ' temperature in the Mixture branch shows this message and the remaining label
                ' updates still run.
                Resume Next

            ' Errors numbered above 1000 match no Case and end the Sub without a message.
            Case 1 To 12, 14 To 1000
                ' All errors from 1 through 1000, 
                ' except 13.
                MsgBox("Error number " & _
                    Err.Number & Err.Description)
                ' Same resume rule as for error 13.
                Resume Next

        End Select

    End Sub
    ''' <summary>
    ''' cx picks the action: 1 loads a screen capture named by Myline, 2 lets the user pick a file,
    ''' 3 and 4 zoom in and out by 5%, and 5 to 8 rotate or flip. Any other value only repaints.
    ''' Myline is used only by action 1.
    ''' </summary>
    Sub ApplyImageAction(ByVal cx As Integer, ByVal Myline As String)

        Dim test As String

        With MainForm.DefInstance
            ' Under Mono, libgdiplus cannot rotate a bitmap that has already been drawn, so the
            ' rotations and flips turn a fresh copy of the picture.
            If cx >= 5 AndAlso cx <= 8 Then .GetPb1().Image = CType(.GetPb1().Image.Clone(), Image)
            Select Case cx

                Case 1

                    Try

                        ' The file name is "ScreenCapture " with a trailing space followed by
                        ' Myline, in tools\Genstuff under the start-up path.
                        .GetPb1().Image = Image.FromFile(Application.StartupPath + "\tools\Genstuff\ScreenCapture " & Myline)


                    Catch e As Exception

                        ' A missing or unreadable file is only written to the console, and the
                        ' current image stays.
                        System.Console.WriteLine(e.StackTrace)
                    End Try

                Case 2

                    Try
                        ' A new dialog is created on every call and stored through SetDlgfile.
                        .SetDlgfile(New OpenFileDialog())

                        .GetDlgfile().Filter = "Bitmap Image (*.bmp)|*.bmp|All files (*.*)|*.*"
                        ' FilterIndex is 1-based, so the bitmap filter is selected first.
                        .GetDlgfile().FilterIndex = 1


                        ' Cancel leaves the image unchanged.
                        If (.GetDlgfile().ShowDialog() = DialogResult.OK) Then
                            test = .GetDlgfile().FileName

                            .GetPb1().Image = Image.FromFile(test)
                        End If
                    Catch e As Exception

                        System.Console.WriteLine(e.StackTrace)
                    End Try
                Case 3
                    ' Zooming in keeps the centre fixed: the box moves up and left by 2.5% of its
                    ' size, then grows by 5%. Height 200 at Top 100 gives Top 95 and Height 210,
                    ' and the centre stays at 200. Position must change before size, because the
                    ' offsets use the old size.
                    .GetPb1().Top = .GetPb1().Top - (.GetPb1().Height) * 0.025
                    .GetPb1().Left = .GetPb1().Left - (.GetPb1().Width) * 0.025
                    ' The Double results are rounded to whole pixels when assigned back to the
                    ' Integer size properties.
                    .GetPb1().Height = .GetPb1().Height + ((.GetPb1().Height) * 0.05)
                    .GetPb1().Width = .GetPb1().Width + ((.GetPb1().Width) * 0.05)

                Case 4
                    ' Zooming out is the reverse: move down and right by 2.5% of the old size,
                    ' then shrink by 5%.
                    .GetPb1().Top = .GetPb1().Top + ((.GetPb1().Height) * 0.025)
                    .GetPb1().Left = .GetPb1().Left + ((.GetPb1().Width) * 0.025)
                    .GetPb1().Height = .GetPb1().Height - ((.GetPb1().Height) * 0.05)
                    .GetPb1().Width = .GetPb1().Width - ((.GetPb1().Width) * 0.05)
                Case 5
                    ' RotateFlip changes the Image object itself; with no image loaded Image is
                    ' Nothing and the call raises, since these cases have no Try.
                    .GetPb1().Image.RotateFlip(RotateFlipType.Rotate90FlipNone)
                Case 6
                    ' Rotates 90° and then mirrors horizontally.
                    .GetPb1().Image.RotateFlip(RotateFlipType.Rotate90FlipX)
                Case 7
                    ' Rotates 270° clockwise, the reverse of action 5.
                    .GetPb1().Image.RotateFlip(RotateFlipType.Rotate270FlipNone)
                Case 8
                    ' Rotates 270° and then mirrors horizontally.
                    .GetPb1().Image.RotateFlip(RotateFlipType.Rotate270FlipX)
            End Select
            ' Repaints for every action, so a new image, size or rotation shows at once.
            .GetPb1().Refresh()
        End With

    End Sub

End Module
