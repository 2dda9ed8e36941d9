' Runs the stochastic analyses of Form1 for four shop types: single machine, parallel machines,
' flow shop and job shop. Each button handler follows the same path: it commits pending grid
' edits, loads a data object (SingleMachineData, ParallelMachineData, FlowShopData or JobShopData)
' from the form, checks it, asks for a count in a ValueDialog, flattens the distributions into
' arrays, and passes them to a call_* routine whose expectation and variance the data object
' writes back to the form. Simulation handlers collect the rows of EmpiricalDistributionTable into
' one dist array tagged by ID. Mixture handlers first turn each distribution into ncomp m, v and p
' values. The flow and job shop distribution grids share one double-click handler, which edits a
' cell through DistributionDialog and keeps the matching mean and variance grids in step through
' the form-level updateBack flag.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "single machine"
    Private Sub SMsimButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SMsimButton.Click
        ' Nothing is read if pending edits cannot be committed, so readData never sees a
        ' half-edited grid.
        If Not SM_FinishEdit() Then Exit Sub
        Dim instance As New SingleMachineData
        ' readData and allDist act as two gates; either failure stops the run with a message and
        ' no dialog is shown.
        If instance.readData(Me) = False Then
            MsgBox("Input data is incomplete.")
            Exit Sub
        End If
        If instance.allDist = False Then
            MsgBox("Please specify processing time distributions.")
            Exit Sub
        End If

        ' The dialog offers 10000 repetitions as the default; Cancel ends the handler without
        ' simulating.
        Dim displayDialog As New ValueDialog("Simulation", "Number of Repetitions", 10000)
        If displayDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim rep As Integer = displayDialog.value
            Dim idL As New List(Of Double)
            Dim valueL As New List(Of Double)
            Dim probL As New List(Of Double)
            For i As Integer = 0 To instance.n - 1
                ' Empirical is the only distribution read from EmpiricalDistributionTable. The rows
                ' of all such jobs are appended in job order, and each row keeps its ID in column
                ' 0 of dist.
                If instance.distribution(i) = distributionid.Empirical Then
                    ' The filter keeps only the rows whose ID matches this job, sorted by
                    ' ascending Value, so each job's block in the lists stays ordered.
                    Dim rows() As DataRow = Me.DataSet1.EmpiricalDistributionTable.Select("ID=" & instance.id(i).ToString, "Value ASC")
                    For Each row As DataRow In rows
                        idL.Add(row("ID"))
                        valueL.Add(row("Value"))
                        probL.Add(row("Probability"))
                    Next
                End If
            Next
            ' numDist counts rows, not jobs. For example, two empirical jobs with 3 and 2 table
            ' rows give numDist = 5.
            Dim numDist As Integer = idL.Count
            ' VB bounds are inclusive, so dist has numDist + 1 rows and 3 columns: ID, Value and
            ' Probability. In the example, rows 0 to 4 hold data and row 5 is the spare.
            Dim dist(numDist, 2) As Double
            For i As Integer = 0 To numDist - 1
                dist(i, 0) = idL(i)
                dist(i, 1) = valueL(i)
                dist(i, 2) = probL(i)
            Next
            ' The spare row is zeroed so that dist(0, 0) exists and can be passed even when no job
            ' is empirical and numDist is 0.
            dist(numDist, 0) = 0.0
            dist(numDist, 1) = 0.0
            dist(numDist, 2) = 0.0

            Try
                Dim expectation, variance As Double
                ' The measure string selects the routine. Only the weighted measures (TWT, TWNTJ)
                ' also pass instance.weight.
                Select Case instance.measure
                    Case "TT"
                        ' Each array is passed through its first element, and n and numDist give
                        ' its length. expectation and variance are read afterwards as the results.
                        call_sim_totaltardiness_wrapper2(expectation, variance, instance.n, instance.seq(0), instance.due(0),
                                                                 rep, instance.distribution(0), instance.arg1(0), instance.arg2(0), instance.id(0),
                                                                 dist(0, 0), numDist)
                    Case "TWT"
                        call_sim_totalweightedtardiness_wrapper2(expectation, variance, instance.n, instance.seq(0), instance.weight(0), instance.due(0),
                                                                         rep, instance.distribution(0), instance.arg1(0), instance.arg2(0), instance.id(0),
                                                                 dist(0, 0), numDist)
                    Case "TNTJ"
                        call_sim_totaltardyjobs_wrapper2(expectation, variance, instance.n, instance.seq(0), instance.due(0),
                                                                 rep, instance.distribution(0), instance.arg1(0), instance.arg2(0), instance.id(0),
                                                                 dist(0, 0), numDist)
                    Case "TWNTJ"
                        call_sim_totalweightedtardyjobs_wrapper2(expectation, variance, instance.n, instance.seq(0), instance.weight(0), instance.due(0),
                                                                         rep, instance.distribution(0), instance.arg1(0), instance.arg2(0), instance.id(0),
                                                                 dist(0, 0), numDist)
                    Case "MaxL"
                        call_sim_maxl_wrapper2(expectation, variance, instance.n, instance.seq(0), instance.due(0),
                                                                 rep, instance.distribution(0), instance.arg1(0), instance.arg2(0), instance.id(0),
                                                                 dist(0, 0), numDist)
                End Select
                MarkNumber()
                ' The results are written only when the routine returns without throwing. Any
                ' exception goes to the console and to a message box, and no output is written.
                instance.outputSimulationResults(Me, expectation, variance, rep)
            Catch ex As Exception
                Console.WriteLine(ex.Message & "\n" & ex.StackTrace)
                MsgBox(ex.Message)
            End Try

        End If
    End Sub
