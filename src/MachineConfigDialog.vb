''' <summary>
''' Lets the user pick one machine configuration from a list: OK stores the selected item's text in
''' config and closes with DialogResult OK, while Cancel closes without touching config.
''' </summary>
Public Class MachineConfigDialog

    ' The chosen machine configuration, one of the list's items.
    Public config As String

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        config = ListBox1.SelectedItem.ToString
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
