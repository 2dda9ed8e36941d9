<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DistributionDialog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.SelectDistribution = New System.Windows.Forms.ComboBox
        Me.arg1Label = New System.Windows.Forms.Label
        Me.arg1TextBox = New System.Windows.Forms.TextBox
        Me.arg2Label = New System.Windows.Forms.Label
        Me.arg2TextBox = New System.Windows.Forms.TextBox
        Me.updateMeanVarianceCheckBox = New System.Windows.Forms.CheckBox
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.distributionTextBox = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.EditButton = New System.Windows.Forms.Button
        Me.FormulaBox = New System.Windows.Forms.PictureBox
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.FormulaBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(206, 253)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(53, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Choose Distribution:"
        '
        'SelectDistribution
        '
        Me.SelectDistribution.FormattingEnabled = True
        Me.SelectDistribution.Items.AddRange(New Object() {"Normal", "Uniform", "Exponential", "Rayleigh", "LogNormal", "Weibull", "Beta", "Gamma", "Empirical"})
        Me.SelectDistribution.Location = New System.Drawing.Point(180, 30)
        Me.SelectDistribution.Name = "SelectDistribution"
        Me.SelectDistribution.Size = New System.Drawing.Size(121, 21)
        Me.SelectDistribution.TabIndex = 2
        '
        'arg1Label
        '
        Me.arg1Label.AutoSize = True
        Me.arg1Label.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.arg1Label.Location = New System.Drawing.Point(141, 75)
        Me.arg1Label.Name = "arg1Label"
        Me.arg1Label.Size = New System.Drawing.Size(0, 13)
        Me.arg1Label.TabIndex = 1
        '
        'arg1TextBox
        '
        Me.arg1TextBox.Location = New System.Drawing.Point(180, 72)
        Me.arg1TextBox.Name = "arg1TextBox"
        Me.arg1TextBox.Size = New System.Drawing.Size(121, 20)
        Me.arg1TextBox.TabIndex = 3
        '
        'arg2Label
        '
        Me.arg2Label.AutoSize = True
        Me.arg2Label.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.arg2Label.Location = New System.Drawing.Point(141, 116)
        Me.arg2Label.Name = "arg2Label"
        Me.arg2Label.Size = New System.Drawing.Size(0, 13)
        Me.arg2Label.TabIndex = 1
        Me.arg2Label.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'arg2TextBox
        '
        Me.arg2TextBox.Location = New System.Drawing.Point(180, 113)
        Me.arg2TextBox.Name = "arg2TextBox"
        Me.arg2TextBox.Size = New System.Drawing.Size(121, 20)
        Me.arg2TextBox.TabIndex = 4
        '
        'updateMeanVarianceCheckBox
        '
        Me.updateMeanVarianceCheckBox.AutoSize = True
        Me.updateMeanVarianceCheckBox.Location = New System.Drawing.Point(29, 260)
        Me.updateMeanVarianceCheckBox.Name = "updateMeanVarianceCheckBox"
        Me.updateMeanVarianceCheckBox.Size = New System.Drawing.Size(157, 17)
        Me.updateMeanVarianceCheckBox.TabIndex = 5
        Me.updateMeanVarianceCheckBox.Text = "Update Mean and Variance"
        Me.updateMeanVarianceCheckBox.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Button1, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button1.Location = New System.Drawing.Point(16, 38)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(67, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "OK"
        '
        'Button2
        '
        Me.Button2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Location = New System.Drawing.Point(76, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(67, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Cancel"
        '
        'distributionTextBox
        '
        Me.distributionTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.distributionTextBox.Location = New System.Drawing.Point(180, 153)
        Me.distributionTextBox.Multiline = True
        Me.distributionTextBox.Name = "distributionTextBox"
        Me.distributionTextBox.Size = New System.Drawing.Size(169, 80)
        Me.distributionTextBox.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(53, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Argument 1:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(53, 116)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Argument 2:"
        '
        'EditButton
        '
        Me.EditButton.Location = New System.Drawing.Point(307, 28)
        Me.EditButton.Name = "EditButton"
        Me.EditButton.Size = New System.Drawing.Size(43, 23)
        Me.EditButton.TabIndex = 7
        Me.EditButton.Text = "Edit"
        Me.EditButton.UseVisualStyleBackColor = True
        Me.EditButton.Visible = False
        '
        'FormulaBox
        '
        Me.FormulaBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FormulaBox.Location = New System.Drawing.Point(19, 153)
        Me.FormulaBox.Name = "FormulaBox"
        Me.FormulaBox.Size = New System.Drawing.Size(150, 80)
        Me.FormulaBox.TabIndex = 6
        Me.FormulaBox.TabStop = False
        '
        'DistributionDialog
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(364, 294)
        Me.Controls.Add(Me.EditButton)
        Me.Controls.Add(Me.FormulaBox)
        Me.Controls.Add(Me.distributionTextBox)
        Me.Controls.Add(Me.updateMeanVarianceCheckBox)
        Me.Controls.Add(Me.arg2TextBox)
        Me.Controls.Add(Me.arg1TextBox)
        Me.Controls.Add(Me.arg2Label)
        Me.Controls.Add(Me.SelectDistribution)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.arg1Label)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DistributionDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Distribution Dialog"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.FormulaBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SelectDistribution As System.Windows.Forms.ComboBox
    Friend WithEvents arg1Label As System.Windows.Forms.Label
    Friend WithEvents arg1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents arg2Label As System.Windows.Forms.Label
    Friend WithEvents arg2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents updateMeanVarianceCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents distributionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FormulaBox As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents EditButton As System.Windows.Forms.Button

End Class
