''' <summary>
''' Form helpers shared by the medical controls.
''' </summary>
Public Class GUIUtils

    ''' <summary>
    ''' Empties every text, masked, combo, check and radio control under parent, at any depth.
    ''' </summary>
    Public Shared Sub ResetControls(ByVal parent As Control)
        For Each ctl As Control In parent.Controls
            If TypeOf ctl Is TextBoxBase Then
                ctl.Text = String.Empty
            ElseIf TypeOf ctl Is ComboBox Then
                Dim combo As ComboBox = DirectCast(ctl, ComboBox)
                combo.SelectedIndex = -1
                If combo.DropDownStyle <> ComboBoxStyle.DropDownList Then combo.Text = String.Empty
            ElseIf TypeOf ctl Is CheckBox Then
                DirectCast(ctl, CheckBox).Checked = False
            ElseIf TypeOf ctl Is RadioButton Then
                DirectCast(ctl, RadioButton).Checked = False
            End If
            ResetControls(ctl)
        Next
    End Sub

End Class
