' Stand-in for the maker's support library Falcon_Sup (see Clas_Main.vb): form helpers.
Imports System.Windows.Forms

Public Module Mod_Head
    ''' <summary>Empties every input of the form, inside its containers too.</summary>
    Public Sub Form_Clear(Recipiente As Control)
        For Each c As Control In Recipiente.Controls
            If TypeOf c Is TextBoxBase Then
                c.Text = ""
            ElseIf TypeOf c Is ComboBox Then
                DirectCast(c, ComboBox).SelectedIndex = -1
                c.Text = ""
            ElseIf TypeOf c Is CheckBox Then
                DirectCast(c, CheckBox).Checked = False
            ElseIf TypeOf c Is DateTimePicker Then
                DirectCast(c, DateTimePicker).Value = Date.Today
            End If
            If c.HasChildren Then Form_Clear(c)
        Next
    End Sub
End Module
