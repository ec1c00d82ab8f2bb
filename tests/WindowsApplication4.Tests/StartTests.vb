Imports System.Collections.Generic
Imports System.IO
Imports System.Linq
Imports System.Threading
Imports Microsoft.Win32
Imports WindowsApplication4

Public Class StartTests

    ' Sub Main runs in an AppDomain of its own: Mono reads MONO_REGISTRY_PATH once per domain, the
    ' splash reads the program's app.config there, and the domain's first MainForm is DefInstance
    ' as at a real start. The domain is unloaded afterwards, also when the program sits in a dialog.
    Private Shared Function Start(ByVal counter As Integer) As String()
        Dim store = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim bin = AppDomain.CurrentDomain.BaseDirectory
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", store)
        Dim domain = AppDomain.CreateDomain("start", Nothing, New AppDomainSetup With {
            .ApplicationBase = bin, .ConfigurationFile = Path.Combine(bin, "WindowsApplication4.exe.config")})
        Try
            Dim run = CType(domain.CreateInstanceAndUnwrap(GetType(StartRun).Assembly.FullName, GetType(StartRun).FullName), StartRun)
            Return run.Run(counter)
        Finally
            AppDomain.Unload(domain)
            Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", Nothing)
            Directory.Delete(store, True)
        End Try
    End Function

    ' The unregistered title Sub Main gives the main window.
    Private Shared ReadOnly Title As String = ResourceStrings.cpn(133176976) & ResourceStrings.cpn(133171530) & ResourceStrings.cpn(133176843) & ResourceStrings.cpn(133177054)

    <Fact>
    Public Sub StartShowsSplashThenMainWindowAndCountsTheLaunch()
        Dim seen = Start(0)
        Assert.Equal(New String() {"frmsplash", "MainForm " & Title, "counter 1", "returned"}, seen)
    End Sub

    <Fact>
    Public Sub TwentiethLaunchAsksForActivationAndAWrongEntryDoesNotRegister()
        Dim seen = Start(20)
        Assert.Equal(New String() {"message", "ActivationForm", "counter 20", "password ", "title " & Title}, seen)
    End Sub

End Class

Public Class StartRun
    Inherits MarshalByRefObject

    Private ReadOnly seen As New List(Of String)
    Private ReadOnly done As New ManualResetEvent(False)
    Private busy, answered As Boolean

    Public Function Run(ByVal counter As Integer) As String()
        Dim key = Registry.LocalMachine.CreateSubKey(ResourceStrings.cpn(133177294))
        key.SetValue(ResourceStrings.cpn(133176620), counter)
        key.Close()
        Dim t As New Thread(
            Sub()
                Dim timer As New System.Windows.Forms.Timer With {.Interval = 300}
                AddHandler timer.Tick, AddressOf Tick
                timer.Start()
                MainForm.Main(Nothing)
                seen.Add("returned")
                done.Set()
            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        done.WaitOne(60000)
        Return seen.ToArray()
    End Function

    Private Function Counter() As String
        Dim key = Registry.LocalMachine.OpenSubKey(ResourceStrings.cpn(133177294))
        Counter = "counter " & CStr(key.GetValue(ResourceStrings.cpn(133176620)))
        key.Close()
    End Function

    ' Answers each window as a user would: Continue on the splash, OK on a message, a wrong entry
    ' in the activation dialog (which then stays open); the main window is looked at and closed.
    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
        If busy Then Return
        busy = True
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If Not f.Visible Then
            ElseIf TypeOf f Is frmsplash Then
                seen.Add("frmsplash")
                CType(f, frmsplash).Button1.PerformClick()
            ElseIf TypeOf f Is MainForm Then
                seen.Add("MainForm " & f.Text)
                seen.Add(Counter())
                f.Close()
            ElseIf TypeOf f Is ActivationForm AndAlso Not answered Then
                seen.Add("ActivationForm")
                answered = True
                busy = False
                Dim a = CType(f, ActivationForm)
                a.txtpass.Text = "WRONG"
                a.btnpass.PerformClick()
                seen.Add(Counter())
                Dim key = Registry.LocalMachine.OpenSubKey(ResourceStrings.cpn(133177294))
                seen.Add("password " & CStr(key.GetValue(ResourceStrings.cpn(133171784))))
                key.Close()
                seen.Add("title " & MainForm.DefInstance.Text)
                done.Set()
            ElseIf Not TypeOf f Is ActivationForm Then
                seen.Add("message")
                f.Close()
            End If
        Next
        busy = False
    End Sub

End Class
