' Holds the data handling of a scheduling form for four machine set-ups: single machine, parallel
' machine, flow shop and job shop. On load it records the known colors and makes the result grids
' build their columns from their tables, applies the Mono workarounds, and then keeps showing
' dialogs until a set-up and an objective are chosen. Every section reorders through the shared
' DataSet1.Sequencer table. A Reorder click commits pending edits, writes back any reorder still
' open in another section, freezes the data grid and copies the rows into Sequencer by Position;
' an Update click copies the positions back through flushSequencer. Flow shop and job shop tables
' get one column per job and one row per machine, and parallel machine sequences are edited by
' shifting job names within grid rows.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The only way out of this loop is for both dialogs to return OK. A cancelled machine dialog
    ''' is shown again at once, and a cancelled objective dialog leads back to the machine dialog.
    ''' </summary>
    Private Sub configureProblem()
        Dim machineDialog As New MachineConfigDialog
        Dim objectDialog As New ObjectiveDialog
        Dim compliteConfiguration As Boolean = False
        Do
            If machineDialog.ShowDialog = Windows.Forms.DialogResult.OK Then

                ' The same objective dialog instance is reused on every pass, so its list must be
                ' emptied here; otherwise the objectives from earlier passes would pile up.
                objectDialog.ListBox1.Items.Clear()
                ' The chosen set-up decides both the visible tab and the objectives offered. A
                ' value matching none of the four cases leaves the list empty and the tab
                ' unchanged.
                objectDialog.MachineLabel.Text = machineDialog.config
                Select Case machineDialog.config
                    Case "Single Machine"

                        TabControl1.SelectedTab = TabPage1
                        ' These strings must match the Case list below character for character,
                        ' including the trailing space in the TWDCT_Normal entry; otherwise a
                        ' chosen objective would reach no selector.
                        objectDialog.ListBox1.Items.AddRange(New Object() {"TCT (Total Completion Time)", _
                                                              "TWCT (Total Weighted Completion Time)", _
                                                              "TWDCT_Normal (Total Weighted Discounted Completion Time with Normal Processing Time) ", _
                                                              "TWDCT_Exponential (Total Weighted Discounted Completion Time with Exponential Processing Time)", _
                                                              "TT (Total Tardiness)", "TWT (Total Weighted Tardiness)", "TNTJ (Total Number of Tardy Jobs)", _
                                                              "TWNTJ (Total Weighted Number of Tardy Jobs)", "MeanL (Mean Lateness)", _
                                                              "MaxL (Maximum Lateness)"})
                    Case "Parallel Machine"

                        TabControl1.SelectedTab = TabPage2
                        objectDialog.ListBox1.Items.AddRange(New Object() {"Makespan", "Total Completion Time"})
                    Case "Flow Shop"
                        TabControl1.SelectedTab = TabPage3
                        objectDialog.ListBox1.Items.AddRange(New Object() {"Makespan"})
                    Case "Job Shop"

                        TabControl1.SelectedTab = TabPage6
                        objectDialog.ListBox1.Items.AddRange(New Object() {"Makespan"})
                End Select

                ' Pressing OK with nothing selected still completes the configuration. The
                ' objective then stays "" and no selector is set.
                If objectDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Dim selectedObjective As String = ""

                    If Not (IsNothing(objectDialog.ListBox1.SelectedItem)) Then
                        selectedObjective = objectDialog.ListBox1.SelectedItem.ToString
                    End If

                    Select Case selectedObjective
                        ' All ten single machine objectives are written to
                        ' PerformanceMeasureSelector as they are shown.
                        Case "TCT (Total Completion Time)", "TWCT (Total Weighted Completion Time)", "TWDCT_Normal (Total Weighted Discounted Completion Time with Normal Processing Time) ", "TWDCT_Exponential (Total Weighted Discounted Completion Time with Exponential Processing Time)", "TT (Total Tardiness)", "TWT (Total Weighted Tardiness)", "TNTJ (Total Number of Tardy Jobs)", "TWNTJ (Total Weighted Number of Tardy Jobs)", "MeanL (Mean Lateness)", "MaxL (Maximum Lateness)"

                            Me.PerformanceMeasureSelector.Text = selectedObjective

                        ' Makespan is offered for the parallel machine, flow shop and job shop
                        ' set-ups, but only the parallel machine set-up writes it to a selector;
                        ' the other two leave every selector untouched.
                        Case "Makespan"
                            If machineDialog.config = "Parallel Machine" Then

                                Me.PM_MeasureSelector.Text = selectedObjective
                            End If

                        ' Only the parallel machine list offers this item.
                        Case "Total Completion Time"
                            Me.PM_MeasureSelector.Text = selectedObjective

                    End Select

                    ' This is set whenever the objective dialog returns OK, whether or not an item
                    ' was selected.
                    compliteConfiguration = True
                End If
            End If
        Loop Until compliteConfiguration
    End Sub

    ''' <summary>
    ''' colors must be filled before any reorder, because UpdateSequencer indexes into it. The Mono
    ''' workarounds are applied before configureProblem opens its dialogs, so the grids are ready
    ''' before the user reaches them.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        My.Application.MinimumSplashScreenDisplayTime = 10000
        ' Adds one integer per KnownColor member, in enum order. UpdateSequencer reads
        ' colors(index + 1 + colorOffset), so the first sequenced row takes colors(0 + 1 + 27) =
        ' colors(28). colorOffset gets the same value on every pass.
        For Each knownColor As Drawing.KnownColor In [Enum].GetValues(GetType(Drawing.KnownColor))
            colors.Add(CInt(knownColor))
            colorOffset = 27
        Next
        ' Columns that populateFlowShop and populateJobShop add to the bound tables appear in
        ' these grids only because they generate their columns automatically.
        Me.FlowShopMeanView.AutoGenerateColumns = True
        Me.FlowShopVarianceView.AutoGenerateColumns = True
        Me.FlowShopDistributionView.AutoGenerateColumns = True
        Me.PM_SequencesView.AutoGenerateColumns = True
        Me.JobShopMeanView.AutoGenerateColumns = True
        Me.JobShopVarianceView.AutoGenerateColumns = True
        Me.JobShopDistributionView.AutoGenerateColumns = True
        Me.JS_JobRoutingsView.AutoGenerateColumns = True
        Me.JS_JobSequencesView.AutoGenerateColumns = True
        MonoFixes()
        configureProblem()
    End Sub

    ' Mono only (no-op on .NET): works around the faults of Mono's Windows Forms told below.
    Private Sub MonoFixes()
        If Type.GetType("Mono.Runtime") Is Nothing Then Exit Sub
        ' Mono sizes an empty ToolStripTextBox to 1 pixel: the box keeps its designed width.
        PM_NumOfMach.TextBox.MinimumSize = New Size(50, 0)
        ' The "*" row of the grids that a user types rows into is driven by MonoNewRow.
        For Each g As DataGridView In New DataGridView() {SingleMachineDataView, PM_JobsView, PM_SequencesView, FlowShopMachineView, FlowShopJobView, JS_JobSequencesView, JS_JobRoutingsView}
            ' DataGridView_DataError is passed along so that errors raised by the driven new row
            ' are reported the same way as other grid data errors.
            MonoNewRow.Drive(g, AddressOf DataGridView_DataError)
        Next
        ' Mono's grid shows the columns added to its table, and drops those removed, only once it is
        ' bound anew (the other columns keep what the program gave them), and paints the headers given
        ' after that only once it is painted anew; it binds anew when its handle is made, the first
        ' time its tab is shown, and so drops the headers given before: the grids get their handles now.
        For Each g As DataGridView In New DataGridView() {FlowShopMeanView, FlowShopVarianceView, FlowShopDistributionView, PM_SequencesView, JobShopMeanView, JobShopVarianceView, JobShopDistributionView, JS_JobRoutingsView, JS_JobSequencesView}
            ' Each grid must already be bound to a BindingSource, or CType throws. The grid and
            ' source are copied into locals so that each handler keeps its own pair.
            Dim bs As BindingSource = CType(g.DataSource, BindingSource), grid As DataGridView = g
            AddHandler bs.ListChanged, Sub(s, a)
                                           ' Under the standard ListChangedType order, only the
                                           ' three PropertyDescriptor values (added, deleted,
                                           ' changed) pass this test, so item edits never trigger
                                           ' a rebind.
                                           If a.ListChangedType < ComponentModel.ListChangedType.PropertyDescriptorAdded Then Exit Sub
                                           ' Columns are matched by Name. The header, read-only
                                           ' flag and sort mode of the old column are copied onto
                                           ' the new column of the same name, while newly added
                                           ' columns keep their defaults.
                                           Dim before As New Dictionary(Of String, DataGridViewColumn)
                                           For Each c As DataGridViewColumn In grid.Columns
                                               before(c.Name) = c
                                           Next
                                           ' Clearing the source and setting it again forces the
                                           ' grid to rebind and rebuild its columns from the
                                           ' current schema.
                                           grid.DataSource = Nothing
                                           grid.DataSource = bs
                                           For Each c As DataGridViewColumn In grid.Columns
                                               If before.ContainsKey(c.Name) Then c.HeaderText = before(c.Name).HeaderText : c.ReadOnly = before(c.Name).ReadOnly : c.SortMode = before(c.Name).SortMode
                                           Next
                                           ' The repaint is deferred until the current handler has
                                           ' returned. BeginInvoke needs a window handle, which
                                           ' the Handle read below creates.
                                           grid.BeginInvoke(New MethodInvoker(AddressOf grid.Invalidate))
                                       End Sub
            ' Reading Handle creates the control's window now, so the binding happens at once
            ' rather than when the tab is first shown.
            Call g.Handle.ToString()
        Next
        ' Mono paints a header that updateColumnHeader gives anew only once its grid is painted anew.
        AddHandler FlowShopJobView.CellValueChanged, Sub(s, a) Array.ForEach(New Control() {FlowShopMeanView, FlowShopVarianceView, FlowShopDistributionView}, Sub(c) c.Invalidate())
        AddHandler JS_JobRoutingsView.CellValueChanged, Sub(s, a) Array.ForEach(New Control() {JobShopMeanView, JobShopVarianceView, JobShopDistributionView}, Sub(c) c.Invalidate())
        ' Mono ends the edit of a cell only after SequenceView_CellValueChanged has moved the cell's
        ' row away, and fails there: a position chosen in a sequence grid is written once its edit is
        ' cancelled, and the grid takes the focus back from the list it was chosen in.
        For Each g As DataGridView In New DataGridView() {SingleMachineSequenceView, ParallelMachineSequenceView, FlowShopSeqenceView, JS_SequenceView}
            Dim view As DataGridView = g
            AddHandler g.CellValidating, Sub(s, a)
                                             ' Only an edit in column 0 is intercepted; edits in
                                             ' other columns and value changes made outside edit
                                             ' mode pass through untouched.
                                             If a.ColumnIndex <> 0 OrElse Not view.IsCurrentCellInEditMode Then Exit Sub
                                             ' The deferred call cancels the edit, refocuses the
                                             ' grid and then writes the chosen value outside edit
                                             ' mode. That write raises CellValueChanged, which
                                             ' moves the row.
                                             a.Cancel = True
                                             view.BeginInvoke(New MethodInvoker(Sub()
                                                                                    view.CancelEdit()
                                                                                    view.Focus()
                                                                                    view(0, a.RowIndex).Value = a.FormattedValue
                                                                                End Sub))
                                         End Sub
        Next
        ' Mono's grid raises no RowsAdded for the rows of its table.
        AddHandler ParallelMachineBindingSource.ListChanged, Sub(s, a) If a.ListChangedType = ComponentModel.ListChangedType.ItemAdded Then PM_JobsView_RowsAdded(PM_JobsView, New DataGridViewRowsAddedEventArgs(a.NewIndex, 1))
        AddHandler JobShopSequencesBindingSource.ListChanged, Sub(s, a) If a.ListChangedType = ComponentModel.ListChangedType.ItemAdded Then JS_JobSequencesView_RowsAdded(JS_JobSequencesView, New DataGridViewRowsAddedEventArgs(a.NewIndex, 1))
        AddHandler JobShopRoutingsBindingSource.ListChanged, Sub(s, a) If a.ListChangedType = ComponentModel.ListChangedType.ItemAdded Then JS_JobRoutingsView_RowsAdded(JS_JobRoutingsView, New DataGridViewRowsAddedEventArgs(a.NewIndex, 1))
    End Sub

    ''' <summary>
    ''' Calls call_getMixture2 once with constant arguments and does nothing with the three Double
    ''' variables passed to it; param3 is passed before param2.
    ''' </summary>
    Private Sub loadDll()
        Dim param1, param2, param3 As Double

        call_getMixture2(param1, param3, param2, 1, 1, 0, 1)

    End Sub

