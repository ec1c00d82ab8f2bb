Imports System.Collections.Generic
Imports System.IO
Imports System.Linq
Imports System.Threading
Imports Microsoft.Win32
Imports WindowsApplication4

Public Class MenuCommandTests

    ' Clicks a menu leaf while a timer answers the modal windows it opens (the trial nag first).
    Friend Shared Sub Click(ByVal id As Integer, ByVal answer As Action(Of Form))
        Dim f = MainForm.DefInstance
        ' Showing the window replays the tree selection an earlier test left, whose message boxes
        ' are closed here.
        MessageBoxes.Closed(Sub() f.Show())
        Using closer As New System.Windows.Forms.Timer With {.Interval = 50}
            ' Only the newest modal window is answered, once it shows.
            AddHandler closer.Tick, Sub()
                                        Dim top = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(o) o.Modal)
                                        If top IsNot Nothing AndAlso top.Visible Then answer(top)
                                    End Sub
            closer.Start()
            Menus.Leaf(f.Menu.MenuItems, ResourceStrings.cpn(id)).PerformClick()
        End Using
    End Sub

    ' The spreadsheet command selects the first leaf of its tree, which launches its folder's
    ' spreadsheets. The wildcard path can start nothing, so Process.Start fails and the code shows
    ' its error box after the two trial nags.
    <Fact>
    Public Sub SpreadsheetTreeLaunchReachesProcessStartWithTheBuiltPath()
        Dim shown As Integer = 0
        Click(133211372, Sub(o)
                             shown += 1
                             o.Close()
                         End Sub)
        Assert.Equal(Application.StartupPath & "\cal\*.xls", MainForm.DefInstance.GetProcesshelp().StartInfo.FileName)
        Assert.Equal(3, shown)
    End Sub

    <Fact>
    Public Sub HelpMenuShowsTheCurrentHelpText()
        Calculator.SetHelpText(16, String.Empty)
        Dim shown As String = Nothing
        Click(133176140, Sub(o)
                             If TypeOf o Is HelpDialog Then shown = CType(o, HelpDialog).HelpText.Text
                             o.Close()
                         End Sub)
        Assert.Equal(MainForm.DefInstance.GetRtxtInstr().Text, shown)
    End Sub

    ' UnitSettingsForm writes the program's key: the round trip runs in an AppDomain of its own,
    ' which reads a temporary MONO_REGISTRY_PATH.
    <Fact>
    Public Sub SettingsMenuSavesTheFormatToTheRegistry()
        Dim store = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", store)
        Dim domain = AppDomain.CreateDomain("settings", Nothing, New AppDomainSetup With {.ApplicationBase = AppDomain.CurrentDomain.BaseDirectory})
        Try
            Dim run = CType(domain.CreateInstanceAndUnwrap(GetType(SettingsRun).Assembly.FullName, GetType(SettingsRun).FullName), SettingsRun)
            ' The nag only: Load skips a unit index that is not a whole number.
            Assert.Equal(New String() {"message", "UnitSettingsForm", "¬¬¬¬¯", "¬¬¬¬¯", "closed"}, run.Run())
        Finally
            AppDomain.Unload(domain)
            Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", Nothing)
            Directory.Delete(store, True)
        End Try
    End Sub

End Class

Public Class SettingsRun
    Inherits MarshalByRefObject

    Public Function Run() As String()
        Dim seen As New List(Of String)
        Dim t As New Thread(
            Sub()
                ' As Sub Main and the installer (stubs/install-registry.sh) leave it.
                Calculator.ItemText7 = ResourceStrings.cpn(133177294)
                Registry.LocalMachine.CreateSubKey(Calculator.ItemText7).Close()
                MenuCommandTests.Click(133210552,
                    Sub(o)
                        If TypeOf o Is UnitSettingsForm Then
                            seen.Add("UnitSettingsForm")
                            Dim u = CType(o, UnitSettingsForm)
                            u.numdecplaces.Value = 2
                            u.chkscinotation.Checked = True
                            u.btnok.PerformClick()
                        Else
                            seen.Add("message")
                            o.Close()
                        End If
                    End Sub)
                Dim key = Registry.LocalMachine.OpenSubKey(Calculator.ItemText7)
                seen.Add(CStr(key.GetValue("NumericDecimalPlaces")))
                key.Close()
                seen.Add(Calculator.NumberFormat)
                If UnitSettingsForm.GetInstance().Visible = False Then seen.Add("closed")
            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        t.Join(60000)
        Return seen.ToArray()
    End Function

End Class