#End Region

#Region "parallel machine"
    Private Sub PMmixButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PMmixButton.Click

        If Not PM_FinishEdit() Then Exit Sub
        Dim instance As New ParallelMachineData
        If instance.readData(Me) = False Then
            MsgBox("Input data is incomplete.")
            Exit Sub
        End If
        If instance.allDist = False Then
            MsgBox("Please specify processing time distributions.")
            Exit Sub
        End If

        ' The default is 5 components. ncomp sets the second dimension of every array below.
        Dim displayDialog As New ValueDialog("Mixture Analysis", "Number of Components", 5)
        If displayDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim ncomp As Integer = displayDialog.value

            ' The busy form is shown modelessly, and Refresh forces it to paint right away. The
            ' mixture calls run on the UI thread, which could not repaint the form on its own
            ' until they finish.
            Dim busyForm As New BusyForm
            Try
                busyForm.Label1.Text = "Status: Calculating mixture representation of processing times."
                busyForm.Show()
                busyForm.Refresh()

                ' Row i of m, v and p holds job i's ncomp components. For example, n = 4 and ncomp
                ' = 5 give 4 x 5 arrays.
                Dim m(instance.n - 1, ncomp - 1) As Double
                Dim v(instance.n - 1, ncomp - 1) As Double
                Dim p(instance.n - 1, ncomp - 1) As Double
                ' These single-row buffers receive one job's components per getMixture call. An
                ' ncomp of 0 leaves them empty, so m2(0) throws and the Catch reports it.
                Dim m2(ncomp - 1) As Double
                Dim v2(ncomp - 1) As Double
                Dim p2(ncomp - 1) As Double
                For i As Integer = 0 To instance.n - 1
                    ' For Empirical the mixture is built from the table rows, sorted by Value. Other
                    ' codes use arg1 and arg2.
                    If instance.distribution(i) = distributionid.Empirical Then
                        Dim rows() As DataRow = Me.DataSet1.EmpiricalDistributionTable.Select("ID=" & instance.id(i).ToString, "Value ASC")
                        ' An empirical ID with no rows gives zero-length arrays, and value(0) then
                        ' throws. The Catch below logs and shows that.
                        Dim value(rows.Length - 1) As Double
                        Dim prob(rows.Length - 1) As Double
                        For j As Integer = 0 To rows.Length - 1
                            value(j) = rows(j)("Value")
                            prob(j) = rows(j)("Probability")
                        Next
                        ' The value and prob arrays are passed through their first element, with
                        ' rows.Length as their length.
                        call_getMixtureEmpirical(m2(0), v2(0), p2(0), ncomp, rows.Length, value(0), prob(0))
                    Else
                        ' For any non-empirical distribution code, getMixture2 is given the code
                        ' itself along with arg1 and arg2.
                        call_getMixture2(m2(0), v2(0), p2(0), instance.distribution(i),
                            instance.arg1(i), instance.arg2(i), ncomp)

                    End If
                    ' m2, v2 and p2 are shared by all jobs and overwritten by each getMixture
                    ' call, so they are copied into row i before the next job.
                    For j As Integer = 0 To ncomp - 1
                        m(i, j) = m2(j)
                        v(i, j) = v2(j)
                        p(i, j) = p2(j)
                    Next
                Next

                Dim expectation, variance As Double

                busyForm.Label1.Text = "Status: Calculating expectation and variance using mixture models."
                busyForm.Refresh()
                busyForm.Refresh()
                ' seq is two-dimensional here, one dimension more than in the single machine case,
                ' and it is passed through its first element with n and m. The job-by-component
                ' arrays m, v and p go along with ncomp.
                call_mix_pm_makespan_wrapper2(expectation, variance, instance.n, instance.m, instance.seq(0, 0), m(0, 0), v(0, 0), p(0, 0), ncomp)
                MarkNumber()
                instance.outputMixtureResults(Me, expectation, variance, ncomp)
            Catch ex As Exception
                Console.WriteLine(ex.Message & "\n" & ex.StackTrace)
                MsgBox(ex.Message)
            End Try
            ' Close sits after the Try, so the busy form is closed both after success and after a
            ' caught error.
            busyForm.Close()
        End If
    End Sub
    ''' <summary>
    ''' Double-clicks on the parallel machine job grid go to the shared inputDistribution helper
    ''' with arguments 1 and 2.
    ''' </summary>
    Private Sub PM_JobsView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PM_JobsView.CellDoubleClick
        'if valid spreadsheet cell is double-clicked
        inputDistribution(sender, e, 1, 2)
    End Sub
    Private Sub PMsimButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PMsimButton.Click

        If Not PM_FinishEdit() Then Exit Sub

        Dim instance As New ParallelMachineData
        If instance.readData(Me) = False Then
            MsgBox("Input data is incomplete.")
            Exit Sub
        End If
        If instance.allDist = False Then
            MsgBox("Please specify processing time distributions.")
            Exit Sub
        End If

        ' Same flow as the single machine simulation, but only makespan is computed, so no measure
        ' switch is needed.
        Dim displayDialog As New ValueDialog("Simulation", "Number of Repetitions", 10000)
        If displayDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim rep As Integer = displayDialog.value
            Dim idL As New List(Of Double)
            Dim valueL As New List(Of Double)
            Dim probL As New List(Of Double)
            For i As Integer = 0 To instance.n - 1
                ' Rows of every empirical job are appended in job order, each tagged with its ID.
                If instance.distribution(i) = distributionid.Empirical Then
                    Dim rows() As DataRow = Me.DataSet1.EmpiricalDistributionTable.Select("ID=" & instance.id(i).ToString, "Value ASC")
                    For Each row As DataRow In rows
                        idL.Add(row("ID"))
                        valueL.Add(row("Value"))
                        probL.Add(row("Probability"))
                    Next
                End If
            Next
            Dim numDist As Integer = idL.Count
            ' numDist + 1 rows; the last row stays zero, so dist(0, 0) exists even when numDist is
            ' 0.
            Dim dist(numDist, 2) As Double
            For i As Integer = 0 To numDist - 1
                dist(i, 0) = idL(i)
                dist(i, 1) = valueL(i)
                dist(i, 2) = probL(i)
            Next
            dist(numDist, 0) = 0.0
            dist(numDist, 1) = 0.0
            dist(numDist, 2) = 0.0

            Try
                Dim expectation, variance As Double
                ' seq(0, 0) hands over the two-dimensional sequence, and the distribution arrays
                ' are per job, as in the single machine case.
                call_sim_pm_makespan_wrapper2(expectation, variance, instance.n, instance.m, instance.seq(0, 0),
                    rep, instance.distribution(0), instance.arg1(0), instance.arg2(0), instance.id(0), dist(0, 0), numDist)
                MarkNumber()
                instance.outputSimulationResults(Me, expectation, variance, rep)
            Catch ex As Exception
                Console.WriteLine(ex.Message & "\n" & ex.StackTrace)
                MsgBox(ex.Message)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Both analysis buttons stay enabled only while the text is exactly "Makespan". Any other
    ''' text, including an empty one, disables them.
    ''' </summary>
    Private Sub PM_MeasureSelector_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PM_MeasureSelector.TextChanged
        'makespan is the only measure for parallel machine problem
        If PM_MeasureSelector.Text = "Makespan" Then
            PMmixButton.Enabled = True
            PMsimButton.Enabled = True
        Else
            PMmixButton.Enabled = False
            PMsimButton.Enabled = False
        End If
    End Sub