#Region "Single Machine Data Management"

    ''' <summary>
    ''' Walks every row, painting cell 1 with the color whose KnownColor value is stored in cell 2
    ''' and writing the 1-based position into cell 0. When the sequence grid raises CellValueChanged
    ''' for that write, the value minus one equals the row index, so SequenceView_CellValueChanged
    ''' moves nothing.
    ''' </summary>
    Private Sub reindexSequence(ByRef currentSequence As DataGridViewComboBoxColumn, ByRef currentView As DataGridView)
        For rowIndex As Integer = 0 To currentView.RowCount - 1
            ' Cell 2 must hold a value convertible to Integer; UpdateSequencer stores an entry of
            ' colors there.
            currentView.Rows(rowIndex).Cells(1).Style.BackColor = Color.FromKnownColor(CInt(currentView.Rows(rowIndex).Cells(2).Value))

            currentView.Rows(rowIndex).Cells(0).Value = rowIndex + 1
        Next
    End Sub


    ''' <summary>
    ''' Rebuilds Sequencer from fromTable sorted by Position. Each row gets its 1-based rank, its
    ''' Name and a color, and the combo column is offered the ranks 1 to n. For example, three rows
    ''' with Position 5, 2 and 9 become Sequencer rows 1, 2 and 3, holding the rows that had 2, 5
    ''' and 9.
    ''' </summary>
    Private Sub UpdateSequencer(ByRef fromTable As DataTable, ByRef comboColumn As DataGridViewComboBoxColumn)
        DataSet1.Sequencer.Clear()
        Dim seq As DataRow()
        ' The empty filter returns every row, and the sort string orders them by Position
        ' ascending.
        seq = fromTable.Select("", "Position ASC")
        Dim newSequence As New Collection
        comboColumn.DataSource = newSequence
        For index As Integer = 0 To seq.Length - 1
            DataSet1.Sequencer.AddSequencerRow(index + 1, seq(index).Item("Name"), colors(index + 1 + colorOffset))
            newSequence.Add(index + 1)
        Next

    End Sub

    ''' <summary>
    ''' Copies each Sequencer position back to the toTable row with the same Name. Rows without a
    ''' match keep their Position, and rows sharing a name all take the position of the first match.
    ''' Sequencer is then cleared so the next section to reorder starts empty.
    ''' </summary>
    Private Sub flushSequencer(ByRef toTable As DataTable)
        Dim changes As DataRow()
        For Each row As DataRow In toTable.Rows
            ' Doubling apostrophes keeps a name such as Job's a valid filter literal: 'Job''s'.
            changes = DataSet1.Sequencer.Select("Name = '" + row.Item("Name").ToString().Replace("'", "''") + "'")
            If changes.Length > 0 Then
                row.Item("Position") = changes(0).Item("Position")
            End If
        Next
        DataSet1.Sequencer.Clear()

    End Sub

#End Region

    ''' <summary>
    ''' Disables the grid and greys every column's default background so the locked state is
    ''' visible.
    ''' </summary>
    Private Sub freezeView(ByRef view As DataGridView)
        view.Enabled = False
        For Each column As DataGridViewColumn In view.Columns
            column.DefaultCellStyle.BackColor = Color.LightGray
        Next
    End Sub

    ''' <summary>
    ''' Undoes freezeView: resets column backgrounds to white, then enables the grid.
    ''' </summary>
    Private Sub defreezeView(ByRef view As DataGridView)

        For Each column As DataGridViewColumn In view.Columns
            column.DefaultCellStyle.BackColor = Color.White
        Next
        view.Enabled = True
    End Sub

    ' Every section reorders through the one Sequencer table, so a reorder still open in another
    ' section is written back first, as its Update button does.
    Private Sub updatePendingReorder()
        ' Each Update button is enabled only between a Reorder and its Update, and its handler
        ' disables it, so each open reorder is written back exactly once.
        If SM_UpdateButton.Enabled Then SM_UpdateButton_Click(SM_UpdateButton, EventArgs.Empty)
        If PM_UpdateButton.Enabled Then PM_UpdateButton_Click(PM_UpdateButton, EventArgs.Empty)
        If FS_UpdateButton.Enabled Then FlowShopUpdateButton_Click(FS_UpdateButton, EventArgs.Empty)
        If JS_UpdateButton.Enabled Then JS_UpdateButton_Click(JS_UpdateButton, EventArgs.Empty)
    End Sub

