' Declares labels and three check boxes as WithEvents fields of the main form, whose class is
' split across several partial files; Option Strict Off here lets this file use implicit narrowing
' conversions and late binding.
Option Strict Off
Option Explicit On
Imports ZedGraph
Imports System.Drawing.Printing
Imports Microsoft.Win32
Partial Public Class MainForm
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Public makes these fields reachable from other assemblies, while the Friend fields are
    ''' reachable only inside this one.
    ''' </summary>
    Public WithEvents Label510 As System.Windows.Forms.Label
	''' <summary>
	''' Because each field is WithEvents, any method in the class with a Handles clause naming it is
	''' attached automatically, and assigning a different control to the field moves those handlers
	''' to the new control.
	''' </summary>
	Public WithEvents Label710 As System.Windows.Forms.Label
	Public WithEvents Label86 As System.Windows.Forms.Label
	Public WithEvents Label910 As System.Windows.Forms.Label
    ''' <summary>
    ''' The three check boxes are separate fields rather than an array, so code acting on all of
    ''' them must name each one.
    ''' </summary>
    Public WithEvents Distr2CheckBox As System.Windows.Forms.CheckBox
    Public WithEvents Distr1CheckBox As System.Windows.Forms.CheckBox
    Public WithEvents Distr0CheckBox As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' These labels are Public, so renaming or removing one can break code in other assemblies that
    ''' refers to it.
    ''' </summary>
    Public WithEvents Label112 As System.Windows.Forms.Label
    Public WithEvents Label232 As System.Windows.Forms.Label
    Public WithEvents Label242 As System.Windows.Forms.Label
    Public WithEvents Label252 As System.Windows.Forms.Label
    Public WithEvents Label262 As System.Windows.Forms.Label
    Public WithEvents Label272 As System.Windows.Forms.Label
    Public WithEvents Label282 As System.Windows.Forms.Label
	Public WithEvents Label292 As System.Windows.Forms.Label
	Public WithEvents Label302 As System.Windows.Forms.Label
	Public WithEvents Label312 As System.Windows.Forms.Label
	Public WithEvents Label322 As System.Windows.Forms.Label
	Public WithEvents Label332 As System.Windows.Forms.Label
    Public WithEvents Label342 As System.Windows.Forms.Label
    Public WithEvents Label352 As System.Windows.Forms.Label
    Public WithEvents Label362 As System.Windows.Forms.Label
	Public WithEvents Label372 As System.Windows.Forms.Label

End Class
