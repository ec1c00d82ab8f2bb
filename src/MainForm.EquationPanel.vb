Option Strict Off
Option Explicit On

Partial Public Class MainForm
        Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' While a WithEvents field holds Nothing, its Handles handlers simply never run. An error
    ''' appears only when code reads a member through the empty field.
    ''' </summary>
    Friend WithEvents pic_load As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Unlike its Friend neighbours, panel_equations is Public, so code in other assemblies that
    ''' holds this form can reach the panel. Narrowing it to Friend would break any such caller.
    ''' </summary>
    Public WithEvents panel_equations As System.Windows.Forms.Panel
    ''' <summary>
    ''' Combox_dataload is Public for the same reason as panel_equations, so it is visible beyond
    ''' this assembly.
    ''' </summary>
    Public WithEvents Combox_dataload As System.Windows.Forms.ComboBox
End Class