#Region "Flow Shop Data Management"
    ''' <summary>
    ''' Locks the reorder buttons and all five flow shop data grids, leaving only the sequence grid
    ''' and its Update button usable.
    ''' </summary>
    Private Sub freezeFlowShop()
        FS_ReorderMachineButton.Enabled = False
        FS_ReorderJobButton.Enabled = False
        freezeView(FlowShopJobView)
        freezeView(FlowShopMachineView)
        freezeView(FlowShopMeanView)
        freezeView(FlowShopVarianceView)
        freezeView(FlowShopDistributionView)
        FlowShopSeqenceView.Enabled = True
        FS_UpdateButton.Enabled = True
    End Sub
    ''' <summary>
    ''' Adds a column for each FlowShopJobs row that lacks one, and a row for each machine Name not
    ''' yet present, then titles the job columns with job names. Str leaves a leading space for
    ''' non-negative numbers, so JobIndex 3 gives the column "Job 3", and Substring(4) later
    ''' recovers "3" for the header lookup.
    ''' </summary>
    Private Sub populateFlowShop(ByRef table As DataTable, ByRef view As DataGridView, ByVal type As Type, Optional ByVal replace As Boolean = False)
        Dim cc As DataColumn
        For Each job As DataRow In DataSet1.FlowShopJobs.Rows
            Dim jobName As String = "Job" & Str(job.Item("JobIndex"))

            ' With replace set, every job column must already exist, because removing a missing
            ' column throws. The removed column is recreated empty at the end of the table, so its
            ' values are lost.
            If replace Then 'updates the column header only
                'removes the current version of the columnName and adds the updated version
                table.Columns.Remove(jobName)
            End If
            If Not table.Columns.Contains(jobName) Then

                cc = New DataColumn(jobName, type, Nothing, Data.MappingType.Element)
                ' Both branches default new cells to DBNull; columns of any other type keep the
                ' DataColumn default.
                If type.Equals(GetType(Double)) Then
                    cc.DefaultValue = DBNull.Value
                ElseIf type.Equals(GetType(String)) Then
                    cc.DefaultValue = DBNull.Value
                End If
                table.Columns.Add(cc)
            End If
        Next

        Dim rows As DataRow()
        Dim newRow As DataRow
        Dim machineName As String
        For Each M As DataRow In DataSet1.FlowShopMachines.Rows
            machineName = M.Item("Name")
            ' The table's first column must be Machine. Rows for machines no longer listed are
            ' kept.
            rows = table.Select("Machine = '" & Strings.Replace(machineName, "'", "''") & "'")
            If rows.Length = 0 Then
                newRow = table.NewRow
                newRow.Item(0) = machineName
                table.Rows.Add(newRow)

            End If
        Next
        view.Update()
        'updates the column header
        For index As Integer = 1 To DataSet1.FlowShopJobs.Rows.Count
            rows = DataSet1.FlowShopJobs.Select("JobIndex = " & (view.Columns(index).Name.Substring(4)))
            If rows.Length > 0 Then
                view.Columns(index).HeaderText = rows(0).Item("Name")
                view.Columns(index).SortMode = DataGridViewColumnSortMode.NotSortable

            End If
        Next
    End Sub