#End Region

#Region "flow shop"
    Private Sub FSmixButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FSmixButton.Click
        If Not FS_FinishEdit() Then Exit Sub
        ' FS_PopulateAll runs after edits are committed and before readData, so the data object
        ' reads the grids in the state it leaves them.
        FS_PopulateAll()
        Dim instance As New FlowShopData
        If instance.readData(Me) = False Then
            MsgBox("Input data is incomplete.")
            Exit Sub
        End If
        If instance.allDist = False Then
            MsgBox("Please specify processing time distributions.")
            Exit Sub
        End If

        Dim displayDialog As New ValueDialog("Mixture Analysis", "Number of Components", 5)
        If displayDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim ncomp As Integer = displayDialog.value
            ' A second dialog asks for nmax, which goes to the makespan routine alongside ncomp.
            ' Cancel on either dialog ends the handler without any work.
            displayDialog = New ValueDialog("Mixture Analysis", "Maximum Number of Components", 5)
            If displayDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dim nmax As Integer = displayDialog.value

                Dim busyForm As New BusyForm
                Try
                    busyForm.Label1.Text = "Status: Calculating mixture representation of processing times."
                    busyForm.Show()
                    busyForm.Refresh()

                    ' Each operation gets its own row, machine-major: the row index is j * n + i.
                    ' For example, with n = 3 jobs on m = 2 machines, machine 1 and job 2 land in
                    ' row 5 of rows 0 to 5.
                    Dim m(instance.m * instance.n - 1, ncomp - 1) As Double
                    Dim v(instance.m * instance.n - 1, ncomp - 1) As Double
                    Dim p(instance.m * instance.n - 1, ncomp - 1) As Double
                    Dim m2(ncomp - 1) As Double
                    Dim v2(ncomp - 1) As Double
                    Dim p2(ncomp - 1) As Double
                    For j As Integer = 0 To instance.m - 1
                        For i As Integer = 0 To instance.n - 1
                            ' For Empirical the mixture comes from that operation's table rows. Other
                            ' codes use arg1 and arg2.
                            If instance.dist(j, i) = distributionid.Empirical Then
                                ' Empirical operations are looked up by their own ID in id(j, i),
                                ' so two operations can carry different empirical tables.
                                Dim rows() As DataRow = Me.DataSet1.EmpiricalDistributionTable.Select("ID=" & instance.id(j, i).ToString, "Value ASC")
                                Dim value(rows.Length - 1) As Double
                                Dim prob(rows.Length - 1) As Double
                                For k As Integer = 0 To rows.Length - 1
                                    value(k) = rows(k)("Value")
                                    prob(k) = rows(k)("Probability")
                                Next
                                call_getMixtureEmpirical(m2(0), v2(0), p2(0), ncomp, rows.Length, value(0), prob(0))
                            Else
                                call_getMixture2(m2(0), v2(0), p2(0), instance.dist(j, i),
                                        instance.arg1(j, i), instance.arg2(j, i), ncomp)
                            End If
                            ' The shared buffers m2, v2 and p2 are copied into this operation's
                            ' row before the next getMixture call overwrites them.
                            For k As Integer = 0 To ncomp - 1
                                m(j * instance.n + i, k) = m2(k)
                                v(j * instance.n + i, k) = v2(k)
                                p(j * instance.n + i, k) = p2(k)
                            Next
                        Next
                    Next

                    Dim expectation, variance As Double

                    busyForm.Label1.Text = "Status: Calculating expectation and variance using mixture models."
                    busyForm.Refresh()
                    busyForm.Refresh()
                    ' Only seq(0) is passed, a one-dimensional sequence. The job shop routines
                    ' below instead take jseq and mseq.
                    call_mix_fs_makespan_wrapper2(expectation, variance, instance.n, instance.m, instance.seq(0), m(0, 0), v(0, 0), p(0, 0), ncomp, nmax)
                    MarkNumber()
                    instance.outputMixtureResults(Me, expectation, variance, ncomp)
                Catch ex As Exception
                    Console.WriteLine(ex.Message & "\n" & ex.StackTrace)
                    MsgBox(ex.Message)
                End Try
                busyForm.Close()
            End If

        End If
    End Sub
    ''' <summary>
    ''' One handler serves both the flow shop and the job shop distribution grids, and the sender
    ''' decides which grid is edited.
    ''' </summary>
    Private Sub FlowShopDistributionView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles FlowShopDistributionView.CellDoubleClick, JobShopDistributionView.CellDoubleClick
        Dim view As DataGridView = sender
        ' The edit is committed and ended first, so the cell value read below is the one the user
        ' just typed.
        view.CommitEdit(Windows.Forms.DataGridViewDataErrorContexts.Commit)
        view.EndEdit()
        ' Column 0 and the header row (RowIndex -1) are excluded, so only distribution cells open
        ' the dialog.
        If e.ColumnIndex > 0 AndAlso e.RowIndex >= 0 Then
            ' The dialog starts from the form-level updateBack flag, and its result is stored back
            ' into that flag. A choice made once carries over to later double-clicks.
            Dim displayDialog As New DistributionDialog(updateBack)
            displayDialog.ds1 = Me.DataSet1

            ' A DBNull cell is parsed as an empty string, so the dialog opens on an empty
            ' distribution instead of a DBNull value.
            If IsDBNull(view.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) Then
                displayDialog.Parse("")
            Else
                displayDialog.Parse(view.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)

            End If

            If displayDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                updateBack = displayDialog.updateBack
                ' The distribution text is written into the grid as soon as the user presses OK.
                ' The check below only decides whether the mean and variance cells change as well.
                view.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = displayDialog.distribution
                Dim cell1 As DataGridViewCell
                Dim cell2 As DataGridViewCell
                ' The job shop's grid writes into the job shop's mean and variance tables.
                Dim jobShop As Boolean = view Is JobShopDistributionView
                ' If() picks the mean grid that belongs to the edited grid, and the cell at the
                ' same row and column is used.
                cell1 = If(jobShop, JobShopMeanView, FlowShopMeanView).Rows(e.RowIndex).Cells(e.ColumnIndex)
                cell2 = If(jobShop, JobShopVarianceView, FlowShopVarianceView).Rows(e.RowIndex).Cells(e.ColumnIndex)
                ' When updateBack is True, mean and variance are always overwritten. Otherwise
                ' they are written only when a cell is DBNull or differs by more than 0.001 and
                ' the user answers Yes; in every other case the sub exits. For example, a cell
                ' holding 2.0 against a new mean of 2.0005 counts as unchanged, so no prompt is
                ' shown. OrElse tests IsDBNull before Math.Abs subtracts, and AndAlso shows
                ' VerifyUpdateDialog only when some value differs.
                If updateBack = False AndAlso _
                    Not ((IsDBNull(cell1.Value) OrElse Math.Abs(cell1.Value - displayDialog.mean) > 0.001 OrElse _
                    IsDBNull(cell2.Value) OrElse Math.Abs(cell2.Value - displayDialog.variance) > 0.001) AndAlso _
                    VerifyUpdateDialog.ShowDialog() = Windows.Forms.DialogResult.Yes) Then
                    Exit Sub
                End If
                cell1.Value = displayDialog.mean
                cell2.Value = displayDialog.variance
            End If
        End If
    End Sub

    Private Sub FSsimButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FSsimButton.Click

        If Not FS_FinishEdit() Then Exit Sub
        FS_PopulateAll()
        Dim instance As New FlowShopData
        If instance.readData(Me) = False Then
            MsgBox("Input data is incomplete.")
            Exit Sub
        End If
        If instance.allDist = False Then
            MsgBox("Please specify processing time distributions.")
            Exit Sub
        End If

        ' Same flow as the other simulations. Operations are indexed by machine j and job i.
        Dim displayDialog As New ValueDialog("Simulation", "Number of Repetitions", 10000)
        If displayDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim rep As Integer = displayDialog.value
            Dim idL As New List(Of Double)
            Dim valueL As New List(Of Double)
            Dim probL As New List(Of Double)
            For j As Integer = 0 To instance.m - 1
                For i As Integer = 0 To instance.n - 1
                    ' Rows of every empirical operation are appended machine by machine, each tagged
                    ' with its ID.
                    If instance.dist(j, i) = distributionid.Empirical Then
                        Dim rows() As DataRow = Me.DataSet1.EmpiricalDistributionTable.Select("ID=" & instance.id(j, i).ToString, "Value ASC")
                        For Each row As DataRow In rows
                            idL.Add(row("ID"))
                            valueL.Add(row("Value"))
                            probL.Add(row("Probability"))
                        Next
                    End If
                Next
            Next
            Dim numDist As Integer = idL.Count
            Dim dist(numDist, 2) As Double
            For i As Integer = 0 To numDist - 1
                dist(i, 0) = idL(i)
                dist(i, 1) = valueL(i)
                dist(i, 2) = probL(i)
            Next
            ' The zeroed spare row keeps dist(0, 0) valid when no operation is empirical.
            dist(numDist, 0) = 0.0
            dist(numDist, 1) = 0.0
            dist(numDist, 2) = 0.0

            Try
                Dim expectation, variance As Double
                ' The two-dimensional distribution arrays are passed through their (0, 0) element
                ' together with n, m and numDist.
                call_sim_fs_makespan_wrapper2(expectation, variance, instance.n, instance.m, instance.seq(0),
                    rep, instance.dist(0, 0), instance.arg1(0, 0), instance.arg2(0, 0), instance.id(0, 0), dist(0, 0), numDist)
                MarkNumber()
                instance.outputSimulationResults(Me, expectation, variance, rep)
            Catch ex As Exception
                Console.WriteLine(ex.Message & "\n" & ex.StackTrace)
                MsgBox(ex.Message)
            End Try

        End If
    End Sub
