Imports System.IO

Friend NotInheritable Class MainForm3
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Shared default instance that GetInstance returns; it is set from the constructor, so it
    ''' points at the first qualifying form built.
    ''' </summary>
    Private Shared _defaultInstance As MainForm3
    ''' <summary>
    ''' True only while GetInstance is constructing a form, so that the constructor registers that
    ''' new form as the default.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As Boolean
    Public Sub New()
        MyBase.New()
        If _defaultInstance Is Nothing Then
            If m_vb6FormDefInstance Then
                _defaultInstance = Me
            Else
                ' Any exception from the reflection check is swallowed, which leaves the default
                ' instance unset.
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        _defaultInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Public Shared Function GetInstance() As MainForm3
        ' A form that was closed and disposed is never handed out again; a fresh one is built in
        ' its place.
        If _defaultInstance Is Nothing OrElse _defaultInstance.IsDisposed Then
            m_vb6FormDefInstance = True
            _defaultInstance = New MainForm3()
            ' The flag is reset so that later plain New calls do not replace the default.
            m_vb6FormDefInstance = False
        End If
        Return _defaultInstance
    End Function

    ''' <summary>
    ''' Replaces the default without checks; passing Nothing makes the next GetInstance build a new
    ''' form.
    ''' </summary>
    Public Shared Sub SetInstance(ByVal inst As MainForm3)
        _defaultInstance = inst
    End Sub

    Private Sub HeadingLabel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HeadingLabel.Click

    End Sub

    Private Sub CloseButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

    Private Sub TitleLabel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TitleLabel.Click

    End Sub

    Private Sub FirstLinkLabel_LinkClicked(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub
    Private Sub FirstLinkLabel_LinkClicked_2(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles FirstLinkLabel.LinkClicked
        Calculator.OpenFile("http://peer.solbeno.edu/")
    End Sub

    Private Sub SecondLinkLabel_LinkClicked(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles SecondLinkLabel.LinkClicked
        Calculator.OpenFile("http://peer.solbeno.edu/cosmos")
    End Sub


    Private Sub DisclaimerTextBox_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DisclaimerTextBox.TextChanged

    End Sub

    Private Sub MainForm3_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim ioStreamName As String
        ' A missing file leaves the box empty.
        ioStreamName = System.Windows.Forms.Application.StartupPath & "\DISCLAIMER.txt"
        If (IO.File.Exists(ioStreamName)) Then
            Using ioStream As New System.IO.StreamReader(ioStreamName)
            ' ReadLine drops line breaks, so the file's lines are joined with no separator, and
            ' each append raises DisclaimerTextBox.TextChanged.
            While (ioStream.Peek() > 0)
                Me.DisclaimerTextBox.Text &= (ioStream.ReadLine)
            End While
            End Using
        End If
    End Sub
End Class