#End Region

    ''' <summary>
    ''' index is a column name; a missing column is silently skipped.
    ''' </summary>
    Private Sub updateColumnHeader(ByVal index As String, ByVal header As String, ByRef view As DataGridView)
        If view.Columns.Contains(index) Then
            view.Columns(index).HeaderText = header
        End If
    End Sub

    ''' <summary>
    ''' Removes the columns from position start to the end whose names are not in toBeKept. It walks
    ''' from the last column backwards so that a removal never shifts a column still to be visited.
    ''' For example, with five columns and start 1, it checks positions 4, 3, 2 and 1.
    ''' </summary>
    Private Sub cleanColumns(ByVal start As Integer, ByRef toBeKept As List(Of String), ByRef table As DataTable)
        Dim numColumns As Integer = table.Columns.Count
        If numColumns - 1 - start < 0 Then
            Return
        End If
        For index As Integer = 0 To numColumns - 1 - start
            If Not toBeKept.Contains(table.Columns(numColumns - 1 - index).ColumnName) Then
                table.Columns.RemoveAt(numColumns - 1 - index)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Left-packs the job cells of every row from column start onward. With toDel True it keeps
    ''' names not in jobs, so it deletes the listed jobs; with toDel False it keeps only the listed
    ''' jobs. For example, a row [M1, J2, "", J5] with start 1, toDel True and jobs {J2} becomes
    ''' [M1, J5, "", ""]. An empty list with toDel True only compacts.
    ''' </summary>
    Private Sub shuffleJobs(ByVal start As Integer, ByVal toDel As Boolean, ByRef jobs As List(Of String), ByRef view As DataGridView)
        Dim shiftQue As New List(Of String)
        Dim jobName As String

        ' Stops before the last row, which the loop assumes is the grid's new-row placeholder.
        For rowIndex As Integer = 0 To view.RowCount - 2


            For colIndex As Integer = start To view.ColumnCount - 1
                If Not IsDBNull(view.Rows(rowIndex).Cells(colIndex).Value) Then
                    jobName = view.Rows(rowIndex).Cells(colIndex).Value
                    'check if current job (empty cell) is not empty and existent in the jobs list and whether toDel is true
                    If Not (jobName.ToString = "") And (toDel Xor jobs.Contains(jobName)) Then
                        shiftQue.Add(jobName)
                    End If
                End If
            Next

            ' Freed cells are filled with "" rather than DBNull, so later passes see them as
            ' empty.
            For colIndex As Integer = start To view.ColumnCount - 1
                If shiftQue.Count > 0 Then
                    view.Rows(rowIndex).Cells(colIndex).Value = shiftQue(0)
                    shiftQue.RemoveAt(0)
                Else
                    view.Rows(rowIndex).Cells(colIndex).Value = ""
                End If
            Next

        Next

    End Sub
    ''' <summary>
    ''' Writes job into column endOfRow of every sequence row whose first cell equals assign,
    ''' overwriting that cell; endOfRow must be a valid column index.
    ''' </summary>
    Private Sub insertAtEnd(ByVal job As String, ByVal assign As String, ByVal endOfRow As Integer)
        'append job toJob at the end of machine assign
        If assign = "" Or job = "" Then
            Return
        End If

        For rowIndex As Integer = 0 To PM_SequencesView.RowCount - 2
            If PM_SequencesView.Rows(rowIndex).Cells(0).Value = assign Then
                PM_SequencesView.Rows(rowIndex).Cells(endOfRow).Value = job
            End If
        Next
    End Sub
    ''' <summary>
    ''' row is a parallel machine jobs row, with the job in cell 0 and its machine in cell 4. The
    ''' job is removed from every machine row, put in the last cell of its new machine's row, and
    ''' compacted left. For example, with M2 holding [M2, J1, "", ""] and endOfRow 3, J4 lands in
    ''' column 3 and then shifts to give [M2, J1, J4, ""].
    ''' </summary>
    Private Sub reAssignJob(ByRef row As DataGridViewRow, ByRef endOfRow As Integer)
        'check for empty cells
        If IsDBNull(row.Cells(4).Value) Or IsDBNull(row.Cells(0).Value) Then
            Return
        End If
        Dim toAssign, toJob As String
        toAssign = row.Cells(4).Value
        toJob = row.Cells(0).Value
        Dim todel As New List(Of String)
        todel.Add(toJob)
        'removes the jobs in todel and shifts the remaining jobs to the left
        shuffleJobs(1, True, todel, PM_SequencesView)

        'insert job in the new assign machines
        insertAtEnd(toJob, toAssign, endOfRow)

        ' Commits any pending edit of the current cell before the second compaction reads the cell
        ' values.
        PM_SequencesView.CommitEdit(DataGridViewDataErrorContexts.Display)
        'shifts the remaining jobs to the left
        shuffleJobs(1, True, New List(Of String), PM_SequencesView)


    End Sub

