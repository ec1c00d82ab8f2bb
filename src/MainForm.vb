Option Strict Off
Option Explicit On 
Imports System
Imports System.ComponentModel
Imports System.Resources
Imports System.Drawing.Point
Imports System.Drawing
Imports System.Windows.Forms
Imports Microsoft.VisualBasic
Imports ZedGraph
Imports System.Drawing.Drawing2D

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
#Region " OLD Windows Form Designer generated code "
#End Region
    ''' <summary>
    ''' Public, so code outside the assembly can read and change it too. As a String field it
    ''' starts as Nothing. VB's = operator treats Nothing and "" as equal, but String.Equals and
    ''' Is Nothing do not.
    ''' </summary>
    Public mnuselect As String
    ''' <summary>
    ''' Holds only a reference to a TreeView and starts as Nothing. Calling a member on it
    ''' before it is assigned throws NullReferenceException.
    ''' </summary>
    Dim _activeTree As TreeView
    ''' <summary>
    ''' Class-level Dim makes this field and PreviousSelection Private. Both start as Nothing,
    ''' with the same Nothing-versus-"" behaviour in comparisons.
    ''' </summary>
    Dim CurrentSelection As String
    Dim PreviousSelection As String
    ''' <summary>
    ''' Starts False and stays False until some code sets it.
    ''' </summary>
    Dim IsDragging As Boolean
    ''' <summary>
    ''' Bitmap and Graphics both implement IDisposable and hold GDI+ resources. A Graphics made
    ''' from a bitmap with Graphics.FromImage draws into that bitmap and can't be used once the
    ''' bitmap is disposed. Overwriting either field without calling Dispose leaves the old
    ''' resource held until finalization.
    ''' </summary>
    Dim GraphBitmap As Bitmap
    Dim DrawingSurface As Graphics
    ''' <summary>
    ''' In VB the one As clause at the end types every name in the list, so ZoomLevel, OffsetX,
    ''' OffsetY and LineCount are all Integer and all start at 0.
    ''' </summary>
    Dim OffsetX As Integer
    Dim OffsetY As Integer
    Dim LineCount As Integer
    ''' <summary>
    ''' VB identifiers are case-insensitive, so no other member named components, in any part of
    ''' this partial class, can sit beside this field. It is Nothing until something assigns a
    ''' container to it.
    ''' </summary>
    Private Components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Private Integer that starts at 0, separate from StepCounter.
    ''' </summary>
    Private LastStepValue As Integer
    Friend WithEvents MenuItem22 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Child controls such as the two ZedGraphControl fields are laid out relative to their
    ''' parent container, so moving or resizing the parent moves them with it.
    ''' </summary>
    Friend WithEvents PanelGraphs As System.Windows.Forms.Panel
    Friend WithEvents BoxGraphOptions As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal kept between Minimum and Maximum. Typed input is
    ''' clamped to that range, and setting Value in code outside it throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents MaxXAxis As System.Windows.Forms.NumericUpDown
    Friend WithEvents BtnApplyGraph As System.Windows.Forms.Button
    Friend WithEvents LabStep As System.Windows.Forms.Label
    Friend WithEvents TxtGrTitle As System.Windows.Forms.TextBox
    Friend WithEvents LabMaxX As System.Windows.Forms.Label
    Friend WithEvents LabGr6 As System.Windows.Forms.Label
    Friend WithEvents LabGr5 As System.Windows.Forms.Label
    Friend WithEvents LabMinX As System.Windows.Forms.Label
    Friend WithEvents LabGr4 As System.Windows.Forms.Label
    Friend WithEvents LabGr3 As System.Windows.Forms.Label
    Friend WithEvents LabGr2 As System.Windows.Forms.Label
    Friend WithEvents LabGr1 As System.Windows.Forms.Label
    ''' <summary>
    ''' MinXAxis and MaxXAxis are independent controls. Nothing in the controls keeps
    ''' MinXAxis.Value below MaxXAxis.Value, so the two can cross.
    ''' </summary>
    Friend WithEvents MinXAxis As System.Windows.Forms.NumericUpDown
    Friend WithEvents TxtGrLegend As System.Windows.Forms.TextBox
    ''' <summary>
    ''' NNum1 to NNum6 are six separate NumericUpDown controls. Each Value is a Decimal, so
    ''' passing it where a Double is expected needs a conversion such as CDbl, which Option
    ''' Strict Off lets happen implicitly.
    ''' </summary>
    Friend WithEvents NNum6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NNum5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NNum4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NNum3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NNum2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NNum1 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' NumStep has its own Minimum, Maximum and Increment. Its Value, like the others, is a
    ''' Decimal limited to that range.
    ''' </summary>
    Friend WithEvents NumStep As System.Windows.Forms.NumericUpDown
    Friend WithEvents TxtGrXAxis As System.Windows.Forms.TextBox
    Friend WithEvents TxtGrYAxis As System.Windows.Forms.TextBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    ''' <summary>
    ''' ColorDialog.ShowDialog returns DialogResult.OK only when the user confirms. On Cancel
    ''' its Color property keeps the value it had before, so reading Color without checking the
    ''' result picks up that earlier colour.
    ''' </summary>
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    ''' <summary>
    ''' TabControl.SelectedIndex is -1 only when the control has no pages. Changing it raises
    ''' SelectedIndexChanged just as a click on a tab does.
    ''' </summary>
    Friend WithEvents TabGrpControl As System.Windows.Forms.TabControl
    Friend WithEvents TabTitles As System.Windows.Forms.TabPage
    Friend WithEvents TabGrpOptions As System.Windows.Forms.TabPage
    ''' <summary>
    ''' CheckedChanged fires whether Checked is changed by the user or by code, so setting
    ''' Checked in code runs any handler for it.
    ''' </summary>
    Friend WithEvents ChkNoCurve As System.Windows.Forms.CheckBox
    Friend WithEvents TabGrGen As System.Windows.Forms.TabPage
    Friend WithEvents BtnAplyGrp As System.Windows.Forms.Button
    Friend WithEvents LabOptColour As System.Windows.Forms.Label
    Friend WithEvents BtnOptColour As System.Windows.Forms.Button
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents LabGraphType As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents TxtOptGrLegend As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    ''' <summary>
    ''' When no item is chosen, ComboBox.SelectedIndex is -1 and SelectedItem is Nothing, so
    ''' reading SelectedItem.ToString() at that point throws.
    ''' </summary>
    Friend WithEvents CmbAddGraph As System.Windows.Forms.ComboBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label88 As System.Windows.Forms.Label
    ''' <summary>
    ''' CmbFgMarkers and CmbMarkers are two separate lists. Choosing an item in one doesn't
    ''' change the other.
    ''' </summary>
    Friend WithEvents CmbFgMarkers As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents BtnPlotGraph As System.Windows.Forms.Button
    ''' <summary>
    ''' BtnDot and BtnPlusMinus are ordinary Buttons, like Btn0 to Btn9. Their Click events are
    ''' separate, so each needs its own handler or a Handles clause that lists several buttons.
    ''' </summary>
    Friend WithEvents BtnDot As System.Windows.Forms.Button
    Friend WithEvents BtnPlusMinus As System.Windows.Forms.Button
    Friend WithEvents BtnXValue As System.Windows.Forms.Button
    Friend WithEvents Btn8 As System.Windows.Forms.Button
    Friend WithEvents Btn5 As System.Windows.Forms.Button
    Friend WithEvents Btn3 As System.Windows.Forms.Button
    Friend WithEvents Btn7 As System.Windows.Forms.Button
    Friend WithEvents Btn4 As System.Windows.Forms.Button
    Friend WithEvents Btn6 As System.Windows.Forms.Button
    Friend WithEvents Btn2 As System.Windows.Forms.Button
    Friend WithEvents Btn9 As System.Windows.Forms.Button
    Friend WithEvents Btn1 As System.Windows.Forms.Button
    Friend WithEvents Btn0 As System.Windows.Forms.Button
    ''' <summary>
    ''' OperatorButton0 to OperatorButton6 skip 4 in this list. Names are only identifiers and
    ''' have no numeric meaning to the runtime.
    ''' </summary>
    Friend WithEvents OperatorButton1 As System.Windows.Forms.Button
    Friend WithEvents OperatorButton3 As System.Windows.Forms.Button
    Friend WithEvents OperatorButton2 As System.Windows.Forms.Button
    Friend WithEvents OperatorButton0 As System.Windows.Forms.Button
    Friend WithEvents OperatorButton6 As System.Windows.Forms.Button
    Friend WithEvents OperatorButton5 As System.Windows.Forms.Button
    Friend WithEvents CmdInvTrig As System.Windows.Forms.Button
    ''' <summary>
    ''' Shadows hides the inherited Form.CancelButton property behind this Button field. Inside
    ''' the class, CancelButton and Me.CancelButton mean this field, while the form's own
    ''' Escape-key button stays reachable only through MyBase.CancelButton. Assigning this field
    ''' therefore doesn't make the button respond to Escape.
    ''' </summary>
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    ''' <summary>
    ''' RichTextBox.Text holds plain text only, with formatting kept in the Rtf property, so
    ''' assigning Text removes any formatting already in the box.
    ''' </summary>
    Friend WithEvents RichTxtReadout As System.Windows.Forms.RichTextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents LbGraphEq As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents LabGrColour As System.Windows.Forms.Label
    Friend WithEvents BtnColour As System.Windows.Forms.Button
    ''' <summary>
    ''' SelectedIndex is -1 until an item is chosen or set in code.
    ''' </summary>
    Friend WithEvents CmbMarkers As System.Windows.Forms.ComboBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label colour swatches such as LabChrtFill, LabBckFill, LabGrColour and LbSymColour are
    ''' plain Labels. A colour shown in one only survives if something copies its BackColor or
    ''' ForeColor elsewhere.
    ''' </summary>
    Friend WithEvents LabChrtFill As System.Windows.Forms.Label
    Friend WithEvents BtnChrtFill As System.Windows.Forms.Button
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents LabBckFill As System.Windows.Forms.Label
    Friend WithEvents BtnBckFill As System.Windows.Forms.Button
    Friend WithEvents Label91 As System.Windows.Forms.Label
    ''' <summary>
    ''' CmbLineTyp, CmbLineStepType and CmbLineStyle are independent ComboBoxes, each with its
    ''' own Items and SelectedIndex.
    ''' </summary>
    Friend WithEvents CmbLineTyp As System.Windows.Forms.ComboBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents TabPieChart As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Clicks on DataGridViewButtonColumn cells raise the grid's CellClick and CellContentClick
    ''' events, not a Button.Click event. A handler must check e.ColumnIndex to see which column
    ''' was pressed, and e.RowIndex is -1 for header cells.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TabMoreOptions As System.Windows.Forms.TabPage
    Friend WithEvents TxtLnWidth As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TxtLnWidth and NumLneWdh are separate controls. A value typed in one isn't copied to the
    ''' other by the controls themselves.
    ''' </summary>
    Friend WithEvents NumLneWdh As System.Windows.Forms.NumericUpDown
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' PieColour and PieColour2 are both button columns, so a cell click is told apart only by
    ''' the column index in the grid event.
    ''' </summary>
    Friend WithEvents PieColour As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents PieColour2 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents PieFillLang As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label862 As System.Windows.Forms.Label
    Friend WithEvents ZedGraphControl22 As ZedGraph.ZedGraphControl
    Friend WithEvents Label610 As System.Windows.Forms.Label
    Friend WithEvents Label410 As System.Windows.Forms.Label
    Friend WithEvents Frame2Truss As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The distribution checkboxes are named Distr0 to Distr5, while the matching TxtF, TxtA
    ''' and TxtX boxes run from 1 to 6, so the name numbers differ by one.
    ''' </summary>
    Friend WithEvents Distr5CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TxtX6 As System.Windows.Forms.TextBox
    Friend WithEvents TxtA6 As System.Windows.Forms.TextBox
    Friend WithEvents TxtF6 As System.Windows.Forms.TextBox
    Friend WithEvents Distr4CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Distr3CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TxtX5 As System.Windows.Forms.TextBox
    Friend WithEvents TxtA5 As System.Windows.Forms.TextBox
    Friend WithEvents TxtF5 As System.Windows.Forms.TextBox
    Friend WithEvents TxtX4 As System.Windows.Forms.TextBox
    Friend WithEvents TxtA4 As System.Windows.Forms.TextBox
    Friend WithEvents TxtF4 As System.Windows.Forms.TextBox
    Friend WithEvents TxtX3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtA3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtF3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtX2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtA2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtF2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtX1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtA1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtF1 As System.Windows.Forms.TextBox
    Friend WithEvents DisXLabel5 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label20Truss As System.Windows.Forms.Label
    Friend WithEvents Frame82 As System.Windows.Forms.GroupBox
    Friend WithEvents FText As System.Windows.Forms.TextBox
    Friend WithEvents TopsText As System.Windows.Forms.TextBox
    Friend WithEvents Command52 As System.Windows.Forms.Button
    Friend WithEvents RFlux As System.Windows.Forms.TextBox
    Friend WithEvents BotsText As System.Windows.Forms.TextBox
    Friend WithEvents RelStrip As System.Windows.Forms.TextBox
    Friend WithEvents Line402 As System.Windows.Forms.Label
    Friend WithEvents Line392 As System.Windows.Forms.Label
    Friend WithEvents Line382 As System.Windows.Forms.Label
    Friend WithEvents Line372 As System.Windows.Forms.Label
    Friend WithEvents Line362 As System.Windows.Forms.Label
    Friend WithEvents Line352 As System.Windows.Forms.Label
    Friend WithEvents Line342 As System.Windows.Forms.Label
    Friend WithEvents Line332 As System.Windows.Forms.Label
    Friend WithEvents Line322 As System.Windows.Forms.Label
    Friend WithEvents Line312 As System.Windows.Forms.Label
    Friend WithEvents Line302 As System.Windows.Forms.Label
    Friend WithEvents Line292 As System.Windows.Forms.Label
    Friend WithEvents Line282 As System.Windows.Forms.Label
    Friend WithEvents Line272 As System.Windows.Forms.Label
    Friend WithEvents Label602 As System.Windows.Forms.Label
    Friend WithEvents Label612 As System.Windows.Forms.Label
    Friend WithEvents Label622 As System.Windows.Forms.Label
    Friend WithEvents Label632 As System.Windows.Forms.Label
    Friend WithEvents Label8Item2 As System.Windows.Forms.Label
    Friend WithEvents Label642 As System.Windows.Forms.Label
    Friend WithEvents Label652 As System.Windows.Forms.Label
    Friend WithEvents RectNum As System.Windows.Forms.Label
    Friend WithEvents StripNum As System.Windows.Forms.Label
    Friend WithEvents Label8Item1 As System.Windows.Forms.Label
    Friend WithEvents Label672 As System.Windows.Forms.Label
    Friend WithEvents Frame92 As System.Windows.Forms.GroupBox
    Friend WithEvents Label422 As System.Windows.Forms.Label
    Friend WithEvents Frame102 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Option12 to Option42 act as one exclusive set only while they share one parent
    ''' container.
    ''' </summary>
    Friend WithEvents Option12 As System.Windows.Forms.RadioButton
    Friend WithEvents Option22 As System.Windows.Forms.RadioButton
    Friend WithEvents Option32 As System.Windows.Forms.RadioButton
    Friend WithEvents Option42 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' TxtAmol to TxtDmol and Channel1Text to Channel4Text are plain TextBoxes. Their Text is
    ''' "" when empty, which Option Strict Off cannot convert to a number.
    ''' </summary>
    Friend WithEvents TxtAmol As System.Windows.Forms.TextBox
    Friend WithEvents TxtBmol As System.Windows.Forms.TextBox
    Friend WithEvents TxtCmol As System.Windows.Forms.TextBox
    Friend WithEvents TxtDmol As System.Windows.Forms.TextBox
    ''' <summary>
    ''' ChkMmSwap raises CheckedChanged on every change of Checked, from the user or from code.
    ''' </summary>
    Friend WithEvents ChkMmSwap As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' BtnCalch raises Click only when enabled and visible.
    ''' </summary>
    Friend WithEvents BtnCalch As System.Windows.Forms.Button
    Friend WithEvents Label9Item5 As System.Windows.Forms.Label
    Friend WithEvents Label9Item1 As System.Windows.Forms.Label
    Friend WithEvents Label9Item2 As System.Windows.Forms.Label
    Friend WithEvents Label9Item3 As System.Windows.Forms.Label
    Friend WithEvents Label2Item4 As System.Windows.Forms.Label
    Friend WithEvents Label3Item4 As System.Windows.Forms.Label
    Friend WithEvents Label2Item1 As System.Windows.Forms.Label
    Friend WithEvents Label3Item1 As System.Windows.Forms.Label
    Friend WithEvents Label2Item2 As System.Windows.Forms.Label
    Friend WithEvents Label3Item2 As System.Windows.Forms.Label
    Friend WithEvents Label2Item3 As System.Windows.Forms.Label
    Friend WithEvents Label3Item3 As System.Windows.Forms.Label
    Friend WithEvents Line1Item2 As System.Windows.Forms.Label
    Friend WithEvents Line442 As System.Windows.Forms.Label
    Friend WithEvents Line432 As System.Windows.Forms.Label
    Friend WithEvents Label682 As System.Windows.Forms.Label
    Friend WithEvents Label692 As System.Windows.Forms.Label
    Friend WithEvents Label7Item5 As System.Windows.Forms.Label
    Friend WithEvents Label8Item7 As System.Windows.Forms.Label
    Friend WithEvents Label10Item0 As System.Windows.Forms.Label
    Friend WithEvents Label7Item1 As System.Windows.Forms.Label
    Friend WithEvents Label8Item6 As System.Windows.Forms.Label
    Friend WithEvents Label7Item2 As System.Windows.Forms.Label
    Friend WithEvents Label8Item5 As System.Windows.Forms.Label
    Friend WithEvents Label7Item3 As System.Windows.Forms.Label
    Friend WithEvents Label8Item3 As System.Windows.Forms.Label
    Friend WithEvents Label7Item4 As System.Windows.Forms.Label
    Friend WithEvents Label8Item4 As System.Windows.Forms.Label
    Friend WithEvents Label9Item4 As System.Windows.Forms.Label
    Friend WithEvents Label702 As System.Windows.Forms.Label
    Friend WithEvents Label712 As System.Windows.Forms.Label
    Friend WithEvents Label722 As System.Windows.Forms.Label
    Friend WithEvents Label732 As System.Windows.Forms.Label
    Friend WithEvents Line422 As System.Windows.Forms.Label
    Friend WithEvents Line412 As System.Windows.Forms.Label
    Friend WithEvents Label742 As System.Windows.Forms.Label
    Friend WithEvents Line1Item1 As System.Windows.Forms.Label
    Friend WithEvents Frame22 As System.Windows.Forms.GroupBox
    Friend WithEvents Label812 As System.Windows.Forms.Label
    Friend WithEvents Label802 As System.Windows.Forms.Label
    Friend WithEvents Label792 As System.Windows.Forms.Label
    Friend WithEvents FrammMol As System.Windows.Forms.GroupBox
    Friend WithEvents MolOkay As System.Windows.Forms.Button
    Friend WithEvents Command42 As System.Windows.Forms.Button
    Friend WithEvents MolClear As System.Windows.Forms.Button
    Friend WithEvents CompName As System.Windows.Forms.TextBox
    ''' <summary>
    ''' DataCell1Col0 to DataCell1Col4 are TextBoxes, not grid cells. Their Text is a String
    ''' with no type checking.
    ''' </summary>
    Friend WithEvents DataCell1Col0 As System.Windows.Forms.TextBox
    Friend WithEvents DataCell1Col1 As System.Windows.Forms.TextBox
    Friend WithEvents DataCell1Col2 As System.Windows.Forms.TextBox
    Friend WithEvents DataCell1Col3 As System.Windows.Forms.TextBox
    Friend WithEvents DataCell1Col4 As System.Windows.Forms.TextBox
    Friend WithEvents MolPrint As System.Windows.Forms.Button
    Friend WithEvents MolSave As System.Windows.Forms.Button
    Friend WithEvents Label442 As System.Windows.Forms.Label
    Friend WithEvents Label452 As System.Windows.Forms.Label
    Friend WithEvents DataLabel0 As System.Windows.Forms.Label
    Friend WithEvents DataLabel1 As System.Windows.Forms.Label
    Friend WithEvents DataLabel2 As System.Windows.Forms.Label
    Friend WithEvents DataLabel3 As System.Windows.Forms.Label
    Friend WithEvents Label462 As System.Windows.Forms.Label
    Friend WithEvents Frame32 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents StreamInfo1 As System.Windows.Forms.TextBox
    Friend WithEvents StreamInfo5 As System.Windows.Forms.TextBox
    Friend WithEvents Frame72 As System.Windows.Forms.GroupBox
    Friend WithEvents StreamInfo0 As System.Windows.Forms.TextBox
    Friend WithEvents StreamInfo4 As System.Windows.Forms.TextBox
    Friend WithEvents Frame62 As System.Windows.Forms.GroupBox
    Friend WithEvents StreamInfo2 As System.Windows.Forms.TextBox
    Friend WithEvents Frame52 As System.Windows.Forms.GroupBox
    Friend WithEvents StreamInfo3 As System.Windows.Forms.TextBox
    Friend WithEvents Frame42 As System.Windows.Forms.GroupBox
    Friend WithEvents PerSub2Str1 As System.Windows.Forms.TextBox
    Friend WithEvents PerSub2Str2 As System.Windows.Forms.TextBox
    Friend WithEvents PerSub2Str3 As System.Windows.Forms.TextBox
    Friend WithEvents Check12 As System.Windows.Forms.CheckBox
    Friend WithEvents Label472 As System.Windows.Forms.Label
    Friend WithEvents Label482 As System.Windows.Forms.Label
    Friend WithEvents Label492 As System.Windows.Forms.Label
    Friend WithEvents Label512 As System.Windows.Forms.Label
    Friend WithEvents Label522 As System.Windows.Forms.Label
    Friend WithEvents Label532 As System.Windows.Forms.Label
    Friend WithEvents Label542 As System.Windows.Forms.Label
    Friend WithEvents Label552 As System.Windows.Forms.Label
    Friend WithEvents Label562 As System.Windows.Forms.Label
    Friend WithEvents Label572 As System.Windows.Forms.Label
    Friend WithEvents Label582 As System.Windows.Forms.Label
    Friend WithEvents Frame12 As System.Windows.Forms.GroupBox
    Friend WithEvents Text42 As System.Windows.Forms.TextBox
    Friend WithEvents Text5Item1 As System.Windows.Forms.TextBox
    Friend WithEvents Text5Item2 As System.Windows.Forms.TextBox
    Friend WithEvents Text5Item3 As System.Windows.Forms.TextBox
    Friend WithEvents Text5Item4 As System.Windows.Forms.TextBox
    Friend WithEvents Text5Item5 As System.Windows.Forms.TextBox
    Friend WithEvents Text5Item6 As System.Windows.Forms.TextBox
    Friend WithEvents Text5Item7 As System.Windows.Forms.TextBox
    Friend WithEvents Text5Item8 As System.Windows.Forms.TextBox
    Friend WithEvents Text5Item9 As System.Windows.Forms.TextBox
    Friend WithEvents Text5Item10 As System.Windows.Forms.TextBox
    Friend WithEvents Text5Item11 As System.Windows.Forms.TextBox
    Friend WithEvents NextComp As System.Windows.Forms.Button
    Friend WithEvents ProdComp As System.Windows.Forms.Button
    Friend WithEvents HChange As System.Windows.Forms.Button
    Friend WithEvents EnOkay As System.Windows.Forms.Button
    Friend WithEvents Command13 As System.Windows.Forms.Button
    Friend WithEvents TempChange As System.Windows.Forms.TextBox
    Friend WithEvents EnPrint As System.Windows.Forms.Button
    Friend WithEvents Command23 As System.Windows.Forms.Button
    Friend WithEvents ComName As System.Windows.Forms.TextBox
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label2Item0 As System.Windows.Forms.Label
    Friend WithEvents Label3Item0 As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label382 As System.Windows.Forms.Label
    Friend WithEvents Label7Item0 As System.Windows.Forms.Label
    Friend WithEvents Label8Item0 As System.Windows.Forms.Label
    Friend WithEvents Label10Item1 As System.Windows.Forms.Label
    Friend WithEvents Label392 As System.Windows.Forms.Label
    Friend WithEvents Line182 As System.Windows.Forms.Label
    Friend WithEvents Label432 As System.Windows.Forms.Label
    Friend WithEvents NNumLab As System.Windows.Forms.Label
    ''' <summary>
    ''' DataGridView2, DataGridHeat and MolGrid are independent grids. Each has its own Rows,
    ''' Columns and new-row placeholder.
    ''' </summary>
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridHeat As System.Windows.Forms.DataGridView
    Friend WithEvents MolGrid As System.Windows.Forms.DataGridView
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PbStreams As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A DataGridViewTextBoxColumn stores cell values as Object. A value typed by the user
    ''' arrives as a String unless the column's ValueType is set.
    ''' </summary>
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The three Buttons on TabExtPrograms raise Click like any other Button. A TabPage doesn't
    ''' forward or intercept these events.
    ''' </summary>
    Friend WithEvents TabExtPrograms As System.Windows.Forms.TabPage
    Friend WithEvents BtnProSim As System.Windows.Forms.Button
    Friend WithEvents BtnChemDesign As System.Windows.Forms.Button
    Friend WithEvents BtnSpreadsheets As System.Windows.Forms.Button
    Friend WithEvents TabOptions As System.Windows.Forms.TabPage
    Friend WithEvents BtnSetUnits As System.Windows.Forms.Button
    Friend WithEvents MenuItem59 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem58 As System.Windows.Forms.MenuItem
    Friend WithEvents BtnUnitsPro As System.Windows.Forms.Button
    ''' <summary>
    ''' Column0 to Column13 may belong to any of the grids. A column object can be in only one
    ''' DataGridView's Columns collection at a time.
    ''' </summary>
    Friend WithEvents Column0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MenuItem23 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Shared fields belong to the class, not to one form, so every MainForm instance sees the
    ''' same SharedInstance and IsInitialized. They start as Nothing and False and keep their
    ''' values for the life of the application domain.
    ''' </summary>
    Shared SharedInstance As MainForm
    Shared IsInitialized As Boolean
    ''' <summary>
    ''' MenuItem5 to MenuItem59 are numbered with gaps, and the numbers are part of the names
    ''' only.
    ''' </summary>
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem24 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem26 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem27 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem28 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem29 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem30 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem31 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem34 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem35 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem36 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem37 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem38 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem39 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem40 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem41 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem42 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' ComboBoxUnits.SelectedIndex is -1 until a choice is made, and Text can hold typed text
    ''' that matches no item when the DropDownStyle allows editing.
    ''' </summary>
    Friend WithEvents ComboBoxUnits As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' PicBoxEquations follows the same PictureBox rule: a replaced Image isn't disposed
    ''' automatically.
    ''' </summary>
    Friend WithEvents PicBoxEquations As System.Windows.Forms.PictureBox
    Friend WithEvents LabEqus2 As System.Windows.Forms.Label
    Friend WithEvents LabEqus3 As System.Windows.Forms.Label
    Friend WithEvents LabEqus4 As System.Windows.Forms.Label
    Friend WithEvents LabEqus5 As System.Windows.Forms.Label
    Friend WithEvents LabEqus6 As System.Windows.Forms.Label
    Friend WithEvents LabEqus7 As System.Windows.Forms.Label
    Friend WithEvents LabEqus8 As System.Windows.Forms.Label
    Friend WithEvents LabEqus9 As System.Windows.Forms.Label
    Friend WithEvents LabEqus10 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBoxEqu2 to TextBoxEqu10 are declared together, while TextBoxEqu1 is declared further
    ''' down. The order of declarations has no effect on layout or tab order.
    ''' </summary>
    Friend WithEvents TextBoxEqu2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEqu3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEqu4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEqu5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEqu6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEqu7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEqu8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEqu9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEqu10 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' PCal is a separate Button from TCal, BtnCalch and BtnApply, each with its own Click
    ''' event.
    ''' </summary>
    Friend WithEvents PCal As System.Windows.Forms.Button
    Friend WithEvents LabEqus1 As System.Windows.Forms.Label
    Friend WithEvents PanelEquations As System.Windows.Forms.Panel
    Friend WithEvents TextBoxEqu1 As System.Windows.Forms.TextBox
    Friend WithEvents GrpBoxChemical As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' CombobDataLoad raises SelectedIndexChanged whenever its index changes, including when
    ''' code sets SelectedIndex.
    ''' </summary>
    Friend WithEvents CombobDataLoad As System.Windows.Forms.ComboBox
    Friend WithEvents MenuItem43 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem45 As System.Windows.Forms.MenuItem
    Friend WithEvents ChemLab9 As System.Windows.Forms.Label
    Friend WithEvents ChemLab10 As System.Windows.Forms.Label
    Friend WithEvents ChemLab11 As System.Windows.Forms.Label
    Friend WithEvents ChemLab5 As System.Windows.Forms.Label
    Friend WithEvents ChemLab6 As System.Windows.Forms.Label
    Friend WithEvents ChemLab7 As System.Windows.Forms.Label
    Friend WithEvents ChemLab8 As System.Windows.Forms.Label
    Friend WithEvents ChemLab3 As System.Windows.Forms.Label
    Friend WithEvents ChemLab4 As System.Windows.Forms.Label
    Friend WithEvents ChemLab2 As System.Windows.Forms.Label
    Friend WithEvents ChemLab1 As System.Windows.Forms.Label
    Friend WithEvents ChemLabName As System.Windows.Forms.Label
    Friend WithEvents ChemLab12 As System.Windows.Forms.Label
    Friend WithEvents ChemLab13 As System.Windows.Forms.Label
    Friend WithEvents ChemLab14 As System.Windows.Forms.Label
    Friend WithEvents ChemLab15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' TxtChem1 to TxtChem4 hold text, and a number read from them fails on non-numeric input
    ''' under implicit conversion.
    ''' </summary>
    Friend WithEvents TxtChem2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtChem1 As System.Windows.Forms.TextBox
    Friend WithEvents BtnChem8 As System.Windows.Forms.Button
    Friend WithEvents BtnChem7 As System.Windows.Forms.Button
    Friend WithEvents BtnChem6 As System.Windows.Forms.Button
    Friend WithEvents BtnChem5 As System.Windows.Forms.Button
    Friend WithEvents BtnChem4 As System.Windows.Forms.Button
    Friend WithEvents BtnChem3 As System.Windows.Forms.Button
    Friend WithEvents BtnChem2 As System.Windows.Forms.Button
    Friend WithEvents BtnChem1 As System.Windows.Forms.Button
    ''' <summary>
    ''' LabChemAns1 to LabChemAns21 are plain Labels that are declared out of numeric order.
    ''' Only the Text assigned to each decides what it shows.
    ''' </summary>
    Friend WithEvents LabChemAns1 As System.Windows.Forms.Label
    Friend WithEvents LabChemAns2 As System.Windows.Forms.Label
    Friend WithEvents LabChemAns3 As System.Windows.Forms.Label
    Friend WithEvents MenuItem47 As System.Windows.Forms.MenuItem
    Friend WithEvents LabChemAns9 As System.Windows.Forms.Label
    Friend WithEvents LabChemAns8 As System.Windows.Forms.Label
    Friend WithEvents LabChemAns7 As System.Windows.Forms.Label
    Friend WithEvents LabChemAns6 As System.Windows.Forms.Label
    Friend WithEvents LabChemAns5 As System.Windows.Forms.Label
    Friend WithEvents LabChemAns4 As System.Windows.Forms.Label
    Friend WithEvents LabChemAns12 As System.Windows.Forms.Label
    Friend WithEvents LabChemAns11 As System.Windows.Forms.Label
    Friend WithEvents LabChemAns10 As System.Windows.Forms.Label
    Friend WithEvents LabChemAns20 As System.Windows.Forms.Label
    Friend WithEvents LabChemAns19 As System.Windows.Forms.Label
    Friend WithEvents LabChemAns18 As System.Windows.Forms.Label
    Friend WithEvents LabChemAns16 As System.Windows.Forms.Label
    Friend WithEvents LabChemAns15 As System.Windows.Forms.Label
    Friend WithEvents LabChemAns14 As System.Windows.Forms.Label
    Friend WithEvents LabChemAns13 As System.Windows.Forms.Label
    Friend WithEvents LabChemAns21 As System.Windows.Forms.Label
    Friend WithEvents LabChemAns17 As System.Windows.Forms.Label
    Friend WithEvents LabChemName2 As System.Windows.Forms.Label
    Friend WithEvents LabChemName1 As System.Windows.Forms.Label
    Friend WithEvents LabChemName3 As System.Windows.Forms.Label
    Friend WithEvents TxtChem4 As System.Windows.Forms.TextBox
    Friend WithEvents TxtChem3 As System.Windows.Forms.TextBox
    Friend WithEvents LabChemName4 As System.Windows.Forms.Label
    Friend WithEvents ChemLab16 As System.Windows.Forms.Label
    Friend WithEvents CName As System.Windows.Forms.Label
    ''' <summary>
    ''' PTemp and VPTemp are TextBoxes. Their contents are strings until converted.
    ''' </summary>
    Friend WithEvents PTemp As System.Windows.Forms.TextBox
    Friend WithEvents VPTemp As System.Windows.Forms.TextBox
    Friend WithEvents BtnApply As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' TboxMolW, like Tbox1 to Tbox24, returns "" when empty. "" can't be converted to a
    ''' number.
    ''' </summary>
    Friend WithEvents TboxMolW As System.Windows.Forms.TextBox
    Friend WithEvents Lab32 As System.Windows.Forms.Label
    Friend WithEvents Lab31 As System.Windows.Forms.Label
    Friend WithEvents Lab30 As System.Windows.Forms.Label
    Friend WithEvents Lab29 As System.Windows.Forms.Label
    Friend WithEvents Lab28 As System.Windows.Forms.Label
    Friend WithEvents Lab27 As System.Windows.Forms.Label
    Friend WithEvents Lab26 As System.Windows.Forms.Label
    Friend WithEvents Lab25 As System.Windows.Forms.Label
    Friend WithEvents Lab24 As System.Windows.Forms.Label
    Friend WithEvents Lab23 As System.Windows.Forms.Label
    Friend WithEvents Lab22 As System.Windows.Forms.Label
    Friend WithEvents Lab21 As System.Windows.Forms.Label
    Friend WithEvents Lab20 As System.Windows.Forms.Label
    Friend WithEvents Lab19 As System.Windows.Forms.Label
    Friend WithEvents Lab18 As System.Windows.Forms.Label
    Friend WithEvents Lab17 As System.Windows.Forms.Label
    Friend WithEvents Lab16 As System.Windows.Forms.Label
    Friend WithEvents Lab15 As System.Windows.Forms.Label
    Friend WithEvents Lab14 As System.Windows.Forms.Label
    Friend WithEvents Lab13 As System.Windows.Forms.Label
    Friend WithEvents Lab11 As System.Windows.Forms.Label
    Friend WithEvents Lab10 As System.Windows.Forms.Label
    Friend WithEvents Lab8 As System.Windows.Forms.Label
    Friend WithEvents Lab7 As System.Windows.Forms.Label
    Friend WithEvents Lab6 As System.Windows.Forms.Label
    Friend WithEvents Lab5 As System.Windows.Forms.Label
    Friend WithEvents Lab4 As System.Windows.Forms.Label
    Friend WithEvents Lab3 As System.Windows.Forms.Label
    Friend WithEvents Lab2 As System.Windows.Forms.Label
    Friend WithEvents Lab1 As System.Windows.Forms.Label
    Friend WithEvents BtnApply1 As System.Windows.Forms.Button
    Friend WithEvents TboxSd As System.Windows.Forms.TextBox
    Friend WithEvents TboxId As System.Windows.Forms.TextBox
    Friend WithEvents Tbox24 As System.Windows.Forms.TextBox
    Friend WithEvents Tbox23 As System.Windows.Forms.TextBox
    Friend WithEvents Tbox22 As System.Windows.Forms.TextBox
    Friend WithEvents Tbox21 As System.Windows.Forms.TextBox
    Friend WithEvents Tbox20 As System.Windows.Forms.TextBox
    Friend WithEvents Tbox19 As System.Windows.Forms.TextBox
    Friend WithEvents Tbox18 As System.Windows.Forms.TextBox
    Friend WithEvents Tbox17 As System.Windows.Forms.TextBox
    Friend WithEvents Tbox16 As System.Windows.Forms.TextBox
    Friend WithEvents Tbox15 As System.Windows.Forms.TextBox
    Friend WithEvents Tbox14 As System.Windows.Forms.TextBox
    Friend WithEvents Tbox13 As System.Windows.Forms.TextBox
    Friend WithEvents Tbox12 As System.Windows.Forms.TextBox
    Friend WithEvents Tbox11 As System.Windows.Forms.TextBox
    Friend WithEvents Tbox10 As System.Windows.Forms.TextBox
    Friend WithEvents Tbox9 As System.Windows.Forms.TextBox
    Friend WithEvents Tbox8 As System.Windows.Forms.TextBox
    Friend WithEvents Tbox7 As System.Windows.Forms.TextBox
    Friend WithEvents Tbox6 As System.Windows.Forms.TextBox
    Friend WithEvents Tbox5 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' VB identifiers are case-insensitive, so TBox4 and Tbox4 are the same name. No second
    ''' field spelled Tbox4 can be declared in this class.
    ''' </summary>
    Friend WithEvents TBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Tbox3 As System.Windows.Forms.TextBox
    Friend WithEvents Tbox2 As System.Windows.Forms.TextBox
    Friend WithEvents Tbox1 As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem12 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem14 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem15 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem16 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem17 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem18 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem19 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem25 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem32 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem33 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem44 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem46 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem48 As System.Windows.Forms.MenuItem
    Friend WithEvents LabEquName As System.Windows.Forms.Label
    Friend WithEvents LbInstru1 As System.Windows.Forms.Label
    Friend WithEvents LbInstruUnits As System.Windows.Forms.Label
    Friend WithEvents LbInstru2 As System.Windows.Forms.Label
    Friend WithEvents LbPedCap As System.Windows.Forms.Label
    ''' <summary>
    ''' ComboBox2 starts with SelectedIndex -1 unless the designer or code sets it.
    ''' </summary>
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Pb1 As System.Windows.Forms.PictureBox
    Friend WithEvents ImpPan As System.Windows.Forms.Panel
    ''' <summary>
    ''' OpenFileDialog.ShowDialog returns DialogResult.OK only when a file is chosen. After
    ''' Cancel, FileName keeps its previous value.
    ''' </summary>
    Friend WithEvents DlgFile As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' A PrintDialog works on the PrintDocument assigned to its Document property, so its
    ''' printer settings reach PrintDocument1 only through that link.
    ''' </summary>
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    ''' <summary>
    ''' Calling Print raises PrintPage once per page for as long as the handler sets
    ''' e.HasMorePages to True. HasMorePages defaults to False, so only one page prints unless
    ''' the handler sets it.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' SaveFileDialog's OverwritePrompt is True by default, so choosing an existing file asks
    ''' before returning OK.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents LabTimeTemp As System.Windows.Forms.Label
    ''' <summary>
    ''' RtxtInstr is a RichTextBox, so setting its Text drops any formatting.
    ''' </summary>
    Friend WithEvents RtxtInstr As System.Windows.Forms.RichTextBox
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem20 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem21 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' CmbDataList.SelectedItem is Nothing when nothing is selected.
    ''' </summary>
    Friend WithEvents CmbDataList As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A Process raises Exited only when EnableRaisingEvents is True. Calling Start with an
    ''' invalid FileName throws Win32Exception.
    ''' </summary>
    Friend WithEvents ProcessApps As System.Diagnostics.Process
    Friend WithEvents ProcessHelp As System.Diagnostics.Process

End Class
