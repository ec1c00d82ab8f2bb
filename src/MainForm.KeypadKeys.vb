Partial Public Class MainForm : Inherits System.Windows.Forms.Form
#Region " Windows Forms "
    ''' <summary>
    ''' These operator and function keys are Public, while most other fields are Friend. Code in
    ''' other assemblies can therefore reach them, so renaming or narrowing them can break callers
    ''' outside this project.
    ''' </summary>
    Public WithEvents _Operator_1 As System.Windows.Forms.Button
    Public WithEvents _Operator_3 As System.Windows.Forms.Button
    Public WithEvents _Operator_2 As System.Windows.Forms.Button
    Public WithEvents _Operator_0 As System.Windows.Forms.Button
    Public WithEvents sqrt As System.Windows.Forms.Button
    Public WithEvents sqr As System.Windows.Forms.Button
    Public WithEvents PowerYxButton As System.Windows.Forms.Button
    Public WithEvents _Operator_6 As System.Windows.Forms.Button
    Public WithEvents _Operator_5 As System.Windows.Forms.Button
    Public WithEvents HypButton As System.Windows.Forms.Button
    Public WithEvents ModeButton As System.Windows.Forms.Button
    Public WithEvents cmd_inv_trig As System.Windows.Forms.Button
    Public WithEvents TanButton As System.Windows.Forms.Button
    Public WithEvents cccos As System.Windows.Forms.Button
    Public WithEvents ccsin As System.Windows.Forms.Button
    ''' <summary>
    ''' Because the field is WithEvents, assigning a different Button to it moves every
    ''' Handles-bound handler from the old control to the new one.
    ''' </summary>
    Public WithEvents Cancel As System.Windows.Forms.Button
#End Region
End Class