#Region "Job Shop Data Management"
    ''' <summary>
    ''' Works like populateFlowShop, but takes jobs from JobShopRoutings, machines from the Machine
    ''' column of JobShopSequences and headers from its Job column. New cells default to 0.0 or ""
    ''' instead of DBNull. A machine listed twice still gets one row, because existing rows are
    ''' checked first.
    ''' </summary>
    Private Sub populateJobShop(ByRef table As DataTable, ByRef view As DataGridView, ByVal type As Type, Optional ByVal replace As Boolean = False)
        Dim cc As DataColumn
        For Each job As DataRow In DataSet1.JobShopRoutings.Rows
            Dim jobName As String = "Job" & Str(job.Item("JobIndex"))

            If replace Then 'updates the column header only
                'removes the current version of the columnName and adds the updated version
                table.Columns.Remove(jobName)
            End If
            If Not table.Columns.Contains(jobName) Then

                cc = New DataColumn(jobName, type, Nothing, Data.MappingType.Element)
                If type.Equals(GetType(Double)) Then
                    cc.DefaultValue = 0.0
                ElseIf type.Equals(GetType(String)) Then
                    cc.DefaultValue = ""
                End If
                table.Columns.Add(cc)
            End If
        Next

        Dim rows As DataRow()
        Dim newRow As DataRow
        Dim machineName As String
        For Each M As DataRow In DataSet1.JobShopSequences.Rows
            machineName = M.Item("Machine")
            rows = table.Select("Machine = '" & Strings.Replace(machineName, "'", "''") & "'")
            If rows.Length = 0 Then
                newRow = table.NewRow
                newRow.Item(0) = machineName
                table.Rows.Add(newRow)

            End If
        Next
        view.Update()
        'updates the column header
        For index As Integer = 1 To DataSet1.JobShopRoutings.Rows.Count
            rows = DataSet1.JobShopRoutings.Select("JobIndex = " & (view.Columns(index).Name.Substring(4)))
            If rows.Length > 0 Then
                view.Columns(index).HeaderText = rows(0).Item("Job")
                view.Columns(index).SortMode = DataGridViewColumnSortMode.NotSortable

            End If
        Next
    End Sub
