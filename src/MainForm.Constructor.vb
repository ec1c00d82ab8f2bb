Imports System.Drawing.Imaging
Imports ZedGraph

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
#Region " ***必需的设计器变量声明。 "

    '***必需的设计器变量声明。 
#End Region


#Region "窗成员"
    Dim bol_register As Boolean = False ''''是否加锁，false时不加锁
    Dim LastMousePoint As New Point
    Dim SelectedIndex As Integer = 0
    Dim RowIndex As Integer = 0
    Dim ColumnIndex As Integer = 0
    Dim PageIndex As Integer = 0
    Dim IsLoaded As Boolean = False
    Dim StepCounter As Int32 = 0 ''索引
    Dim ZoomLevel As Integer = 0 ''橘低标志
#End Region

#Region " 窗体 "

#Region " ***必需的设计器支持。 "

    '***必需的设计器支持。
    Public Sub New()
        ' The base Form constructor runs before anything else; the shared-instance check that
        ' follows only reads and assigns SharedInstance, and the controls are created
        ' afterwards by InitializeComponent.
        MyBase.New()
        ' Only the first qualifying MainForm becomes SharedInstance; once it is set, later
        ' instances skip this block entirely and are never made the shared one.
        If SharedInstance Is Nothing Then
            ' When IsInitialized is already true, the current instance is taken as the shared
            ' one straight away, without the entry-point test below.
            If IsInitialized Then
                SharedInstance = Me
            Else
                ' Otherwise the instance is shared only if its own type is the type that
                ' declares the executing assembly's entry point, that is, when this form is
                ' the startup class. If EntryPoint is Nothing, reading DeclaringType throws,
                ' the Catch swallows the exception, and SharedInstance stays Nothing for this
                ' instance.
                Try
                    If System.Reflection.Assembly.GetExecutingAssembly().EntryPoint.DeclaringType Is Me.GetType() Then
                        SharedInstance = Me
                    End If
                Catch ex As Exception
                End Try
            End If
        End If
        InitializeComponent()
        ' Runs after InitializeComponent so that the form's Menu property holds whatever
        ' InitializeComponent assigned; called earlier, it would receive the menu as it was
        ' before the controls existed.
        WireMenuEvents(Menu, AddressOf OnMenuItemClick, AddressOf HandleMenuItemEvent)
    End Sub
#End Region

    ''' <summary>
    ''' Fields declared WithEvents start as Nothing and let Handles clauses bind to whichever
    ''' control is assigned to them; any code that reads them must run after
    ''' InitializeComponent.
    ''' </summary>
    Public WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents TreeView1 As System.Windows.Forms.TreeView
    Public WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Public WithEvents PanelUnits As System.Windows.Forms.Panel
    Public WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Public WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Public WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Public WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Public WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Public WithEvents TxtUnitInput As System.Windows.Forms.TextBox
    ''' <summary>
    ''' ZedGraph chart control whose panes, curves and axis scales are changed through its
    ''' GraphPane; changes appear only once the control is redrawn.
    ''' </summary>
    Public WithEvents ZedGraphControl12 As ZedGraph.ZedGraphControl

#End Region


End Class
