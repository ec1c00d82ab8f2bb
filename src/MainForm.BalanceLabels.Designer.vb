Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
    Public WithEvents _Label7_4 As System.Windows.Forms.Label
    Public WithEvents _Label8_4 As System.Windows.Forms.Label
    Public WithEvents _Label9_4 As System.Windows.Forms.Label
    Public WithEvents Label70 As System.Windows.Forms.Label
    Public WithEvents Label71 As System.Windows.Forms.Label
    Public WithEvents Label72 As System.Windows.Forms.Label
    Public WithEvents Label73 As System.Windows.Forms.Label
    Public WithEvents Line42 As System.Windows.Forms.Label
    Public WithEvents Line41 As System.Windows.Forms.Label
    Public WithEvents Label74 As System.Windows.Forms.Label
    Public WithEvents _Line1_1 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents Label81 As System.Windows.Forms.Label
    Public WithEvents Label80 As System.Windows.Forms.Label
    Public WithEvents Label79 As System.Windows.Forms.Label
    Public WithEvents unitf As System.Windows.Forms.GroupBox
    Public WithEvents weights As System.Windows.Forms.RadioButton
    Public WithEvents volume As System.Windows.Forms.RadioButton
    Public WithEvents massv As System.Windows.Forms.RadioButton
    Public WithEvents massmol As System.Windows.Forms.RadioButton
    Public WithEvents Frammol As System.Windows.Forms.GroupBox
    Public WithEvents compn As System.Windows.Forms.TextBox
    Public WithEvents mol_okay As System.Windows.Forms.Button
    Public WithEvents Command4 As System.Windows.Forms.Button
    Public WithEvents ptable As System.Windows.Forms.Button
    Public WithEvents mol_clear As System.Windows.Forms.Button
    Public WithEvents comp_name As System.Windows.Forms.TextBox
    Public WithEvents _data_1_0 As System.Windows.Forms.TextBox
    Public WithEvents _data_1_1 As System.Windows.Forms.TextBox
    Public WithEvents _data_1_2 As System.Windows.Forms.TextBox
    Public WithEvents _data_1_3 As System.Windows.Forms.TextBox
    Public WithEvents _data_1_4 As System.Windows.Forms.TextBox
    Public WithEvents mol_print As System.Windows.Forms.Button
    Public WithEvents mol_save As System.Windows.Forms.Button
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents _data_label_0 As System.Windows.Forms.Label
    Public WithEvents _data_label_1 As System.Windows.Forms.Label
    Public WithEvents _data_label_2 As System.Windows.Forms.Label
    Public WithEvents _data_label_3 As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox

    Friend Overridable Function GetActionButton() As System.Windows.Forms.Button
        Return Button1
    End Function

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>
    Friend Overridable Sub SetActionButton(ByVal button As System.Windows.Forms.Button)
        Dim handler As New System.EventHandler(AddressOf ResetDefaultsClick)
        If Button1 IsNot Nothing Then
            RemoveHandler Button1.Click, handler
        End If
        Button1 = button
        If Button1 IsNot Nothing Then
            AddHandler Button1.Click, handler
        End If
    End Sub

    Public WithEvents cdilution As System.Windows.Forms.GroupBox
    Public WithEvents _stream_info_1 As System.Windows.Forms.TextBox
    Public WithEvents redilutionf As System.Windows.Forms.GroupBox
    Public WithEvents _stream_info_5 As System.Windows.Forms.TextBox
    Public WithEvents Frame7 As System.Windows.Forms.GroupBox
    Public WithEvents _stream_info_0 As System.Windows.Forms.TextBox
    Public WithEvents dresults As System.Windows.Forms.Button
    Public WithEvents massoutf As System.Windows.Forms.GroupBox
    Public WithEvents _stream_info_4 As System.Windows.Forms.TextBox
    Public WithEvents Frame6 As System.Windows.Forms.GroupBox
    Public WithEvents _stream_info_2 As System.Windows.Forms.TextBox
    Public WithEvents Frame5 As System.Windows.Forms.GroupBox
    Public WithEvents _stream_info_3 As System.Windows.Forms.TextBox
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents per_sub_2_str1 As System.Windows.Forms.TextBox
    Public WithEvents per_sub2_str2 As System.Windows.Forms.TextBox
    Public WithEvents per_sub2_str3 As System.Windows.Forms.TextBox
    Public WithEvents Check1 As System.Windows.Forms.CheckBox
    Public WithEvents Label47 As System.Windows.Forms.Label
    Public WithEvents Label48 As System.Windows.Forms.Label
    Public WithEvents Label49 As System.Windows.Forms.Label
    Public WithEvents Label51 As System.Windows.Forms.Label
    Public WithEvents Label52 As System.Windows.Forms.Label
    Public WithEvents Label53 As System.Windows.Forms.Label
    Public WithEvents Label54 As System.Windows.Forms.Label
    Public WithEvents Label55 As System.Windows.Forms.Label
    Public WithEvents Label56 As System.Windows.Forms.Label
    Public WithEvents Label57 As System.Windows.Forms.Label
    Public WithEvents Label58 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents fstreams As System.Windows.Forms.TextBox
    Public WithEvents pchange As System.Windows.Forms.TextBox
    Public WithEvents Text4 As System.Windows.Forms.TextBox
    Public WithEvents _Text5_1 As System.Windows.Forms.TextBox
    Public WithEvents _Text5_2 As System.Windows.Forms.TextBox
    Public WithEvents ncomp As System.Windows.Forms.TextBox
    Public WithEvents _Text5_3 As System.Windows.Forms.TextBox
    Public WithEvents _Text5_4 As System.Windows.Forms.TextBox
    Public WithEvents _Text5_5 As System.Windows.Forms.TextBox
    Public WithEvents _Text5_6 As System.Windows.Forms.TextBox
    Public WithEvents _Text5_7 As System.Windows.Forms.TextBox
    Public WithEvents _Text5_8 As System.Windows.Forms.TextBox
    Public WithEvents _Text5_9 As System.Windows.Forms.TextBox
    Public WithEvents _Text5_10 As System.Windows.Forms.TextBox
    Public WithEvents _Text5_11 As System.Windows.Forms.TextBox
    Public WithEvents next_comp As System.Windows.Forms.Button
    Public WithEvents prod_comp As System.Windows.Forms.Button
    Public WithEvents h_change As System.Windows.Forms.Button
    Public WithEvents en_okay As System.Windows.Forms.Button
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents Temp_change As System.Windows.Forms.TextBox
    Public WithEvents pstreams As System.Windows.Forms.TextBox
    Public WithEvents en_print As System.Windows.Forms.Button
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents com_name As System.Windows.Forms.TextBox
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents _Label2_0 As System.Windows.Forms.Label
    Public WithEvents _Label3_0 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents _Label7_0 As System.Windows.Forms.Label
    Public WithEvents _Label8_0 As System.Windows.Forms.Label
    Public WithEvents nstream As System.Windows.Forms.Label
End Class