#End Region

#Region "Help Functions"

    ''' <summary>
    ''' Always shows the context first. Because the context is a flag set tested by equality, the
    ''' extra message appears only when the context is exactly that single flag.
    ''' </summary>
    Private Sub DataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles FlowShopMeanView.DataError, FlowShopJobView.DataError, FlowShopMachineView.DataError, FlowShopSeqenceView.DataError, FlowShopVarianceView.DataError, PM_JobsView.DataError, PM_SequencesView.DataError, ParallelMachineSequenceView.DataError, JobShopMeanView.DataError, JobShopVarianceView.DataError, JS_JobSequencesView.DataError, JS_JobRoutingsView.DataError, JS_SequenceView.DataError, SingleMachineDataView.DataError, FlowShopDistributionView.DataError, JobShopDistributionView.DataError, SingleMachineSequenceView.DataError

        MessageBox.Show("Error happened " & e.Context.ToString)

        If e.Context = DataGridViewDataErrorContexts.Commit Then
            MessageBox.Show("Commit error")
        End If
        If e.Context = DataGridViewDataErrorContexts.CurrentCellChange Then
            MessageBox.Show("Cell change")

        End If
        If e.Context = DataGridViewDataErrorContexts.Parsing Then
            MessageBox.Show("parsing error")

        End If
        If e.Context = DataGridViewDataErrorContexts.LeaveControl Then
            MessageBox.Show("leave control error")

        End If

        ' Only a constraint violation marks the row and cell and suppresses the exception; other
        ' exceptions leave ThrowException as the grid set it.
        If TypeOf e.Exception Is ConstraintException Then
            Dim view As DataGridView = CType(sender, DataGridView)

            view.Rows(e.RowIndex).ErrorText = "an error"
            view.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "an error"
            e.ThrowException = False
        End If


    End Sub
