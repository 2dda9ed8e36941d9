' Keeps the flow-shop, PM and job-shop grids and their DataSet1 tables in step while the user
' edits them, and runs a reorder cycle for sequences. Row and cell events on one grid rebuild name
' lists such as "Job n", "Position n" or "Step n" and pass them to helpers that adjust the
' columns, headers or cells of dependent tables and views. Each Reorder button first commits
' pending edits, locks the grids and copies the chosen row or table into DataSet1.Sequencer or a
' sequencer view. The matching Update button writes the result back and unlocks the grids. The two
' steps share reSeq_row, reSeq_FlowShop and DataSet1.Sequencer, so Update must follow its Reorder;
' the handlers toggle the buttons' Enabled state to keep that order.
Option Strict On
Option Explicit On
Imports System.Data
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stops if FS_FinishEdit reports a failed commit, so the sequencer is never built from
    ''' half-edited cells. The machines table is kept in reSeq_FlowShop so that
    ''' FlowShopUpdateButton_Click later passes it to flushSequencer.
    ''' </summary>
    Private Sub FS_ReorderMachineButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FS_ReorderMachineButton.Click
        If FS_FinishEdit() = False Then Exit Sub
        updatePendingReorder()
        Call freezeFlowShop()
        reSeq_FlowShop = DataSet1.FlowShopMachines
        Me.UpdateSequencer(DataSet1.FlowShopMachines, FS_PositionComboBoxColumn)
        Me.reindexSequence(FS_PositionComboBoxColumn, FlowShopSeqenceView)
    End Sub
    ''' <summary>
    ''' Same steps as the machine reorder, but on the jobs table. Both handlers share
    ''' FS_PositionComboBoxColumn and FlowShopSeqenceView, and reSeq_FlowShop holds whichever table
    ''' was chosen last.
    ''' </summary>
    Private Sub FS_ReorderJobButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FS_ReorderJobButton.Click
        If FS_FinishEdit() = False Then Exit Sub
        updatePendingReorder()
        Call freezeFlowShop()
        reSeq_FlowShop = DataSet1.FlowShopJobs
        Me.UpdateSequencer(DataSet1.FlowShopJobs, FS_PositionComboBoxColumn)
        Me.reindexSequence(FS_PositionComboBoxColumn, FlowShopSeqenceView)
    End Sub
    ''' <summary>
    ''' Unlocks the five flow-shop views and passes the table recorded by the last reorder to
    ''' flushSequencer. Both reorder buttons are enabled again, and the update button is disabled
    ''' until the next cycle.
    ''' </summary>
    Private Sub FlowShopUpdateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FS_UpdateButton.Click
        FS_UpdateButton.Enabled = False
        'Unfreeze FlowShopJobView 
        Me.defreezeView(FlowShopJobView)
        'Unfreeze FlowShopMachineView
        Me.defreezeView(FlowShopMachineView)
        Me.defreezeView(FlowShopMeanView)
        Me.defreezeView(FlowShopVarianceView)
        Me.defreezeView(FlowShopDistributionView)
        Me.flushSequencer(reSeq_FlowShop)
        FS_ReorderMachineButton.Enabled = True
        FS_ReorderJobButton.Enabled = True
    End Sub
    ''' <summary>
    ''' The mean and variance matrices are filled as Double and the distribution matrix as String.
    ''' The call order has no effect on the result.
    ''' </summary>
    Private Sub FS_PopulateAll()
        Me.populateFlowShop(DataSet1.FlowShopMean, FlowShopMeanView, GetType(Double), False)
        Me.populateFlowShop(DataSet1.FlowShopVariance, FlowShopVarianceView, GetType(Double), False)
        Me.populateFlowShop(DataSet1.FlowShopDistribution, FlowShopDistributionView, GetType(String), False)
    End Sub
    Private Sub FS_PopulateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FS_PopulateButton.Click
        ' Commits first, so that pending cell edits reach the tables before the matrices are
        ' rebuilt from them.
        If FS_FinishEdit() = False Then Exit Sub
        Call FS_PopulateAll()
    End Sub
    Private Sub FlowShopJobView_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles FlowShopJobView.CellValueChanged
        With FlowShopJobView
            ' Events raised while the grid is still being built are ignored.
            If .Created = False Then Exit Sub
            ' Column 1 holds the text used as the header, and column 2 holds the number used in
            ' the matrix column name. A row index of -1 is the header row and is skipped.
            If e.RowIndex >= 0 And e.ColumnIndex = 1 Then
                Dim header As String = CStr(.Rows(e.RowIndex).Cells(1).Value)
                ' Str puts a leading space before a non-negative number, so job 3 becomes the
                ' column "Job 3". Any lookup built from these names must use Str the same way.
                Dim jobColumn As String = "Job" & Str(.Rows(e.RowIndex).Cells(2).Value)
                ' Example: a row with 3 in column 2 and "Drill" in column 1 sets the header of
                ' column "Job 3" to "Drill" in the mean, variance and distribution views.
                Me.updateColumnHeader(jobColumn, header, FlowShopMeanView)
                Me.updateColumnHeader(jobColumn, header, FlowShopVarianceView)
                Me.updateColumnHeader(jobColumn, header, FlowShopDistributionView)
            End If
        End With
    End Sub
    Private Sub FlowShopJobView_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles FlowShopJobView.RowsRemoved
        With FlowShopJobView
            ' Or is not short-circuiting, so all three tests run. Each test is a plain property
            ' read, so this is harmless.
            If FlowShopJobView.Created = False Or FlowShopJobView.RowCount = 0 Or DataSet1.FlowShopJobs.Rows.Count = 0 Then Exit Sub
            ' Mono also raises RowsRemoved when the grid's rows are reset (AcceptChanges in
            ' openProcedure): only a removal after which the grid shows the table's rows is a user's.
            If FlowShopJobsBindingSource.Count <> .RowCount - 1 Then Exit Sub
            ' The loop stops at RowCount - 2, which leaves out the grid's empty new-row line. The
            ' list then holds one "Job n" name per remaining job.
            Dim activeStages As New List(Of String)
            'produce list of job names
            For aRowIndex As Integer = 0 To .RowCount - 2
                activeStages.Add("Job" & Str(.Rows(aRowIndex).Cells(2).Value))
            Next
            ' The same list goes to all three matrix tables, starting at column 1, so their job
            ' columns are pruned alike.
            Me.cleanColumns(1, activeStages, DataSet1.FlowShopMean)
            Me.cleanColumns(1, activeStages, DataSet1.FlowShopVariance)
            Me.cleanColumns(1, activeStages, DataSet1.FlowShopDistribution)

        End With
    End Sub
    Private Sub PM_JobsView_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles PM_JobsView.RowsAdded
        If PM_JobsView.Created = False Then Exit Sub
        ' Counts the job rows, leaving out the new-row line. One Position column is needed per
        ' job.
        Dim diff As Integer = PM_JobsView.Rows.Count - 1
        If diff < 0 Then Exit Sub
        With DataSet1.PMSequences
            Dim newColumn As DataColumn
            ' Column 0 of PMSequences is the machine, so Columns.Count - 1 is the number of
            ' Position columns. Example: with Machine, Position 1 and Position 2, and diff = 3,
            ' the loop adds "Position 3" and then stops.
            While diff > .Columns.Count - 1
                'Puts one more column in table
                newColumn = New DataColumn("Position" & Str(.Columns.Count), GetType(String), Nothing, MappingType.Element)
                ' An empty default gives existing rows "" instead of DBNull, and the reorder code
                ' skips "" cells.
                newColumn.DefaultValue = ""
                .Columns.Add(newColumn)
            End While
            ' Only a real job row is reassigned, never the new-row line.
            If e.RowIndex < diff Then Call reAssignJob(PM_JobsView.Rows(e.RowIndex), diff)
        End With
        ' Every position column of the sequences grid is made read-only. Positions then change
        ' only through the reorder cycle and the job-grid handlers.
        For COL As Integer = 1 To PM_SequencesView.ColumnCount - 1
            PM_SequencesView.Columns(COL).ReadOnly = True
        Next
    End Sub

    Private Sub PM_JobsView_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PM_JobsView.CellValueChanged
        ' Focused limits this to the user's own edits. Changes the code makes in the grid do not
        ' re-enter the handler.
        If PM_JobsView.Created = False Or PM_JobsView.Focused = False Then Exit Sub
        Dim diff As Integer = PM_JobsView.Rows.Count - 1
        If e.RowIndex < diff Then
            ' Runs when a job name in column 0 changes on a row whose column 4 is set. Every
            ' sequence cell whose text is not among the current job names is overwritten with the
            ' edited name. After renaming "A" to "B", each cell still holding "A" becomes "B".
            If e.ColumnIndex = 0 And IsDBNull(PM_JobsView.Rows(e.RowIndex).Cells(4).Value) = False Then
                Dim jobNames As New List(Of String)
                For ROW As Integer = 0 To PM_JobsView.RowCount - 2
                    jobNames.Add(CStr(PM_JobsView.Rows(ROW).Cells(0).Value))
                Next
                For ROW As Integer = 0 To PM_SequencesView.RowCount - 2
                    For COL As Integer = 1 To PM_SequencesView.ColumnCount - 1
                        If jobNames.Contains(CStr(PM_SequencesView.Rows(ROW).Cells(COL).Value)) = False Then
                            PM_SequencesView.Rows(ROW).Cells(COL).Value = PM_JobsView.Rows(e.RowIndex).Cells(0).Value
                        End If
                    Next
                Next
            End If
            ' Runs for an edit to any column of a real row.
            Call reAssignJob(PM_JobsView.Rows(e.RowIndex), diff)
        End If
    End Sub
    Private Sub PM_JobsView_RowsRemoved(ByVal sender As Object, ByVal e As Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles PM_JobsView.RowsRemoved
        ' Only removals the user makes in the focused grid are handled.
        If PM_JobsView.Focused = False Then Exit Sub
        With PM_JobsView
            If PM_JobsView.Created = False Then Exit Sub
            'get a list of all job names.

            Dim jobNames As New List(Of String)
            Dim colNames As New List(Of String)
            ' For n remaining jobs this builds "Position 1" to "Position n", along with the
            ' current job names. Example: 3 jobs left keeps Position 1 to 3.
            For ROW As Integer = 0 To PM_JobsView.RowCount - 2
                colNames.Add("Position" & Str(ROW + 1))
                jobNames.Add(CStr(PM_JobsView.Rows(ROW).Cells(0).Value))
            Next
            ' The sequence cells are shuffled against the remaining names first. Then PMSequences
            ' is pruned to the listed position columns.
            Me.shuffleJobs(1, False, jobNames, PM_SequencesView)
            Me.cleanColumns(1, colNames, DataSet1.PMSequences)
        End With
    End Sub
    Private Sub SetupPM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetupPM.Click
        ' Val reads only the leading numeric text, so non-numeric input gives 0 and nothing is
        ' done. CInt rounds, so "3.7" means 4 machines.
        Dim numOfMach As Integer = CInt(Val(PM_NumOfMach.Text))
        If numOfMach > 0 Then
            With DataSet1.PMSequences
                ' Existing rows are renamed "Machine 1", "Machine 2" and so on, and missing rows
                ' are added. Example: 2 rows and input 4 renames both rows and adds Machine 3 and
                ' Machine 4. Rows beyond the input count stay untouched.
                For Machine As Integer = 1 To numOfMach
                    If Machine <= .Rows.Count Then
                        .Rows(Machine - 1).Item("Machine") = "Machine" & Str(Machine)
                    Else
                        Dim newRow As DataRow = .NewRow
                        newRow(0) = "Machine" & Str(Machine)
                        .Rows.Add(newRow)
                    End If
                Next
            End With
        End If
    End Sub
    Private Function PM_FinishEdit() As Boolean
        Dim success As Boolean = True
        Try
            ' And does not short-circuit, so both grids are committed even when the first commit
            ' fails.
            success = success And CommitEdit(PM_JobsView, DataGridViewDataErrorContexts.Commit)
            success = success And CommitEdit(PM_SequencesView, DataGridViewDataErrorContexts.Commit)
            ' An exception from pushing edits into the tables is reported to the user and turned
            ' into False. Callers then abort.
            Me.ParallelMachineBindingSource.EndEdit()
            Me.PMSequencesBindingSource.EndEdit()
            Return success
        Catch x As Exception
            MsgBox("Data Error. Make sure data are inputted correctly.")
            Return False
        End Try
    End Function
    Private Sub PM_ReorderButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PM_ReorderButton.Click
        If PM_FinishEdit() = False Then Exit Sub
        ' A reorder needs a selected sequence row.
        If IsNothing(PM_SequencesView.CurrentRow) Then Exit Sub
        updatePendingReorder()
        PM_ReorderButton.Enabled = False
        'Update each view and load sequence and current machine, start with jobsview
        freezeView(PM_JobsView)
        freezeView(PM_SequencesView)
        Dim activeRow As DataGridViewRow = PM_SequencesView.CurrentRow
        ' The row is kept in reSeq_row so that PM_UpdateButton_Click knows where to write the new
        ' order.
        reSeq_row = activeRow
        ' Sequencer is emptied so that only this row's jobs are loaded.
        DataSet1.Sequencer.Clear()
        Dim activeSequence As New Collection
        PM_PositionComboBoxColumn.DataSource = activeSequence
        ' Each non-empty position cell becomes a Sequencer row with its column number as the
        ' position and a colour picked by COL + colorOffset. The same number goes into the combo
        ' list. Example: cells "J2", "", "J1" give positions 1 and 3.
        For COL As Integer = 1 To PM_SequencesView.ColumnCount - 1
            Dim activeJob As String = CStr(activeRow.Cells(COL).Value)
            If activeJob = "" Then Continue For
            activeSequence.Add(COL)
            DataSet1.Sequencer.AddSequencerRow(COL, activeJob, colors(COL + colorOffset))
        Next
        Me.reindexSequence(PM_PositionComboBoxColumn, ParallelMachineSequenceView)
        PM_UpdateButton.Enabled = True

    End Sub
    Private Sub PM_UpdateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PM_UpdateButton.Click
        PM_UpdateButton.Enabled = False
        defreezeView(PM_SequencesView)
        defreezeView(PM_JobsView)
        ' For each position column, the Sequencer row with that Position is looked up and its Name
        ' is written into the cell. Positions with no Sequencer row leave their cell unchanged.
        If IsNothing(reSeq_row) = False Then
            For COL As Integer = 1 To reSeq_row.Cells.Count - 1
                Dim rowSelect() As DataRow = DataSet1.Sequencer.Select("Position = " + Str(COL))
                If rowSelect.Length > 0 Then
                    reSeq_row.Cells(COL).Value = rowSelect(0).Item("Name")
                End If
            Next
            ' Clearing Sequencer means a later update with no new reorder writes nothing.
            DataSet1.Sequencer.Clear()
        End If
        PM_ReorderButton.Enabled = True
    End Sub
    Private Sub JS_Populate()
        ' Mean and variance are filled as Double and the distribution as String, as in
        ' FS_PopulateAll.
        populateJobShop(DataSet1.JobShopMean, JobShopMeanView, GetType(Double), False)
        Me.populateJobShop(DataSet1.JobShopVariance, JobShopVarianceView, GetType(Double), False)
        Me.populateJobShop(DataSet1.JobShopDistribution, JobShopDistributionView, GetType(String), False)
    End Sub
    Private Sub JS_PopulateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JS_PopulateButton.Click
        ' Commits pending edits before the matrices are rebuilt.
        If JS_FinishEdit() = False Then Exit Sub
        Call JS_Populate()
    End Sub
    Private Sub JS_JobRoutingsView_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles JS_JobRoutingsView.CellValueChanged
        If JS_JobRoutingsView.Created = False Or JS_JobRoutingsView.Focused = False Then Exit Sub
        ' Column 1 supplies the header text and column 0 the number in "Job n". Example: number 2
        ' and text "Weld" set the header of "Job 2" in the three job-shop matrix views.
        If e.RowIndex >= 0 And e.ColumnIndex = 1 Then
            Dim view As DataGridView = CType(sender, DataGridView)
            Dim header As String = CStr(view.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)
            Dim jobColumn As String = "Job" & Str(view.Rows(e.RowIndex).Cells(0).Value)
            Me.updateColumnHeader(jobColumn, header, JobShopMeanView)
            Me.updateColumnHeader(jobColumn, header, JobShopVarianceView)
            Me.updateColumnHeader(jobColumn, header, JobShopDistributionView)
        End If
    End Sub
    Private Sub JS_JobRoutingsView_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles JS_JobRoutingsView.RowsRemoved
        ' Only removals made in the focused grid are handled.
        If JS_JobRoutingsView.Focused = False Then Exit Sub
        With JS_JobRoutingsView
            If JS_JobRoutingsView.Created = False Or .RowCount = 0 Or DataSet1.JobShopRoutings.Rows.Count = 0 Then Exit Sub
            Dim activeJobs As New List(Of String)
            Dim activeMachines As New List(Of String)
            'produce lists of job names and machine names
            For aRowIndex As Integer = 0 To .RowCount - 2
                activeJobs.Add("Job" & Str(.Rows(aRowIndex).Cells(0).Value))
                activeMachines.Add(CStr(.Rows(aRowIndex).Cells(1).Value))
            Next
            Me.cleanColumns(1, activeJobs, DataSet1.JobShopMean)
            Me.cleanColumns(1, activeJobs, DataSet1.JobShopVariance)
            Me.cleanColumns(1, activeJobs, DataSet1.JobShopDistribution)
            Me.shuffleJobs(1, False, activeMachines, JS_JobSequencesView)
        End With
    End Sub
    Private Sub JS_JobSequencesView_RemovedRows(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles JS_JobSequencesView.RowsRemoved
        ' Only removals made in the focused grid are handled.
        If JS_JobSequencesView.Focused = False Then Exit Sub
        With CType(sender, DataGridView)
            If .Created = False Then Exit Sub
            Dim activeJobs As New List(Of String)
            'produce list of machine names
            For aRowIndex As Integer = 0 To .RowCount - 2
                activeJobs.Add(CStr(.Rows(aRowIndex).Cells(0).Value))
            Next
            ' The column-0 values of the remaining rows go to shuffleJobs over the routings grid
            ' from column 2. The routings grid has two leading columns before its steps.
            Me.shuffleJobs(2, False, activeJobs, JS_JobRoutingsView)
        End With
    End Sub
    Private Sub JS_JobSequencesView_RowsAdded(ByVal sender As Object, ByVal e As Windows.Forms.DataGridViewRowsAddedEventArgs) Handles JS_JobSequencesView.RowsAdded
        If JS_JobSequencesView.Created = False Then Exit Sub
        ' JobShopRoutings needs one Step column per sequence row. It has two leading columns, so
        ' Columns.Count - 2 counts the Step columns.
        Dim diff As Integer = JS_JobSequencesView.Rows.Count - 1
        With DataSet1.JobShopRoutings
            If diff < 0 Then Exit Sub
            ' Example: two leading columns plus Step 1 give Count 3. With diff 2, the loop adds
            ' "Step 2" (Count - 1 = 2) and stops at Count 4.
            While diff > .Columns.Count - 2
                'Puts one more column in table
                Dim newColumn As New DataColumn("Step" & Str(.Columns.Count - 1), GetType(String), Nothing, MappingType.Element)
                newColumn.DefaultValue = ""
                .Columns.Add(newColumn)
            End While
        End With
    End Sub
    Private Sub JS_JobRoutingsView_RowsAdded(ByVal sender As Object, ByVal e As Windows.Forms.DataGridViewRowsAddedEventArgs) Handles JS_JobRoutingsView.RowsAdded
        If JS_JobRoutingsView.Created = False Then Exit Sub
        ' JobShopSequences needs one Position column per routing row, after its one leading
        ' column.
        Dim diff As Integer = JS_JobRoutingsView.Rows.Count - 1
        With DataSet1.JobShopSequences
            If diff < 0 Then Exit Sub
            ' Example: the leading column plus Position 1 give Count 2. With diff 2, the loop adds
            ' "Position 2" and stops.
            While diff > .Columns.Count - 1
                'Puts one more column in table
                Dim newColumn As New DataColumn("Position" & Str(.Columns.Count), GetType(String), Nothing, MappingType.Element)
                newColumn.DefaultValue = ""
                .Columns.Add(newColumn)
            End While
        End With
    End Sub
    ''' <summary>
    ''' On a tab switch, each table is pruned to the columns its rows still need. JobShopSequences
    ''' keeps Position 1 to n for n routing rows, from column 1. JobShopRoutings keeps Step 1 to m
    ''' for m sequence rows, from column 2.
    ''' </summary>
    Private Sub JS_ChangeFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl4.SelectedIndexChanged
        Dim activeColumnNames As New List(Of String)
        For COL As Integer = 0 To JS_JobRoutingsView.RowCount - 2
            activeColumnNames.Add("Position" & Str(COL + 1))
        Next
        Me.cleanColumns(1, activeColumnNames, DataSet1.JobShopSequences)
        Dim activeColumnNames2 As New List(Of String)
        For COL As Integer = 0 To JS_JobSequencesView.RowCount - 2
            activeColumnNames2.Add("Step" & Str(COL + 1))
        Next
        Me.cleanColumns(2, activeColumnNames2, DataSet1.JobShopRoutings)
    End Sub
    Private Function JS_FinishEdit() As Boolean
        Dim success As Boolean = True
        Try
            ' And does not short-circuit, so all five grids are committed before the binding
            ' sources end their edits.
            success = success And CommitEdit(JobShopMeanView, DataGridViewDataErrorContexts.Commit)
            success = success And CommitEdit(JobShopVarianceView, DataGridViewDataErrorContexts.Commit)
            success = success And CommitEdit(JobShopDistributionView, DataGridViewDataErrorContexts.Commit)
            success = success And CommitEdit(JS_JobRoutingsView, DataGridViewDataErrorContexts.Commit)
            success = success And CommitEdit(JS_JobSequencesView, DataGridViewDataErrorContexts.Commit)
            Me.JobShopMeanBindingSource.EndEdit()
            Me.JobShopVarianceBindingSource.EndEdit()
            Me.JobShopDistributionBindingSource.EndEdit()
            Me.JobShopRoutingsBindingSource.EndEdit()
            Me.JobShopSequencesBindingSource.EndEdit()
            Return success
        Catch x As Exception
            ' A failure while pushing edits into the tables is shown to the user and turned into
            ' False.
            MsgBox("Data Error. Make sure data are inputted correctly.")
            Return False
        End Try
    End Function
    Private Sub JS_ReorderButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JS_ReorderButton.Click
        If JS_FinishEdit() = False Then Exit Sub
        ' Tab 0 is the sequences grid and tab 1 the routings grid. Each needs at least one real
        ' row and a current row above the new-row line. Example: RowCount 4 accepts rows 0 to 2
        ' and rejects row 3.
        If TabControl4.SelectedIndex = 0 Then
            If JS_JobSequencesView.RowCount < 2 Then Exit Sub
            If IsNothing(JS_JobSequencesView.CurrentRow) Then Exit Sub
            If JS_JobSequencesView.CurrentRow.Index > JS_JobSequencesView.RowCount - 2 Then Exit Sub
        ElseIf TabControl4.SelectedIndex = 1 Then
            If JS_JobRoutingsView.RowCount < 2 Then Exit Sub
            If IsNothing(JS_JobRoutingsView.CurrentRow) Then Exit Sub
            If JS_JobRoutingsView.CurrentRow.Index > JS_JobRoutingsView.RowCount - 2 Then Exit Sub
        End If
        updatePendingReorder()
        JS_ReorderButton.Enabled = False
        JS_UpdateButton.Enabled = True
        ' The tab control is locked so that SelectedIndex, which JS_UpdateButton_Click uses, stays
        ' the same until the update.
        TabControl4.Enabled = False
        If TabControl4.SelectedIndex = 0 Then
            JS_JobSequencesView.CommitEdit(DataGridViewDataErrorContexts.Commit)
            Me.JobShopSequencesBindingSource.EndEdit()
            reSeq_row = JS_JobSequencesView.CurrentRow
            JS_JobSequencesView.Enabled = False
            JS_JobSequencesView.DefaultCellStyle.BackColor = Color.LightGray
        ElseIf TabControl4.SelectedIndex = 1 Then
            JS_JobRoutingsView.CommitEdit(DataGridViewDataErrorContexts.Commit)
            Me.JobShopRoutingsBindingSource.EndEdit()
            reSeq_row = JS_JobRoutingsView.CurrentRow
            JS_JobRoutingsView.Enabled = False
            JS_JobRoutingsView.DefaultCellStyle.BackColor = Color.LightGray
        Else
            Exit Sub
        End If
        If IsNothing(reSeq_row) Then Exit Sub
        JobShopMeanView.Enabled = False
        JobShopMeanView.DefaultCellStyle.BackColor = Color.LightGray
        JobShopVarianceView.Enabled = False
        JobShopVarianceView.DefaultCellStyle.BackColor = Color.LightGray
        JobShopDistributionView.Enabled = False
        JobShopDistributionView.DefaultCellStyle.BackColor = Color.LightGray
        JS_SequenceView.Enabled = True
        DataSet1.Sequencer.Clear()
        Dim activeSequence As New Collection
        JS_PositionComboBoxColumn.DataSource = activeSequence
        ' SelectedIndex doubles as a column offset, since routing rows have one more leading
        ' column. On tab 1 a 5-cell row gives positions 1 to 3, read from cells 2 to 4. DBNull and
        ' empty cells are skipped.
        For COL As Integer = 1 To reSeq_row.Cells.Count - 1 - TabControl4.SelectedIndex
            If IsDBNull(reSeq_row.Cells(COL + TabControl4.SelectedIndex).Value) Then Continue For
            Dim activeJob As String = CStr(reSeq_row.Cells(COL + TabControl4.SelectedIndex).Value)
            If activeJob = "" Then Continue For
            activeSequence.Add(COL)
            DataSet1.Sequencer.AddSequencerRow(COL, activeJob, colors(COL + colorOffset))
        Next
        ' Runs only after the chosen grid and the three matrix views are disabled and greyed, and
        ' the sequence view is enabled.
        Me.reindexSequence(JS_PositionComboBoxColumn, JS_SequenceView)

    End Sub
    Private Sub JS_UpdateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JS_UpdateButton.Click
        If IsNothing(reSeq_row) = False Then
            ' Writes each Sequencer Name back into the cell at position plus the tab offset.
            ' Positions beyond those loaded at reorder find no Sequencer row, so the loop's top
            ' value writes nothing.
            For COL As Integer = 1 To reSeq_row.Cells.Count - 1
                Dim rowSelect() As DataRow = DataSet1.Sequencer.Select("Position = " + Str(COL))
                If rowSelect.Length > 0 Then
                    reSeq_row.Cells(COL + TabControl4.SelectedIndex).Value = rowSelect(0).Item("Name")
                End If
            Next
            DataSet1.Sequencer.Clear()
        End If
        ' Only the grid that the reorder locked is re-enabled, chosen by the unchanged tab index.
        Select Case TabControl4.SelectedIndex
            Case 0
                JS_JobSequencesView.Enabled = True
                JS_JobSequencesView.DefaultCellStyle.BackColor = Color.White
            Case 1
                JS_JobRoutingsView.Enabled = True
                JS_JobRoutingsView.DefaultCellStyle.BackColor = Color.White
            Case Else
                Exit Sub
        End Select
        JobShopMeanView.Enabled = True
        JobShopMeanView.DefaultCellStyle.BackColor = Color.White
        JobShopVarianceView.Enabled = True
        JobShopVarianceView.DefaultCellStyle.BackColor = Color.White
        JobShopDistributionView.Enabled = True
        JobShopDistributionView.DefaultCellStyle.BackColor = Color.White
        JS_SequenceView.Enabled = False
        TabControl4.Enabled = True
        JS_UpdateButton.Enabled = False
        JS_ReorderButton.Enabled = True
    End Sub
    ''' <summary>
    ''' Greys only the first column whose header text matches. ReadOnly is not changed, and nothing
    ''' happens when no header matches.
    ''' </summary>
    Private Sub disableColumn(ByRef view As DataGridView, ByVal name As String)
        For COL As Integer = 0 To view.ColumnCount - 1
            If view.Columns(COL).HeaderText = name Then
                view.Columns(COL).DefaultCellStyle.BackColor = Color.LightGray
                Exit Sub
            End If
        Next
    End Sub
End Class
