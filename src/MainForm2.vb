Imports System.Windows.Forms
Partial Friend NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form

    Private Shared defaultInstance As MainForm2
    Private Shared initializingDefaultInstance As Boolean

    Public Sub New()
        MyBase.New()
        If defaultInstance Is Nothing Then
            ' Set only while GetInstance is constructing, so the form it creates becomes the
            ' shared default.
            If initializingDefaultInstance Then
                defaultInstance = Me
            Else
                Try
                    ' Otherwise this form becomes the default only when it declares the program's
                    ' entry point; any failure reading that is ignored and leaves no default.
                    If System.Reflection.Assembly.GetExecutingAssembly().EntryPoint.DeclaringType Is Me.GetType() Then
                        defaultInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        InitializeComponent()
    End Sub

    Public Shared Function GetInstance() As MainForm2
        ' A closed form is disposed, so the next call builds a fresh form.
        If defaultInstance Is Nothing OrElse defaultInstance.IsDisposed Then
            initializingDefaultInstance = True
            defaultInstance = New MainForm2()
            initializingDefaultInstance = False
        End If
        GetInstance = defaultInstance
    End Function

    Public Shared Sub SetInstance(ByVal value As MainForm2)
        defaultInstance = value
    End Sub

    Private Sub ExitButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ExitButton.Click
        ' Closes the shared default form, building one first if none is live.
        GetInstance().Close()
    End Sub
End Class