#End Region

    ''' <summary>
    ''' A position chosen in column 0 moves the matching Sequencer row to that place. The grid rows
    ''' must be in Sequencer order. For example, setting row 0 to 3 gives newIndex 2: the row moves
    ''' from index 0 to 2, the others move up, and reindexSequence renumbers 1, 2, 3. Changes raised
    ''' before the grid is created are ignored.
    ''' </summary>
    Private Sub SequenceView_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles FlowShopSeqenceView.CellValueChanged, ParallelMachineSequenceView.CellValueChanged, JS_SequenceView.CellValueChanged, SingleMachineSequenceView.CellValueChanged

        Dim view As DataGridView = CType(sender, DataGridView)
        If Not view.Created Or e.ColumnIndex <> 0 Then
            Return
        End If
        Dim newIndex As Integer = view.Rows(e.RowIndex).Cells(0).Value - 1
        Dim updateIndex As Boolean = Not (newIndex = e.RowIndex)

        If updateIndex Then


            ' The row is copied into a new row because a DataRow still belonging to the table
            ' cannot be inserted again; removing the source first then lets the copy take
            ' newIndex.
            Dim source As DataRow = DataSet1.Sequencer.Rows(e.RowIndex)
            Dim target As DataRow = DataSet1.Sequencer.NewRow
            For index As Integer = 0 To DataSet1.Sequencer.Columns.Count - 1
                target.Item(index) = source.Item(index)
            Next
            DataSet1.Sequencer.Rows.RemoveAt(e.RowIndex)
            DataSet1.Sequencer.Rows.InsertAt(target, newIndex)
            reindexSequence(CType(view.Columns(0), DataGridViewComboBoxColumn), view)
        End If
    End Sub

    ' Mono's CommitEdit also parses a cell that is not being edited, and fails on an empty number cell;
    ' .NET commits only a cell in edit mode.
    Private Function CommitEdit(ByVal view As DataGridView, ByVal context As DataGridViewDataErrorContexts) As Boolean
        ' Returns True when no cell is being edited.
        Return Not view.IsCurrentCellInEditMode OrElse view.CommitEdit(context)
    End Function

    ''' <summary>
    ''' Commits the grid edit and then the binding source edit. Any exception is reported and turns
    ''' into False, which makes the Reorder click stop.
    ''' </summary>
    Private Function SM_FinishEdit() As Boolean
        Dim result As Boolean = True

        Try
            result = result And CommitEdit(SingleMachineDataView, DataGridViewDataErrorContexts.Commit)
            SingleMachineBindingSource.EndEdit()
            Return result
        Catch ex As Exception
            MsgBox("Data Error. Make sure data are inputted correctly.")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Edits are committed first so that the Position values are current. Other sections' open
    ''' reorders are flushed before UpdateSequencer clears the shared table; otherwise their chosen
    ''' order would be lost.
    ''' </summary>
    Private Sub SM_ReorderButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SM_ReorderButton.Click
        If Not SM_FinishEdit() Then Exit Sub
        updatePendingReorder()
        SM_ReorderButton.Enabled = False
        freezeView(SingleMachineDataView)
        UpdateSequencer(DataSet1.SingleMachine, SM_PositionComboBoxColumn)
        reindexSequence(SM_PositionComboBoxColumn, SingleMachineSequenceView)
        SM_UpdateButton.Enabled = True

    End Sub

    ''' <summary>
    ''' The button is disabled first so updatePendingReorder will not run this write-back again;
    ''' flushSequencer also empties Sequencer for the next section.
    ''' </summary>
    Private Sub SM_UpdateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SM_UpdateButton.Click
        SM_UpdateButton.Enabled = False
        flushSequencer(DataSet1.SingleMachine)
        highlightColumns()
        SingleMachineDataView.Enabled = True

        SM_ReorderButton.Enabled = True
    End Sub

    ''' <summary>
    ''' Commits all five flow shop grids, then ends the edits of their five binding sources. And
    ''' does not short-circuit, so every grid is committed even after one fails; any exception is
    ''' reported and returns False.
    ''' </summary>
    Private Function FS_FinishEdit() As Boolean
        Dim result As Boolean = True

        Try

            result = result And CommitEdit(FlowShopMeanView, DataGridViewDataErrorContexts.Commit)
            result = result And CommitEdit(FlowShopVarianceView, DataGridViewDataErrorContexts.Commit)
            result = result And CommitEdit(FlowShopDistributionView, DataGridViewDataErrorContexts.Commit)
            result = result And CommitEdit(FlowShopMachineView, DataGridViewDataErrorContexts.Commit)
            result = result And CommitEdit(FlowShopJobView, DataGridViewDataErrorContexts.Commit)
            FlowShopMeanBindingSource.EndEdit()
            FlowShopVarianceBindingSource.EndEdit()
            FlowShopDistributionBindingSource.EndEdit()
            FlowShopMachinesBindingSource.EndEdit()
            FlowShopJobsBindingSource.EndEdit()

            Return result

        Catch ex As Exception
            MsgBox("Data Error. Make sure data are inputted correctly.")
            Return False
        End Try
    End Function

End Class