#End Region

#Region "job shop"
    Private Sub JSmixButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JSmixButton.Click
        If Not JS_FinishEdit() Then Exit Sub
        JS_Populate()
        Dim instance As New JobShopData
        If instance.readData(Me) = False Then
            MsgBox("Input data is incomplete.")
            Exit Sub
        End If
        ' Unlike the other shop types, the job shop run goes on with missing distributions once
        ' the user presses OK. Those operations are treated as taking zero time.
        If instance.allDist = False Then
            If MsgBox("Some processing time distributions are not specified." & vbCrLf & " Please confirm to assume zero processing time.", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then Exit Sub
        End If

        Dim displayDialog As New ValueDialog("Mixture Analysis", "Number of Components", 5)
        If displayDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim ncomp As Integer = displayDialog.value
            displayDialog = New ValueDialog("Mixture Analysis", "Maximum Number of Components", 5)
            If displayDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dim nmax As Integer = displayDialog.value

                Dim busyForm As New BusyForm
                Try
                    busyForm.Label1.Text = "Status: Calculating mixture representation of processing times."
                    busyForm.Show()
                    busyForm.Refresh()

                    ' The layout matches the flow shop: row j * n + i holds the components of
                    ' machine j's operation for job i.
                    Dim m(instance.m * instance.n - 1, ncomp - 1) As Double
                    Dim v(instance.m * instance.n - 1, ncomp - 1) As Double
                    Dim p(instance.m * instance.n - 1, ncomp - 1) As Double
                    Dim m2(ncomp - 1) As Double
                    Dim v2(ncomp - 1) As Double
                    Dim p2(ncomp - 1) As Double
                    For j As Integer = 0 To instance.m - 1
                        For i As Integer = 0 To instance.n - 1
                            If instance.dist(j, i) = distributionid.Empirical Then
                                Dim rows() As DataRow = Me.DataSet1.EmpiricalDistributionTable.Select("ID=" & instance.id(j, i).ToString, "Value ASC")
                                Dim value(rows.Length - 1) As Double
                                Dim prob(rows.Length - 1) As Double
                                For k As Integer = 0 To rows.Length - 1
                                    value(k) = rows(k)("Value")
                                    prob(k) = rows(k)("Probability")
                                Next
                                call_getMixtureEmpirical(m2(0), v2(0), p2(0), ncomp, rows.Length, value(0), prob(0))
                            Else
                                call_getMixture2(m2(0), v2(0), p2(0), instance.dist(j, i),
                                        instance.arg1(j, i), instance.arg2(j, i), ncomp)
                            End If
                            For k As Integer = 0 To ncomp - 1
                                m(j * instance.n + i, k) = m2(k)
                                v(j * instance.n + i, k) = v2(k)
                                p(j * instance.n + i, k) = p2(k)
                            Next
                        Next
                    Next

                    Dim expectation, variance As Double

                    busyForm.Label1.Text = "Status: Calculating expectation and variance using mixture models."
                    busyForm.Refresh()
                    busyForm.Refresh()
                    ' Job shop routing needs both jseq and mseq, each passed through its first
                    ' element.
                    call_mix_js_makespan_wrapper2(expectation, variance, instance.n, instance.m, instance.jseq(0, 0), instance.mseq(0, 0), m(0, 0), v(0, 0), p(0, 0), ncomp, nmax)
                    ' An expectation and a variance that both equal -1 are read as a deadlock. The
                    ' busy form is closed here because Exit Sub skips the Close after the Try.
                    If expectation = -1 And variance = -1 Then
                        MsgBox("Deadlock detected. Please adjust sequencing and routing.")
                        busyForm.Close()
                        Exit Sub
                    End If
                    MarkNumber()
                    instance.outputMixtureResults(Me, expectation, variance, ncomp)
                Catch ex As Exception
                    Console.WriteLine(ex.Message & "\n" & ex.StackTrace)
                    MsgBox(ex.Message)
                End Try
                busyForm.Close()
            End If

        End If

    End Sub
    Private Sub JSsimButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JSsimButton.Click
        If Not JS_FinishEdit() Then Exit Sub
        JS_Populate()
        Dim instance As New JobShopData
        If instance.readData(Me) = False Then
            MsgBox("Input data is incomplete.")
            Exit Sub
        End If
        ' As in the mixture run, missing distributions count as zero processing time once confirmed.
        If instance.allDist = False Then
            If MsgBox("Some processing time distributions are not specified." & vbCrLf & " Please confirm to assume zero processing time.", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then Exit Sub
        End If

        ' Repetitions default to 10000. The empirical rows are collected machine by machine, as in
        ' the flow shop simulation.
        Dim displayDialog As New ValueDialog("Simulation", "Number of Repetitions", 10000)
        If displayDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim rep As Integer = displayDialog.value
            Dim idL As New List(Of Double)
            Dim valueL As New List(Of Double)
            Dim probL As New List(Of Double)
            For j As Integer = 0 To instance.m - 1
                For i As Integer = 0 To instance.n - 1
                    If instance.dist(j, i) = distributionid.Empirical Then
                        Dim rows() As DataRow = Me.DataSet1.EmpiricalDistributionTable.Select("ID=" & instance.id(j, i).ToString, "Value ASC")
                        For Each row As DataRow In rows
                            idL.Add(row("ID"))
                            valueL.Add(row("Value"))
                            probL.Add(row("Probability"))
                        Next
                    End If
                Next
            Next
            Dim numDist As Integer = idL.Count
            ' One spare, zeroed row keeps dist(0, 0) valid when no operation is empirical.
            Dim dist(numDist, 2) As Double
            For i As Integer = 0 To numDist - 1
                dist(i, 0) = idL(i)
                dist(i, 1) = valueL(i)
                dist(i, 2) = probL(i)
            Next

            Try
                Dim expectation, variance As Double
                ' The arguments match the job shop mixture call, with per-operation distribution
                ' arrays in place of m, v and p.
                call_sim_js_makespan_wrapper2(expectation, variance, instance.n, instance.m, instance.jseq(0, 0), instance.mseq(0, 0),
                    rep, instance.dist(0, 0), instance.arg1(0, 0), instance.arg2(0, 0), instance.id(0, 0), dist(0, 0), numDist)
                ' The same -1 and -1 pair signals a deadlock here. The handler leaves before
                ' MarkNumber, and no results are written.
                If expectation = -1 And variance = -1 Then
                    MsgBox("Deadlock detected. Please adjust sequencing and routing.")
                    Exit Sub
                End If
                MarkNumber()
                ' Results reach the form only when the simulation returns normally and no deadlock
                ' was reported.
                instance.outputSimulationResults(Me, expectation, variance, rep)
            Catch ex As Exception
                Console.WriteLine(ex.Message & "\n" & ex.StackTrace)
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
#End Region

End Class
