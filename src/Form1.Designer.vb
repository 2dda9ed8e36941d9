Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.DiscountRateLabel = New System.Windows.Forms.ToolStripLabel
        Me.DiscountRateTextBox = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.PerformanceMeasureSelector = New System.Windows.Forms.ToolStripComboBox
        Me.SMnormButton = New System.Windows.Forms.ToolStripButton
        Me.SMmixButton = New System.Windows.Forms.ToolStripButton
        Me.SM_ReorderButton = New System.Windows.Forms.ToolStripButton
        Me.SMsimButton = New System.Windows.Forms.ToolStripButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.SingleMachineDataView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MeanDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VarianceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WeightDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LambdaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Distribution = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SingleMachineBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New ScEvaM2.DataSet1
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Label2 = New System.Windows.Forms.Label
        Me.SingleMachineSequenceView = New System.Windows.Forms.DataGridView
        Me.SM_PositionComboBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.NameTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SequencerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.SM_UpdateButton = New System.Windows.Forms.ToolStripButton
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.ToolStrip6 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.PM_NumOfMach = New System.Windows.Forms.ToolStripTextBox
        Me.SetupPM = New System.Windows.Forms.ToolStripButton
        Me.PM_ReorderButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.PM_MeasureSelector = New System.Windows.Forms.ToolStripComboBox
        Me.PMnormButton = New System.Windows.Forms.ToolStripButton
        Me.PMmixButton = New System.Windows.Forms.ToolStripButton
        Me.PMsimButton = New System.Windows.Forms.ToolStripButton
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.Label8 = New System.Windows.Forms.Label
        Me.PM_JobsView = New System.Windows.Forms.DataGridView
        Me.NameDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MeanDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VarianceDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AssignmentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.PMSequencesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ParallelMachineBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel
        Me.Label6 = New System.Windows.Forms.Label
        Me.PM_SequencesView = New System.Windows.Forms.DataGridView
        Me.MachineDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel
        Me.ToolStrip7 = New System.Windows.Forms.ToolStrip
        Me.PM_UpdateButton = New System.Windows.Forms.ToolStripButton
        Me.ParallelMachineSequenceView = New System.Windows.Forms.DataGridView
        Me.PM_PositionComboBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label7 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.FlowShopMeanView = New System.Windows.Forms.DataGridView
        Me.FlowShopMeanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.FlowShopVarianceView = New System.Windows.Forms.DataGridView
        Me.FlowShopVarianceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.FlowShopDistributionView = New System.Windows.Forms.DataGridView
        Me.FlowShopDistributionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel
        Me.ToolStrip4 = New System.Windows.Forms.ToolStrip
        Me.FS_PopulateButton = New System.Windows.Forms.ToolStripButton
        Me.FS_ReorderJobButton = New System.Windows.Forms.ToolStripButton
        Me.FS_ReorderMachineButton = New System.Windows.Forms.ToolStripButton
        Me.FSnormButton = New System.Windows.Forms.ToolStripButton
        Me.FSmixButton = New System.Windows.Forms.ToolStripButton
        Me.FSsimButton = New System.Windows.Forms.ToolStripButton
        Me.SplitContainer9 = New System.Windows.Forms.SplitContainer
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel
        Me.Label3 = New System.Windows.Forms.Label
        Me.FlowShopMachineView = New System.Windows.Forms.DataGridView
        Me.PositionDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NameDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FlowShopMachinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel
        Me.Label4 = New System.Windows.Forms.Label
        Me.FlowShopJobView = New System.Windows.Forms.DataGridView
        Me.PositionDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NameDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JobIndex = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FlowShopJobsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel
        Me.Label5 = New System.Windows.Forms.Label
        Me.ToolStrip5 = New System.Windows.Forms.ToolStrip
        Me.FS_UpdateButton = New System.Windows.Forms.ToolStripButton
        Me.FlowShopSeqenceView = New System.Windows.Forms.DataGridView
        Me.FS_PositionComboBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.SplitContainer7 = New System.Windows.Forms.SplitContainer
        Me.TabControl3 = New System.Windows.Forms.TabControl
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.JobShopMeanView = New System.Windows.Forms.DataGridView
        Me.JobShopMeanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.JobShopVarianceView = New System.Windows.Forms.DataGridView
        Me.JobShopVarianceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.JobShopDistributionView = New System.Windows.Forms.DataGridView
        Me.JobShopDistributionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SplitContainer8 = New System.Windows.Forms.SplitContainer
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel
        Me.ToolStrip8 = New System.Windows.Forms.ToolStrip
        Me.JS_PopulateButton = New System.Windows.Forms.ToolStripButton
        Me.JS_ReorderButton = New System.Windows.Forms.ToolStripButton
        Me.JSnormButton = New System.Windows.Forms.ToolStripButton
        Me.JSmixButton = New System.Windows.Forms.ToolStripButton
        Me.JSsimButton = New System.Windows.Forms.ToolStripButton
        Me.TabControl4 = New System.Windows.Forms.TabControl
        Me.JS_SequencesTabPage = New System.Windows.Forms.TabPage
        Me.JS_JobSequencesView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JobShopSequencesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JS_RoutingsTabPage = New System.Windows.Forms.TabPage
        Me.JS_JobRoutingsView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JobDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JobShopRoutingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel
        Me.ToolStrip9 = New System.Windows.Forms.ToolStrip
        Me.JS_UpdateButton = New System.Windows.Forms.ToolStripButton
        Me.JS_SequenceView = New System.Windows.Forms.DataGridView
        Me.JS_PositionComboBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label11 = New System.Windows.Forms.Label
        Me.ToolStrip10 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox
        Me.OutputBox = New System.Windows.Forms.TextBox
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MachineDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MachineDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.SingleMachineDataView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SingleMachineBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.SingleMachineSequenceView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SequencerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.ToolStrip6.SuspendLayout()
        Me.SplitContainer6.Panel1.SuspendLayout()
        Me.SplitContainer6.Panel2.SuspendLayout()
        Me.SplitContainer6.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.PM_JobsView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PMSequencesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParallelMachineBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.PM_SequencesView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.ToolStrip7.SuspendLayout()
        CType(Me.ParallelMachineSequenceView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.FlowShopMeanView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlowShopMeanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.FlowShopVarianceView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlowShopVarianceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        CType(Me.FlowShopDistributionView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlowShopDistributionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.ToolStrip4.SuspendLayout()
        Me.SplitContainer9.Panel1.SuspendLayout()
        Me.SplitContainer9.Panel2.SuspendLayout()
        Me.SplitContainer9.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        CType(Me.FlowShopMachineView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlowShopMachinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel9.SuspendLayout()
        CType(Me.FlowShopJobView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlowShopJobsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.ToolStrip5.SuspendLayout()
        CType(Me.FlowShopSeqenceView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.SplitContainer7.Panel1.SuspendLayout()
        Me.SplitContainer7.Panel2.SuspendLayout()
        Me.SplitContainer7.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.JobShopMeanView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JobShopMeanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.JobShopVarianceView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JobShopVarianceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        CType(Me.JobShopDistributionView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JobShopDistributionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer8.Panel1.SuspendLayout()
        Me.SplitContainer8.Panel2.SuspendLayout()
        Me.SplitContainer8.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.ToolStrip8.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.JS_SequencesTabPage.SuspendLayout()
        CType(Me.JS_JobSequencesView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JobShopSequencesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JS_RoutingsTabPage.SuspendLayout()
        CType(Me.JS_JobRoutingsView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JobShopRoutingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.ToolStrip9.SuspendLayout()
        CType(Me.JS_SequenceView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip10.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        'SplitContainer1
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 24)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        'SplitContainer1.Panel1
        Me.SplitContainer1.Panel1.Controls.Add(Me.TabControl1)
        'SplitContainer1.Panel2
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.SplitContainer1.Panel2.Controls.Add(Me.OutputBox)
        Me.SplitContainer1.Size = New System.Drawing.Size(1011, 605)
        Me.SplitContainer1.SplitterDistance = 482
        Me.SplitContainer1.TabIndex = 0
        'TabControl1
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1007, 478)
        Me.TabControl1.TabIndex = 1
        'TabPage1
        Me.TabPage1.Controls.Add(Me.SplitContainer2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(999, 449)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Single Machine"
        Me.TabPage1.UseVisualStyleBackColor = True
        'SplitContainer2
        Me.SplitContainer2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer2.Name = "SplitContainer2"
        'SplitContainer2.Panel1
        Me.SplitContainer2.Panel1.AutoScroll = True
        Me.SplitContainer2.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.SplitContainer2.Panel1.Controls.Add(Me.TableLayoutPanel1)
        'SplitContainer2.Panel2
        Me.SplitContainer2.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.SplitContainer2.Panel2.Controls.Add(Me.TableLayoutPanel2)
        Me.SplitContainer2.Size = New System.Drawing.Size(993, 443)
        Me.SplitContainer2.SplitterDistance = 820
        Me.SplitContainer2.TabIndex = 0
        'TableLayoutPanel1
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.ToolStrip1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.SingleMachineDataView, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(818, 441)
        Me.TableLayoutPanel1.TabIndex = 11
        'ToolStrip1
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DiscountRateLabel, Me.DiscountRateTextBox, Me.ToolStripSeparator1, Me.PerformanceMeasureSelector, Me.SMnormButton, Me.SMmixButton, Me.SM_ReorderButton, Me.SMsimButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(818, 30)
        Me.ToolStrip1.TabIndex = 12
        Me.ToolStrip1.Text = "ToolStrip1"
        'DiscountRateLabel
        Me.DiscountRateLabel.Name = "DiscountRateLabel"
        Me.DiscountRateLabel.Size = New System.Drawing.Size(91, 27)
        Me.DiscountRateLabel.Text = "Discount Rate:"
        'DiscountRateTextBox
        Me.DiscountRateTextBox.Enabled = False
        Me.DiscountRateTextBox.Name = "DiscountRateTextBox"
        Me.DiscountRateTextBox.Size = New System.Drawing.Size(50, 30)
        Me.DiscountRateTextBox.Text = "0.05"
        'ToolStripSeparator1
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 30)
        'PerformanceMeasureSelector
        Me.PerformanceMeasureSelector.DropDownWidth = 600
        Me.PerformanceMeasureSelector.Items.AddRange(New Object() {"TCT (Total Completion Time)", "TWCT (Total Weighted Completion Time)", "TWDCT_Normal (Total Weighted Discounted Completion Time with Normal Processing Time) ", "TWDCT_Exponential (Total Weighted Discounted Completion Time with Exponential Processing Time)", "TT (Total Tardiness)", "TWT (Total Weighted Tardiness)", "TNTJ (Total Number of Tardy Jobs)", "TWNTJ (Total Weighted Number of Tardy Jobs)", "MeanL (Mean Lateness)", "MaxL (Maximum Lateness)"})
        Me.PerformanceMeasureSelector.Name = "PerformanceMeasureSelector"
        Me.PerformanceMeasureSelector.Size = New System.Drawing.Size(200, 30)
        Me.PerformanceMeasureSelector.Text = "TWT (Total Weighted Tardiness)"
        'SMnormButton
        Me.SMnormButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SMnormButton.Image = My.Resources.Resources.Launch
        Me.SMnormButton.Name = "SMnormButton"
        Me.SMnormButton.Size = New System.Drawing.Size(23, 27)
        Me.SMnormButton.Text = "Normal Approximation"
        'SMmixButton
        Me.SMmixButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SMmixButton.Image = My.Resources.Resources.Mixture
        Me.SMmixButton.Name = "SMmixButton"
        Me.SMmixButton.Size = New System.Drawing.Size(23, 27)
        Me.SMmixButton.Text = "Mixture Approximation"
        'SM_ReorderButton
        Me.SM_ReorderButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.SM_ReorderButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SM_ReorderButton.Image = CType(resources.GetObject("SM_ReorderButton.Image"), System.Drawing.Image)
        Me.SM_ReorderButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SM_ReorderButton.Name = "SM_ReorderButton"
        Me.SM_ReorderButton.Size = New System.Drawing.Size(39, 27)
        Me.SM_ReorderButton.Text = ">>>"
        Me.SM_ReorderButton.ToolTipText = "Adjust Job Sequence"
        'SMsimButton
        Me.SMsimButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SMsimButton.Image = My.Resources.Resources.Simulation
        Me.SMsimButton.Name = "SMsimButton"
        Me.SMsimButton.Size = New System.Drawing.Size(23, 27)
        Me.SMsimButton.Text = "Simulation"
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(812, 25)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Job Data"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'SingleMachineDataView
        Me.SingleMachineDataView.AutoGenerateColumns = False
        Me.SingleMachineDataView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SingleMachineDataView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.NameDataGridViewTextBoxColumn1, Me.MeanDataGridViewTextBoxColumn, Me.VarianceDataGridViewTextBoxColumn, Me.WeightDataGridViewTextBoxColumn, Me.DueDataGridViewTextBoxColumn, Me.LambdaDataGridViewTextBoxColumn, Me.Distribution})
        Me.SingleMachineDataView.DataSource = Me.SingleMachineBindingSource
        Me.SingleMachineDataView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SingleMachineDataView.Location = New System.Drawing.Point(3, 58)
        Me.SingleMachineDataView.Name = "SingleMachineDataView"
        Me.SingleMachineDataView.Size = New System.Drawing.Size(812, 380)
        Me.SingleMachineDataView.TabIndex = 7
        'DataGridViewTextBoxColumn1
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Position"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Position"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 70
        'NameDataGridViewTextBoxColumn1
        Me.NameDataGridViewTextBoxColumn1.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn1.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn1.Name = "NameDataGridViewTextBoxColumn1"
        'MeanDataGridViewTextBoxColumn
        Me.MeanDataGridViewTextBoxColumn.DataPropertyName = "Mean"
        Me.MeanDataGridViewTextBoxColumn.HeaderText = "Mean"
        Me.MeanDataGridViewTextBoxColumn.Name = "MeanDataGridViewTextBoxColumn"
        'VarianceDataGridViewTextBoxColumn
        Me.VarianceDataGridViewTextBoxColumn.DataPropertyName = "Variance"
        Me.VarianceDataGridViewTextBoxColumn.HeaderText = "Variance"
        Me.VarianceDataGridViewTextBoxColumn.Name = "VarianceDataGridViewTextBoxColumn"
        'WeightDataGridViewTextBoxColumn
        Me.WeightDataGridViewTextBoxColumn.DataPropertyName = "Weight"
        Me.WeightDataGridViewTextBoxColumn.HeaderText = "Weight"
        Me.WeightDataGridViewTextBoxColumn.Name = "WeightDataGridViewTextBoxColumn"
        'DueDataGridViewTextBoxColumn
        Me.DueDataGridViewTextBoxColumn.DataPropertyName = "Due"
        Me.DueDataGridViewTextBoxColumn.HeaderText = "Due"
        Me.DueDataGridViewTextBoxColumn.Name = "DueDataGridViewTextBoxColumn"
        'LambdaDataGridViewTextBoxColumn
        Me.LambdaDataGridViewTextBoxColumn.DataPropertyName = "Lambda"
        Me.LambdaDataGridViewTextBoxColumn.HeaderText = "Lambda"
        Me.LambdaDataGridViewTextBoxColumn.Name = "LambdaDataGridViewTextBoxColumn"
        'Distribution
        Me.Distribution.DataPropertyName = "Distribution"
        Me.Distribution.HeaderText = "Distribution"
        Me.Distribution.Name = "Distribution"
        'SingleMachineBindingSource
        Me.SingleMachineBindingSource.DataMember = "SingleMachine"
        Me.SingleMachineBindingSource.DataSource = Me.DataSet1
        'DataSet1
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'TableLayoutPanel2
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.SingleMachineSequenceView, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.ToolStrip2, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(167, 441)
        Me.TableLayoutPanel2.TabIndex = 14
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(161, 25)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Adjust Order"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'SingleMachineSequenceView
        Me.SingleMachineSequenceView.AllowUserToAddRows = False
        Me.SingleMachineSequenceView.AllowUserToDeleteRows = False
        Me.SingleMachineSequenceView.AutoGenerateColumns = False
        Me.SingleMachineSequenceView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SM_PositionComboBoxColumn, Me.NameTextBoxColumn, Me.ColorDataGridViewTextBoxColumn})
        Me.SingleMachineSequenceView.DataSource = Me.SequencerBindingSource
        Me.SingleMachineSequenceView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SingleMachineSequenceView.Location = New System.Drawing.Point(3, 58)
        Me.SingleMachineSequenceView.Name = "SingleMachineSequenceView"
        Me.SingleMachineSequenceView.RowHeadersVisible = False
        Me.SingleMachineSequenceView.Size = New System.Drawing.Size(161, 380)
        Me.SingleMachineSequenceView.TabIndex = 13
        'SM_PositionComboBoxColumn
        Me.SM_PositionComboBoxColumn.DataPropertyName = "Position"
        Me.SM_PositionComboBoxColumn.HeaderText = "Position"
        Me.SM_PositionComboBoxColumn.Name = "SM_PositionComboBoxColumn"
        Me.SM_PositionComboBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SM_PositionComboBoxColumn.Width = 60
        'NameTextBoxColumn
        Me.NameTextBoxColumn.DataPropertyName = "Name"
        Me.NameTextBoxColumn.HeaderText = "Name"
        Me.NameTextBoxColumn.Name = "NameTextBoxColumn"
        Me.NameTextBoxColumn.ReadOnly = True
        Me.NameTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'ColorDataGridViewTextBoxColumn
        Me.ColorDataGridViewTextBoxColumn.DataPropertyName = "Color"
        Me.ColorDataGridViewTextBoxColumn.HeaderText = "Color"
        Me.ColorDataGridViewTextBoxColumn.Name = "ColorDataGridViewTextBoxColumn"
        Me.ColorDataGridViewTextBoxColumn.Visible = False
        'SequencerBindingSource
        Me.SequencerBindingSource.DataMember = "Sequencer"
        Me.SequencerBindingSource.DataSource = Me.DataSet1
        'ToolStrip2
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SM_UpdateButton})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip2.Size = New System.Drawing.Size(167, 30)
        Me.ToolStrip2.TabIndex = 11
        Me.ToolStrip2.Text = "ToolStrip2"
        'SM_UpdateButton
        Me.SM_UpdateButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SM_UpdateButton.Enabled = False
        Me.SM_UpdateButton.Image = CType(resources.GetObject("SM_UpdateButton.Image"), System.Drawing.Image)
        Me.SM_UpdateButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SM_UpdateButton.Name = "SM_UpdateButton"
        Me.SM_UpdateButton.Size = New System.Drawing.Size(39, 27)
        Me.SM_UpdateButton.Text = "<<<"
        Me.SM_UpdateButton.ToolTipText = "Update Job Sequence"
        'TabPage2
        Me.TabPage2.Controls.Add(Me.SplitContainer5)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(999, 449)
        Me.TabPage2.TabIndex = 2
        Me.TabPage2.Text = "Parallel Machine"
        Me.TabPage2.UseVisualStyleBackColor = True
        'SplitContainer5
        Me.SplitContainer5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer5.Name = "SplitContainer5"
        'SplitContainer5.Panel1
        Me.SplitContainer5.Panel1.Controls.Add(Me.TableLayoutPanel3)
        'SplitContainer5.Panel2
        Me.SplitContainer5.Panel2.Controls.Add(Me.TableLayoutPanel6)
        Me.SplitContainer5.Size = New System.Drawing.Size(993, 443)
        Me.SplitContainer5.SplitterDistance = 820
        Me.SplitContainer5.TabIndex = 0
        'TableLayoutPanel3
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.ToolStrip6, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.SplitContainer6, 0, 1)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(818, 441)
        Me.TableLayoutPanel3.TabIndex = 3
        'ToolStrip6
        Me.ToolStrip6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.PM_NumOfMach, Me.SetupPM, Me.PM_ReorderButton, Me.ToolStripSeparator3, Me.PM_MeasureSelector, Me.PMnormButton, Me.PMmixButton, Me.PMsimButton})
        Me.ToolStrip6.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip6.Name = "ToolStrip6"
        Me.ToolStrip6.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip6.Size = New System.Drawing.Size(818, 30)
        Me.ToolStrip6.TabIndex = 2
        Me.ToolStrip6.Text = "ToolStrip6"
        'ToolStripLabel1
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(125, 27)
        Me.ToolStripLabel1.Text = "Number of Machines"
        'PM_NumOfMach
        Me.PM_NumOfMach.Name = "PM_NumOfMach"
        Me.PM_NumOfMach.Size = New System.Drawing.Size(50, 30)
        'SetupPM
        Me.SetupPM.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SetupPM.Image = CType(resources.GetObject("SetupPM.Image"), System.Drawing.Image)
        Me.SetupPM.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SetupPM.Name = "SetupPM"
        Me.SetupPM.Size = New System.Drawing.Size(45, 27)
        Me.SetupPM.Text = "Setup"
        'PM_ReorderButton
        Me.PM_ReorderButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.PM_ReorderButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.PM_ReorderButton.Image = CType(resources.GetObject("PM_ReorderButton.Image"), System.Drawing.Image)
        Me.PM_ReorderButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PM_ReorderButton.Name = "PM_ReorderButton"
        Me.PM_ReorderButton.Size = New System.Drawing.Size(39, 27)
        Me.PM_ReorderButton.Text = ">>>"
        'ToolStripSeparator3
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 30)
        'PM_MeasureSelector
        Me.PM_MeasureSelector.Items.AddRange(New Object() {"Makespan", "Total Completion Time"})
        Me.PM_MeasureSelector.Name = "PM_MeasureSelector"
        Me.PM_MeasureSelector.Size = New System.Drawing.Size(130, 30)
        Me.PM_MeasureSelector.Text = "Makespan"
        'PMnormButton
        Me.PMnormButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PMnormButton.Image = My.Resources.Resources.Launch
        Me.PMnormButton.Name = "PMnormButton"
        Me.PMnormButton.Size = New System.Drawing.Size(23, 27)
        Me.PMnormButton.Text = "Normal Approximation"
        'PMmixButton
        Me.PMmixButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PMmixButton.Image = My.Resources.Resources.Mixture
        Me.PMmixButton.Name = "PMmixButton"
        Me.PMmixButton.Size = New System.Drawing.Size(23, 27)
        Me.PMmixButton.Text = "Mixture Approximation"
        'PMsimButton
        Me.PMsimButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PMsimButton.Image = My.Resources.Resources.Simulation
        Me.PMsimButton.Name = "PMsimButton"
        Me.PMsimButton.Size = New System.Drawing.Size(23, 27)
        Me.PMsimButton.Text = "Simulation"
        'SplitContainer6
        Me.SplitContainer6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer6.Location = New System.Drawing.Point(0, 30)
        Me.SplitContainer6.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer6.Name = "SplitContainer6"
        'SplitContainer6.Panel1
        Me.SplitContainer6.Panel1.Controls.Add(Me.TableLayoutPanel4)
        'SplitContainer6.Panel2
        Me.SplitContainer6.Panel2.Controls.Add(Me.TableLayoutPanel5)
        Me.SplitContainer6.Size = New System.Drawing.Size(818, 411)
        Me.SplitContainer6.SplitterDistance = 428
        Me.SplitContainer6.TabIndex = 0
        'TableLayoutPanel4
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.Label8, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.PM_JobsView, 0, 1)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(426, 409)
        Me.TableLayoutPanel4.TabIndex = 16
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(420, 25)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Job Data"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'PM_JobsView
        Me.PM_JobsView.AutoGenerateColumns = False
        Me.PM_JobsView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PM_JobsView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameDataGridViewTextBoxColumn4, Me.MeanDataGridViewTextBoxColumn1, Me.VarianceDataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn14, Me.AssignmentDataGridViewTextBoxColumn})
        Me.PM_JobsView.DataSource = Me.ParallelMachineBindingSource
        Me.PM_JobsView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PM_JobsView.Location = New System.Drawing.Point(3, 28)
        Me.PM_JobsView.Name = "PM_JobsView"
        Me.PM_JobsView.Size = New System.Drawing.Size(420, 378)
        Me.PM_JobsView.TabIndex = 15
        'NameDataGridViewTextBoxColumn4
        Me.NameDataGridViewTextBoxColumn4.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn4.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn4.Name = "NameDataGridViewTextBoxColumn4"
        Me.NameDataGridViewTextBoxColumn4.Width = 65
        'MeanDataGridViewTextBoxColumn1
        Me.MeanDataGridViewTextBoxColumn1.DataPropertyName = "Mean"
        Me.MeanDataGridViewTextBoxColumn1.HeaderText = "Mean"
        Me.MeanDataGridViewTextBoxColumn1.Name = "MeanDataGridViewTextBoxColumn1"
        Me.MeanDataGridViewTextBoxColumn1.Width = 80
        'VarianceDataGridViewTextBoxColumn1
        Me.VarianceDataGridViewTextBoxColumn1.DataPropertyName = "Variance"
        Me.VarianceDataGridViewTextBoxColumn1.HeaderText = "Variance"
        Me.VarianceDataGridViewTextBoxColumn1.Name = "VarianceDataGridViewTextBoxColumn1"
        Me.VarianceDataGridViewTextBoxColumn1.Width = 80
        'DataGridViewTextBoxColumn14
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Distribution"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Distribution"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 80
        'AssignmentDataGridViewTextBoxColumn
        Me.AssignmentDataGridViewTextBoxColumn.DataPropertyName = "Assignment"
        Me.AssignmentDataGridViewTextBoxColumn.DataSource = Me.PMSequencesBindingSource
        Me.AssignmentDataGridViewTextBoxColumn.DisplayMember = "Machine"
        Me.AssignmentDataGridViewTextBoxColumn.HeaderText = "Assignment"
        Me.AssignmentDataGridViewTextBoxColumn.Name = "AssignmentDataGridViewTextBoxColumn"
        Me.AssignmentDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AssignmentDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.[Automatic]
        Me.AssignmentDataGridViewTextBoxColumn.ValueMember = "Machine"
        Me.AssignmentDataGridViewTextBoxColumn.Width = 80
        'PMSequencesBindingSource
        Me.PMSequencesBindingSource.DataMember = "PMSequences"
        Me.PMSequencesBindingSource.DataSource = Me.DataSet1
        'ParallelMachineBindingSource
        Me.ParallelMachineBindingSource.DataMember = "ParallelMachine"
        Me.ParallelMachineBindingSource.DataSource = Me.DataSet1
        'TableLayoutPanel5
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.Label6, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.PM_SequencesView, 0, 1)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(384, 409)
        Me.TableLayoutPanel5.TabIndex = 16
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(378, 25)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Sequences on Machines"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'PM_SequencesView
        Me.PM_SequencesView.AutoGenerateColumns = False
        Me.PM_SequencesView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PM_SequencesView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MachineDataGridViewTextBoxColumn2})
        Me.PM_SequencesView.DataSource = Me.PMSequencesBindingSource
        Me.PM_SequencesView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PM_SequencesView.Location = New System.Drawing.Point(3, 28)
        Me.PM_SequencesView.Name = "PM_SequencesView"
        Me.PM_SequencesView.Size = New System.Drawing.Size(378, 378)
        Me.PM_SequencesView.TabIndex = 15
        'MachineDataGridViewTextBoxColumn2
        Me.MachineDataGridViewTextBoxColumn2.DataPropertyName = "Machine"
        Me.MachineDataGridViewTextBoxColumn2.HeaderText = "Machine"
        Me.MachineDataGridViewTextBoxColumn2.Name = "MachineDataGridViewTextBoxColumn2"
        'TableLayoutPanel6
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.ToolStrip7, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.ParallelMachineSequenceView, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.Label7, 0, 1)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 3
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(167, 441)
        Me.TableLayoutPanel6.TabIndex = 15
        'ToolStrip7
        Me.ToolStrip7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip7.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PM_UpdateButton})
        Me.ToolStrip7.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip7.Name = "ToolStrip7"
        Me.ToolStrip7.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip7.Size = New System.Drawing.Size(167, 30)
        Me.ToolStrip7.TabIndex = 0
        Me.ToolStrip7.Text = "ToolStrip7"
        'PM_UpdateButton
        Me.PM_UpdateButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.PM_UpdateButton.Enabled = False
        Me.PM_UpdateButton.Image = CType(resources.GetObject("PM_UpdateButton.Image"), System.Drawing.Image)
        Me.PM_UpdateButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PM_UpdateButton.Name = "PM_UpdateButton"
        Me.PM_UpdateButton.Size = New System.Drawing.Size(39, 27)
        Me.PM_UpdateButton.Text = "<<<"
        'ParallelMachineSequenceView
        Me.ParallelMachineSequenceView.AllowUserToAddRows = False
        Me.ParallelMachineSequenceView.AllowUserToDeleteRows = False
        Me.ParallelMachineSequenceView.AutoGenerateColumns = False
        Me.ParallelMachineSequenceView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ParallelMachineSequenceView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PM_PositionComboBoxColumn, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn9})
        Me.ParallelMachineSequenceView.DataSource = Me.SequencerBindingSource
        Me.ParallelMachineSequenceView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ParallelMachineSequenceView.Location = New System.Drawing.Point(3, 58)
        Me.ParallelMachineSequenceView.Name = "ParallelMachineSequenceView"
        Me.ParallelMachineSequenceView.RowHeadersVisible = False
        Me.ParallelMachineSequenceView.Size = New System.Drawing.Size(161, 380)
        Me.ParallelMachineSequenceView.TabIndex = 13
        'PM_PositionComboBoxColumn
        Me.PM_PositionComboBoxColumn.DataPropertyName = "Position"
        Me.PM_PositionComboBoxColumn.HeaderText = "Position"
        Me.PM_PositionComboBoxColumn.Name = "PM_PositionComboBoxColumn"
        Me.PM_PositionComboBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PM_PositionComboBoxColumn.Width = 60
        'DataGridViewTextBoxColumn6
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Name"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'DataGridViewTextBoxColumn9
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Color"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Color"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Visible = False
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 30)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(161, 25)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Adjust Order"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'TabPage3
        Me.TabPage3.Controls.Add(Me.SplitContainer3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(999, 449)
        Me.TabPage3.TabIndex = 1
        Me.TabPage3.Text = "Flow Shop"
        Me.TabPage3.UseVisualStyleBackColor = True
        'SplitContainer3
        Me.SplitContainer3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer3.Name = "SplitContainer3"
        'SplitContainer3.Panel1
        Me.SplitContainer3.Panel1.Controls.Add(Me.TabControl2)
        'SplitContainer3.Panel2
        Me.SplitContainer3.Panel2.Controls.Add(Me.SplitContainer4)
        Me.SplitContainer3.Size = New System.Drawing.Size(993, 443)
        Me.SplitContainer3.SplitterDistance = 430
        Me.SplitContainer3.TabIndex = 0
        'TabControl2
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Location = New System.Drawing.Point(0, 0)
        Me.TabControl2.Multiline = True
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(428, 441)
        Me.TabControl2.TabIndex = 0
        'TabPage4
        Me.TabPage4.Controls.Add(Me.FlowShopMeanView)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(420, 412)
        Me.TabPage4.TabIndex = 0
        Me.TabPage4.Text = "Mean"
        Me.TabPage4.UseVisualStyleBackColor = True
        'FlowShopMeanView
        Me.FlowShopMeanView.AllowUserToAddRows = False
        Me.FlowShopMeanView.AllowUserToDeleteRows = False
        Me.FlowShopMeanView.AutoGenerateColumns = False
        Me.FlowShopMeanView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FlowShopMeanView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MachineDataGridViewTextBoxColumn})
        Me.FlowShopMeanView.DataSource = Me.FlowShopMeanBindingSource
        Me.FlowShopMeanView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowShopMeanView.Location = New System.Drawing.Point(3, 3)
        Me.FlowShopMeanView.Name = "FlowShopMeanView"
        Me.FlowShopMeanView.Size = New System.Drawing.Size(414, 406)
        Me.FlowShopMeanView.TabIndex = 0
        'FlowShopMeanBindingSource
        Me.FlowShopMeanBindingSource.DataMember = "FlowShopMean"
        Me.FlowShopMeanBindingSource.DataSource = Me.DataSet1
        'TabPage5
        Me.TabPage5.Controls.Add(Me.FlowShopVarianceView)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(420, 412)
        Me.TabPage5.TabIndex = 1
        Me.TabPage5.Text = "Variance"
        Me.TabPage5.UseVisualStyleBackColor = True
        'FlowShopVarianceView
        Me.FlowShopVarianceView.AllowUserToAddRows = False
        Me.FlowShopVarianceView.AllowUserToDeleteRows = False
        Me.FlowShopVarianceView.AutoGenerateColumns = False
        Me.FlowShopVarianceView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FlowShopVarianceView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MachineDataGridViewTextBoxColumn1})
        Me.FlowShopVarianceView.DataSource = Me.FlowShopVarianceBindingSource
        Me.FlowShopVarianceView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowShopVarianceView.Location = New System.Drawing.Point(3, 3)
        Me.FlowShopVarianceView.Name = "FlowShopVarianceView"
        Me.FlowShopVarianceView.Size = New System.Drawing.Size(414, 406)
        Me.FlowShopVarianceView.TabIndex = 0
        'FlowShopVarianceBindingSource
        Me.FlowShopVarianceBindingSource.DataMember = "FlowShopVariance"
        Me.FlowShopVarianceBindingSource.DataSource = Me.DataSet1
        'TabPage9
        Me.TabPage9.Controls.Add(Me.FlowShopDistributionView)
        Me.TabPage9.Location = New System.Drawing.Point(4, 25)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(420, 412)
        Me.TabPage9.TabIndex = 2
        Me.TabPage9.Text = "Distribution"
        Me.TabPage9.UseVisualStyleBackColor = True
        'FlowShopDistributionView
        Me.FlowShopDistributionView.AllowUserToAddRows = False
        Me.FlowShopDistributionView.AllowUserToDeleteRows = False
        Me.FlowShopDistributionView.AutoGenerateColumns = False
        Me.FlowShopDistributionView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FlowShopDistributionView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn15})
        Me.FlowShopDistributionView.DataSource = Me.FlowShopDistributionBindingSource
        Me.FlowShopDistributionView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowShopDistributionView.Location = New System.Drawing.Point(3, 3)
        Me.FlowShopDistributionView.Name = "FlowShopDistributionView"
        Me.FlowShopDistributionView.Size = New System.Drawing.Size(414, 406)
        Me.FlowShopDistributionView.TabIndex = 1
        'FlowShopDistributionBindingSource
        Me.FlowShopDistributionBindingSource.DataMember = "FlowShopDistribution"
        Me.FlowShopDistributionBindingSource.DataSource = Me.DataSet1
        'SplitContainer4
        Me.SplitContainer4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        'SplitContainer4.Panel1
        Me.SplitContainer4.Panel1.Controls.Add(Me.TableLayoutPanel7)
        'SplitContainer4.Panel2
        Me.SplitContainer4.Panel2.Controls.Add(Me.TableLayoutPanel10)
        Me.SplitContainer4.Size = New System.Drawing.Size(559, 443)
        Me.SplitContainer4.SplitterDistance = 385
        Me.SplitContainer4.TabIndex = 0
        'TableLayoutPanel7
        Me.TableLayoutPanel7.ColumnCount = 1
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.ToolStrip4, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.SplitContainer9, 0, 1)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 2
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(383, 441)
        Me.TableLayoutPanel7.TabIndex = 6
        'ToolStrip4
        Me.ToolStrip4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FS_PopulateButton, Me.FS_ReorderJobButton, Me.FS_ReorderMachineButton, Me.FSnormButton, Me.FSmixButton, Me.FSsimButton})
        Me.ToolStrip4.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip4.Name = "ToolStrip4"
        Me.ToolStrip4.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip4.Size = New System.Drawing.Size(383, 30)
        Me.ToolStrip4.TabIndex = 0
        'FS_PopulateButton
        Me.FS_PopulateButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FS_PopulateButton.Image = CType(resources.GetObject("FS_PopulateButton.Image"), System.Drawing.Image)
        Me.FS_PopulateButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FS_PopulateButton.Name = "FS_PopulateButton"
        Me.FS_PopulateButton.Size = New System.Drawing.Size(39, 27)
        Me.FS_PopulateButton.Text = "<<<"
        Me.FS_PopulateButton.ToolTipText = "Update Data Tables"
        'FS_ReorderJobButton
        Me.FS_ReorderJobButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.FS_ReorderJobButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FS_ReorderJobButton.Image = CType(resources.GetObject("FS_ReorderJobButton.Image"), System.Drawing.Image)
        Me.FS_ReorderJobButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FS_ReorderJobButton.Name = "FS_ReorderJobButton"
        Me.FS_ReorderJobButton.Size = New System.Drawing.Size(64, 27)
        Me.FS_ReorderJobButton.Text = "Jobs>>>"
        Me.FS_ReorderJobButton.ToolTipText = "Adjust Job Sequence"
        'FS_ReorderMachineButton
        Me.FS_ReorderMachineButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.FS_ReorderMachineButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FS_ReorderMachineButton.Image = CType(resources.GetObject("FS_ReorderMachineButton.Image"), System.Drawing.Image)
        Me.FS_ReorderMachineButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FS_ReorderMachineButton.Name = "FS_ReorderMachineButton"
        Me.FS_ReorderMachineButton.Size = New System.Drawing.Size(92, 27)
        Me.FS_ReorderMachineButton.Text = "Machines>>>"
        Me.FS_ReorderMachineButton.ToolTipText = "Adjust Routing"
        'FSnormButton
        Me.FSnormButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FSnormButton.Image = My.Resources.Resources.Launch
        Me.FSnormButton.Name = "FSnormButton"
        Me.FSnormButton.Size = New System.Drawing.Size(23, 27)
        Me.FSnormButton.Text = "Normal Approximation"
        'FSmixButton
        Me.FSmixButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FSmixButton.Image = My.Resources.Resources.Mixture
        Me.FSmixButton.Name = "FSmixButton"
        Me.FSmixButton.Size = New System.Drawing.Size(23, 27)
        Me.FSmixButton.Text = "Mixture Approximation"
        'FSsimButton
        Me.FSsimButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FSsimButton.Image = My.Resources.Resources.Simulation
        Me.FSsimButton.Name = "FSsimButton"
        Me.FSsimButton.Size = New System.Drawing.Size(23, 27)
        Me.FSsimButton.Text = "Simulation"
        'SplitContainer9
        Me.SplitContainer9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer9.Location = New System.Drawing.Point(0, 30)
        Me.SplitContainer9.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer9.Name = "SplitContainer9"
        'SplitContainer9.Panel1
        Me.SplitContainer9.Panel1.Controls.Add(Me.TableLayoutPanel8)
        'SplitContainer9.Panel2
        Me.SplitContainer9.Panel2.Controls.Add(Me.TableLayoutPanel9)
        Me.SplitContainer9.Size = New System.Drawing.Size(383, 411)
        Me.SplitContainer9.SplitterDistance = 189
        Me.SplitContainer9.TabIndex = 5
        'TableLayoutPanel8
        Me.TableLayoutPanel8.ColumnCount = 1
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.Label3, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.FlowShopMachineView, 0, 1)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 2
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(187, 409)
        Me.TableLayoutPanel8.TabIndex = 3
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(181, 25)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Machine List"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'FlowShopMachineView
        Me.FlowShopMachineView.AutoGenerateColumns = False
        Me.FlowShopMachineView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FlowShopMachineView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PositionDataGridViewTextBoxColumn2, Me.NameDataGridViewTextBoxColumn3})
        Me.FlowShopMachineView.DataSource = Me.FlowShopMachinesBindingSource
        Me.FlowShopMachineView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowShopMachineView.Location = New System.Drawing.Point(3, 28)
        Me.FlowShopMachineView.Name = "FlowShopMachineView"
        Me.FlowShopMachineView.Size = New System.Drawing.Size(181, 378)
        Me.FlowShopMachineView.TabIndex = 1
        'PositionDataGridViewTextBoxColumn2
        Me.PositionDataGridViewTextBoxColumn2.DataPropertyName = "Position"
        Me.PositionDataGridViewTextBoxColumn2.HeaderText = "Position"
        Me.PositionDataGridViewTextBoxColumn2.Name = "PositionDataGridViewTextBoxColumn2"
        Me.PositionDataGridViewTextBoxColumn2.Width = 55
        'NameDataGridViewTextBoxColumn3
        Me.NameDataGridViewTextBoxColumn3.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn3.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn3.Name = "NameDataGridViewTextBoxColumn3"
        Me.NameDataGridViewTextBoxColumn3.Width = 90
        'FlowShopMachinesBindingSource
        Me.FlowShopMachinesBindingSource.DataMember = "FlowShopMachines"
        Me.FlowShopMachinesBindingSource.DataSource = Me.DataSet1
        'TableLayoutPanel9
        Me.TableLayoutPanel9.ColumnCount = 1
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.Label4, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.FlowShopJobView, 0, 1)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 2
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(188, 409)
        Me.TableLayoutPanel9.TabIndex = 3
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(182, 25)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Job List"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'FlowShopJobView
        Me.FlowShopJobView.AutoGenerateColumns = False
        Me.FlowShopJobView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FlowShopJobView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PositionDataGridViewTextBoxColumn1, Me.NameDataGridViewTextBoxColumn2, Me.JobIndex})
        Me.FlowShopJobView.DataSource = Me.FlowShopJobsBindingSource
        Me.FlowShopJobView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowShopJobView.Location = New System.Drawing.Point(3, 28)
        Me.FlowShopJobView.Name = "FlowShopJobView"
        Me.FlowShopJobView.Size = New System.Drawing.Size(182, 378)
        Me.FlowShopJobView.TabIndex = 0
        'PositionDataGridViewTextBoxColumn1
        Me.PositionDataGridViewTextBoxColumn1.DataPropertyName = "Position"
        Me.PositionDataGridViewTextBoxColumn1.HeaderText = "Position"
        Me.PositionDataGridViewTextBoxColumn1.Name = "PositionDataGridViewTextBoxColumn1"
        Me.PositionDataGridViewTextBoxColumn1.Width = 55
        'NameDataGridViewTextBoxColumn2
        Me.NameDataGridViewTextBoxColumn2.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn2.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn2.Name = "NameDataGridViewTextBoxColumn2"
        Me.NameDataGridViewTextBoxColumn2.Width = 90
        'JobIndex
        Me.JobIndex.DataPropertyName = "JobIndex"
        Me.JobIndex.HeaderText = "JobIndex"
        Me.JobIndex.Name = "JobIndex"
        Me.JobIndex.Visible = False
        'FlowShopJobsBindingSource
        Me.FlowShopJobsBindingSource.DataMember = "FlowShopJobs"
        Me.FlowShopJobsBindingSource.DataSource = Me.DataSet1
        'TableLayoutPanel10
        Me.TableLayoutPanel10.ColumnCount = 1
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.Label5, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.ToolStrip5, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.FlowShopSeqenceView, 0, 2)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 3
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(168, 441)
        Me.TableLayoutPanel10.TabIndex = 15
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(3, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(162, 25)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Adjust Order"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'ToolStrip5
        Me.ToolStrip5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FS_UpdateButton})
        Me.ToolStrip5.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip5.Name = "ToolStrip5"
        Me.ToolStrip5.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip5.Size = New System.Drawing.Size(168, 30)
        Me.ToolStrip5.TabIndex = 14
        Me.ToolStrip5.Text = "ToolStrip5"
        'FS_UpdateButton
        Me.FS_UpdateButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FS_UpdateButton.Enabled = False
        Me.FS_UpdateButton.Image = CType(resources.GetObject("FS_UpdateButton.Image"), System.Drawing.Image)
        Me.FS_UpdateButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FS_UpdateButton.Name = "FS_UpdateButton"
        Me.FS_UpdateButton.Size = New System.Drawing.Size(79, 27)
        Me.FS_UpdateButton.Text = "<<<Update"
        'FlowShopSeqenceView
        Me.FlowShopSeqenceView.AllowUserToAddRows = False
        Me.FlowShopSeqenceView.AllowUserToDeleteRows = False
        Me.FlowShopSeqenceView.AutoGenerateColumns = False
        Me.FlowShopSeqenceView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FlowShopSeqenceView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FS_PositionComboBoxColumn, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn5})
        Me.FlowShopSeqenceView.DataSource = Me.SequencerBindingSource
        Me.FlowShopSeqenceView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowShopSeqenceView.Location = New System.Drawing.Point(3, 58)
        Me.FlowShopSeqenceView.Name = "FlowShopSeqenceView"
        Me.FlowShopSeqenceView.RowHeadersVisible = False
        Me.FlowShopSeqenceView.Size = New System.Drawing.Size(162, 380)
        Me.FlowShopSeqenceView.TabIndex = 11
        'FS_PositionComboBoxColumn
        Me.FS_PositionComboBoxColumn.DataPropertyName = "Position"
        Me.FS_PositionComboBoxColumn.HeaderText = "Position"
        Me.FS_PositionComboBoxColumn.Name = "FS_PositionComboBoxColumn"
        Me.FS_PositionComboBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.FS_PositionComboBoxColumn.Width = 60
        'DataGridViewTextBoxColumn2
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Name"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'DataGridViewTextBoxColumn5
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Color"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Color"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Visible = False
        'TabPage6
        Me.TabPage6.Controls.Add(Me.SplitContainer7)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(999, 449)
        Me.TabPage6.TabIndex = 3
        Me.TabPage6.Text = "Job Shop"
        Me.TabPage6.UseVisualStyleBackColor = True
        'SplitContainer7
        Me.SplitContainer7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer7.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer7.Name = "SplitContainer7"
        'SplitContainer7.Panel1
        Me.SplitContainer7.Panel1.Controls.Add(Me.TabControl3)
        'SplitContainer7.Panel2
        Me.SplitContainer7.Panel2.Controls.Add(Me.SplitContainer8)
        Me.SplitContainer7.Size = New System.Drawing.Size(993, 443)
        Me.SplitContainer7.SplitterDistance = 430
        Me.SplitContainer7.TabIndex = 1
        'TabControl3
        Me.TabControl3.Controls.Add(Me.TabPage7)
        Me.TabControl3.Controls.Add(Me.TabPage8)
        Me.TabControl3.Controls.Add(Me.TabPage10)
        Me.TabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl3.Location = New System.Drawing.Point(0, 0)
        Me.TabControl3.Multiline = True
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(428, 441)
        Me.TabControl3.TabIndex = 0
        'TabPage7
        Me.TabPage7.Controls.Add(Me.JobShopMeanView)
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(420, 412)
        Me.TabPage7.TabIndex = 0
        Me.TabPage7.Text = "Mean"
        Me.TabPage7.UseVisualStyleBackColor = True
        'JobShopMeanView
        Me.JobShopMeanView.AllowUserToAddRows = False
        Me.JobShopMeanView.AllowUserToDeleteRows = False
        Me.JobShopMeanView.AutoGenerateColumns = False
        Me.JobShopMeanView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.JobShopMeanView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10})
        Me.JobShopMeanView.DataSource = Me.JobShopMeanBindingSource
        Me.JobShopMeanView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.JobShopMeanView.Location = New System.Drawing.Point(3, 3)
        Me.JobShopMeanView.Name = "JobShopMeanView"
        Me.JobShopMeanView.Size = New System.Drawing.Size(414, 406)
        Me.JobShopMeanView.TabIndex = 0
        'JobShopMeanBindingSource
        Me.JobShopMeanBindingSource.DataMember = "JobShopMean"
        Me.JobShopMeanBindingSource.DataSource = Me.DataSet1
        'TabPage8
        Me.TabPage8.Controls.Add(Me.JobShopVarianceView)
        Me.TabPage8.Location = New System.Drawing.Point(4, 25)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(420, 412)
        Me.TabPage8.TabIndex = 1
        Me.TabPage8.Text = "Variance"
        Me.TabPage8.UseVisualStyleBackColor = True
        'JobShopVarianceView
        Me.JobShopVarianceView.AllowUserToAddRows = False
        Me.JobShopVarianceView.AllowUserToDeleteRows = False
        Me.JobShopVarianceView.AutoGenerateColumns = False
        Me.JobShopVarianceView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.JobShopVarianceView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11})
        Me.JobShopVarianceView.DataSource = Me.JobShopVarianceBindingSource
        Me.JobShopVarianceView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.JobShopVarianceView.Location = New System.Drawing.Point(3, 3)
        Me.JobShopVarianceView.Name = "JobShopVarianceView"
        Me.JobShopVarianceView.Size = New System.Drawing.Size(414, 406)
        Me.JobShopVarianceView.TabIndex = 0
        'JobShopVarianceBindingSource
        Me.JobShopVarianceBindingSource.DataMember = "JobShopVariance"
        Me.JobShopVarianceBindingSource.DataSource = Me.DataSet1
        'TabPage10
        Me.TabPage10.Controls.Add(Me.JobShopDistributionView)
        Me.TabPage10.Location = New System.Drawing.Point(4, 25)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(420, 412)
        Me.TabPage10.TabIndex = 2
        Me.TabPage10.Text = "Distribution"
        Me.TabPage10.UseVisualStyleBackColor = True
        'JobShopDistributionView
        Me.JobShopDistributionView.AllowUserToAddRows = False
        Me.JobShopDistributionView.AllowUserToDeleteRows = False
        Me.JobShopDistributionView.AutoGenerateColumns = False
        Me.JobShopDistributionView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.JobShopDistributionView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16})
        Me.JobShopDistributionView.DataSource = Me.JobShopDistributionBindingSource
        Me.JobShopDistributionView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.JobShopDistributionView.Location = New System.Drawing.Point(3, 3)
        Me.JobShopDistributionView.Name = "JobShopDistributionView"
        Me.JobShopDistributionView.Size = New System.Drawing.Size(414, 406)
        Me.JobShopDistributionView.TabIndex = 1
        'JobShopDistributionBindingSource
        Me.JobShopDistributionBindingSource.DataMember = "JobShopDistribution"
        Me.JobShopDistributionBindingSource.DataSource = Me.DataSet1
        'SplitContainer8
        Me.SplitContainer8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer8.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer8.Name = "SplitContainer8"
        'SplitContainer8.Panel1
        Me.SplitContainer8.Panel1.Controls.Add(Me.TableLayoutPanel11)
        'SplitContainer8.Panel2
        Me.SplitContainer8.Panel2.Controls.Add(Me.TableLayoutPanel12)
        Me.SplitContainer8.Panel2.Controls.Add(Me.ToolStrip10)
        Me.SplitContainer8.Size = New System.Drawing.Size(559, 443)
        Me.SplitContainer8.SplitterDistance = 385
        Me.SplitContainer8.TabIndex = 0
        'TableLayoutPanel11
        Me.TableLayoutPanel11.ColumnCount = 1
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.ToolStrip8, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.TabControl4, 0, 1)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 2
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(383, 441)
        Me.TableLayoutPanel11.TabIndex = 2
        'ToolStrip8
        Me.ToolStrip8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip8.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JS_PopulateButton, Me.JS_ReorderButton, Me.JSnormButton, Me.JSmixButton, Me.JSsimButton})
        Me.ToolStrip8.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip8.Name = "ToolStrip8"
        Me.ToolStrip8.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip8.Size = New System.Drawing.Size(383, 30)
        Me.ToolStrip8.TabIndex = 0
        'JS_PopulateButton
        Me.JS_PopulateButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.JS_PopulateButton.Image = CType(resources.GetObject("JS_PopulateButton.Image"), System.Drawing.Image)
        Me.JS_PopulateButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.JS_PopulateButton.Name = "JS_PopulateButton"
        Me.JS_PopulateButton.Size = New System.Drawing.Size(39, 27)
        Me.JS_PopulateButton.Text = "<<<"
        Me.JS_PopulateButton.ToolTipText = "Populate Table"
        'JS_ReorderButton
        Me.JS_ReorderButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.JS_ReorderButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.JS_ReorderButton.Image = CType(resources.GetObject("JS_ReorderButton.Image"), System.Drawing.Image)
        Me.JS_ReorderButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.JS_ReorderButton.Name = "JS_ReorderButton"
        Me.JS_ReorderButton.Size = New System.Drawing.Size(39, 27)
        Me.JS_ReorderButton.Text = ">>>"
        Me.JS_ReorderButton.ToolTipText = "Adjust Job Order"
        'JSnormButton
        Me.JSnormButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.JSnormButton.Image = My.Resources.Resources.Launch
        Me.JSnormButton.Name = "JSnormButton"
        Me.JSnormButton.Size = New System.Drawing.Size(23, 27)
        Me.JSnormButton.Text = "Normal Approximation"
        'JSmixButton
        Me.JSmixButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.JSmixButton.Image = My.Resources.Resources.Mixture
        Me.JSmixButton.Name = "JSmixButton"
        Me.JSmixButton.Size = New System.Drawing.Size(23, 27)
        Me.JSmixButton.Text = "Mixture Approximation"
        'JSsimButton
        Me.JSsimButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.JSsimButton.Image = My.Resources.Resources.Simulation
        Me.JSsimButton.Name = "JSsimButton"
        Me.JSsimButton.Size = New System.Drawing.Size(23, 27)
        Me.JSsimButton.Text = "Simulation"
        'TabControl4
        Me.TabControl4.Controls.Add(Me.JS_SequencesTabPage)
        Me.TabControl4.Controls.Add(Me.JS_RoutingsTabPage)
        Me.TabControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl4.Location = New System.Drawing.Point(3, 33)
        Me.TabControl4.Multiline = True
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(377, 405)
        Me.TabControl4.TabIndex = 1
        'JS_SequencesTabPage
        Me.JS_SequencesTabPage.Controls.Add(Me.JS_JobSequencesView)
        Me.JS_SequencesTabPage.Location = New System.Drawing.Point(4, 25)
        Me.JS_SequencesTabPage.Name = "JS_SequencesTabPage"
        Me.JS_SequencesTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.JS_SequencesTabPage.Size = New System.Drawing.Size(369, 376)
        Me.JS_SequencesTabPage.TabIndex = 0
        Me.JS_SequencesTabPage.Text = "Sequences on Machines"
        Me.JS_SequencesTabPage.UseVisualStyleBackColor = True
        'JS_JobSequencesView
        Me.JS_JobSequencesView.AllowDrop = True
        Me.JS_JobSequencesView.AutoGenerateColumns = False
        Me.JS_JobSequencesView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.JS_JobSequencesView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn12})
        Me.JS_JobSequencesView.DataSource = Me.JobShopSequencesBindingSource
        Me.JS_JobSequencesView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.JS_JobSequencesView.Location = New System.Drawing.Point(3, 3)
        Me.JS_JobSequencesView.Name = "JS_JobSequencesView"
        Me.JS_JobSequencesView.Size = New System.Drawing.Size(363, 370)
        Me.JS_JobSequencesView.TabIndex = 0
        'DataGridViewTextBoxColumn12
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Machine"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Machine"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        'JobShopSequencesBindingSource
        Me.JobShopSequencesBindingSource.DataMember = "JobShopSequences"
        Me.JobShopSequencesBindingSource.DataSource = Me.DataSet1
        'JS_RoutingsTabPage
        Me.JS_RoutingsTabPage.Controls.Add(Me.JS_JobRoutingsView)
        Me.JS_RoutingsTabPage.Location = New System.Drawing.Point(4, 25)
        Me.JS_RoutingsTabPage.Name = "JS_RoutingsTabPage"
        Me.JS_RoutingsTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.JS_RoutingsTabPage.Size = New System.Drawing.Size(369, 376)
        Me.JS_RoutingsTabPage.TabIndex = 1
        Me.JS_RoutingsTabPage.Text = "Job Routings"
        Me.JS_RoutingsTabPage.UseVisualStyleBackColor = True
        'JS_JobRoutingsView
        Me.JS_JobRoutingsView.AutoGenerateColumns = False
        Me.JS_JobRoutingsView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.JS_JobRoutingsView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.JobDataGridViewTextBoxColumn})
        Me.JS_JobRoutingsView.DataSource = Me.JobShopRoutingsBindingSource
        Me.JS_JobRoutingsView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.JS_JobRoutingsView.Location = New System.Drawing.Point(3, 3)
        Me.JS_JobRoutingsView.Name = "JS_JobRoutingsView"
        Me.JS_JobRoutingsView.Size = New System.Drawing.Size(363, 370)
        Me.JS_JobRoutingsView.TabIndex = 0
        'DataGridViewTextBoxColumn13
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "JobIndex"
        Me.DataGridViewTextBoxColumn13.HeaderText = "JobIndex"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Visible = False
        'JobDataGridViewTextBoxColumn
        Me.JobDataGridViewTextBoxColumn.DataPropertyName = "Job"
        Me.JobDataGridViewTextBoxColumn.HeaderText = "Job"
        Me.JobDataGridViewTextBoxColumn.Name = "JobDataGridViewTextBoxColumn"
        'JobShopRoutingsBindingSource
        Me.JobShopRoutingsBindingSource.DataMember = "JobShopRoutings"
        Me.JobShopRoutingsBindingSource.DataSource = Me.DataSet1
        'TableLayoutPanel12
        Me.TableLayoutPanel12.ColumnCount = 1
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.ToolStrip9, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.JS_SequenceView, 0, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.Label11, 0, 1)
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 3
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(168, 441)
        Me.TableLayoutPanel12.TabIndex = 15
        'ToolStrip9
        Me.ToolStrip9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip9.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JS_UpdateButton})
        Me.ToolStrip9.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip9.Name = "ToolStrip9"
        Me.ToolStrip9.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip9.Size = New System.Drawing.Size(168, 30)
        Me.ToolStrip9.TabIndex = 14
        Me.ToolStrip9.Text = "ToolStrip9"
        'JS_UpdateButton
        Me.JS_UpdateButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.JS_UpdateButton.Enabled = False
        Me.JS_UpdateButton.Image = CType(resources.GetObject("JS_UpdateButton.Image"), System.Drawing.Image)
        Me.JS_UpdateButton.Name = "JS_UpdateButton"
        Me.JS_UpdateButton.Size = New System.Drawing.Size(79, 27)
        Me.JS_UpdateButton.Text = "<<<Update"
        Me.JS_UpdateButton.ToolTipText = "<<<Update"
        'JS_SequenceView
        Me.JS_SequenceView.AllowUserToAddRows = False
        Me.JS_SequenceView.AllowUserToDeleteRows = False
        Me.JS_SequenceView.AutoGenerateColumns = False
        Me.JS_SequenceView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.JS_SequenceView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.JS_PositionComboBoxColumn, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn20})
        Me.JS_SequenceView.DataSource = Me.SequencerBindingSource
        Me.JS_SequenceView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.JS_SequenceView.Location = New System.Drawing.Point(3, 58)
        Me.JS_SequenceView.Name = "JS_SequenceView"
        Me.JS_SequenceView.RowHeadersVisible = False
        Me.JS_SequenceView.Size = New System.Drawing.Size(162, 380)
        Me.JS_SequenceView.TabIndex = 11
        'JS_PositionComboBoxColumn
        Me.JS_PositionComboBoxColumn.DataPropertyName = "Position"
        Me.JS_PositionComboBoxColumn.HeaderText = "Position"
        Me.JS_PositionComboBoxColumn.Name = "JS_PositionComboBoxColumn"
        Me.JS_PositionComboBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.JS_PositionComboBoxColumn.Width = 60
        'DataGridViewTextBoxColumn17
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Name"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'DataGridViewTextBoxColumn20
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Color"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Color"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Visible = False
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(3, 30)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(162, 25)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "Adjust Order"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'ToolStrip10
        Me.ToolStrip10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip10.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton10, Me.ToolStripComboBox1})
        Me.ToolStrip10.Location = New System.Drawing.Point(0, 421)
        Me.ToolStrip10.Name = "ToolStrip10"
        Me.ToolStrip10.Size = New System.Drawing.Size(170, 25)
        Me.ToolStrip10.TabIndex = 13
        Me.ToolStrip10.Text = "ToolStrip10"
        Me.ToolStrip10.Visible = False
        'ToolStripButton10
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton10.Enabled = False
        Me.ToolStripButton10.Image = CType(resources.GetObject("ToolStripButton10.Image"), System.Drawing.Image)
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(79, 22)
        Me.ToolStripButton10.Text = "<<<Update"
        'ToolStripComboBox1
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(150, 24)
        'OutputBox
        Me.OutputBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OutputBox.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputBox.Location = New System.Drawing.Point(0, 0)
        Me.OutputBox.Multiline = True
        Me.OutputBox.Name = "OutputBox"
        Me.OutputBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.OutputBox.Size = New System.Drawing.Size(1007, 115)
        Me.OutputBox.TabIndex = 0
        'MenuStrip1
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1011, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        'FileToolStripMenuItem
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.AboutToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.FileToolStripMenuItem.Text = "File"
        'NewToolStripMenuItem
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.NewToolStripMenuItem.Text = "New"
        'OpenToolStripMenuItem
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        'SaveToolStripMenuItem
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        'AboutToolStripMenuItem
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        'ExitToolStripMenuItem
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        'SaveFileDialog1
        Me.SaveFileDialog1.DefaultExt = "xml"
        Me.SaveFileDialog1.Filter = "XML files(*.xml)|*.xml"
        'OpenFileDialog1
        Me.OpenFileDialog1.DefaultExt = "xml"
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = "XML files(*.xml)|*.xml"
        'DataGridViewTextBoxColumn10
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Machine"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Machine"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'DataGridViewTextBoxColumn11
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Machine"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Machine"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'DataGridViewTextBoxColumn16
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Machine"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Machine"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'MachineDataGridViewTextBoxColumn
        Me.MachineDataGridViewTextBoxColumn.DataPropertyName = "Machine"
        Me.MachineDataGridViewTextBoxColumn.HeaderText = "Machine"
        Me.MachineDataGridViewTextBoxColumn.Name = "MachineDataGridViewTextBoxColumn"
        Me.MachineDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'MachineDataGridViewTextBoxColumn1
        Me.MachineDataGridViewTextBoxColumn1.DataPropertyName = "Machine"
        Me.MachineDataGridViewTextBoxColumn1.HeaderText = "Machine"
        Me.MachineDataGridViewTextBoxColumn1.Name = "MachineDataGridViewTextBoxColumn1"
        Me.MachineDataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'DataGridViewTextBoxColumn15
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Machine"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Machine"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'Form1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1011, 629)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "Form1"
        Me.Text = "XVA-Sched"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.SingleMachineDataView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SingleMachineBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.SingleMachineSequenceView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SequencerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.SplitContainer5.Panel1.ResumeLayout(False)
        Me.SplitContainer5.Panel2.ResumeLayout(False)
        Me.SplitContainer5.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.ToolStrip6.ResumeLayout(False)
        Me.ToolStrip6.PerformLayout()
        Me.SplitContainer6.Panel1.ResumeLayout(False)
        Me.SplitContainer6.Panel2.ResumeLayout(False)
        Me.SplitContainer6.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        CType(Me.PM_JobsView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PMSequencesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParallelMachineBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        CType(Me.PM_SequencesView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.ToolStrip7.ResumeLayout(False)
        Me.ToolStrip7.PerformLayout()
        CType(Me.ParallelMachineSequenceView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        CType(Me.FlowShopMeanView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlowShopMeanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.FlowShopVarianceView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlowShopVarianceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        CType(Me.FlowShopDistributionView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlowShopDistributionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.ToolStrip4.ResumeLayout(False)
        Me.ToolStrip4.PerformLayout()
        Me.SplitContainer9.Panel1.ResumeLayout(False)
        Me.SplitContainer9.Panel2.ResumeLayout(False)
        Me.SplitContainer9.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        CType(Me.FlowShopMachineView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlowShopMachinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        CType(Me.FlowShopJobView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlowShopJobsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        Me.ToolStrip5.ResumeLayout(False)
        Me.ToolStrip5.PerformLayout()
        CType(Me.FlowShopSeqenceView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.SplitContainer7.Panel1.ResumeLayout(False)
        Me.SplitContainer7.Panel2.ResumeLayout(False)
        Me.SplitContainer7.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        CType(Me.JobShopMeanView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JobShopMeanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        CType(Me.JobShopVarianceView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JobShopVarianceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        CType(Me.JobShopDistributionView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JobShopDistributionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer8.Panel1.ResumeLayout(False)
        Me.SplitContainer8.Panel2.ResumeLayout(False)
        Me.SplitContainer8.Panel2.PerformLayout()
        Me.SplitContainer8.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel11.PerformLayout()
        Me.ToolStrip8.ResumeLayout(False)
        Me.ToolStrip8.PerformLayout()
        Me.TabControl4.ResumeLayout(False)
        Me.JS_SequencesTabPage.ResumeLayout(False)
        CType(Me.JS_JobSequencesView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JobShopSequencesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JS_RoutingsTabPage.ResumeLayout(False)
        CType(Me.JS_JobRoutingsView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JobShopRoutingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.TableLayoutPanel12.PerformLayout()
        Me.ToolStrip9.ResumeLayout(False)
        Me.ToolStrip9.PerformLayout()
        CType(Me.JS_SequenceView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip10.ResumeLayout(False)
        Me.ToolStrip10.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
