''' <summary>
''' Asks for one whole number, such as a number of mixture components or of repetitions.
''' </summary>
Public Class ValueDialog

    Public value As Integer

    Public Sub New(ByVal title As String, ByVal label As String, ByVal defaultValue As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Me.Text = title
        Label1.Text = label
        NumericUpDown1.Value = defaultValue
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        value = CInt(NumericUpDown1.Value)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
