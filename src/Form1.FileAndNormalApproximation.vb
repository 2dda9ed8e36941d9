' Handles the form's file menu, the choice of performance measure, grid editing of processing-time
' distributions, and the buttons that compute the expectation and variance of a schedule measure
' for single-machine, parallel-machine, flow-shop and job-shop problems. Each compute button
' follows the same path: finish pending grid edits, build a data object that reads its inputs from
' this form, pass its arrays to a calculation routine, then call MarkNumber and hand the two
' results back to the data object for display. DataSet1 is the shared store behind the grids; Save
' writes it to XML, while Open and New clear it and trim its dynamic columns before refilling it.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Greys out the grid columns the selected measure does not use, and enables or disables the
    ''' controls that only apply to some measures.
    ''' </summary>
    Private Sub highlightColumns()

        ' set all columns to white to erase previous highlights
        Dim i As Integer
        For i = 0 To SingleMachineDataView.ColumnCount - 1
            SingleMachineDataView.Columns(i).DefaultCellStyle.BackColor = Color.White
        Next

        Dim newmethod = PerformanceMeasureSelector.Text
        If newmethod.Length = 0 Then Exit Sub
        ' The measure code is the text before the first space, e.g. "TWCT something" gives "TWCT",
        ' which then drives all three Select Case blocks below.
        Dim measure = newmethod.Substring(0, newmethod.IndexOf(" "))

        ' Each case passes disableColumn the columns whose values the matching branch of
        ' SMnormButton_Click never reads, e.g. TCT uses only mean and variance, so Weight, Due and
        ' Lambda are disabled.
        Select Case measure
            Case "TCT"
                Call disableColumn(SingleMachineDataView, "Weight")
                Call disableColumn(SingleMachineDataView, "Due")
                Call disableColumn(SingleMachineDataView, "Lambda")
            Case "TWCT"
                Call disableColumn(SingleMachineDataView, "Due")
                Call disableColumn(SingleMachineDataView, "Lambda")
            Case "TWDCT_Normal"
                Call disableColumn(SingleMachineDataView, "Due")
                Call disableColumn(SingleMachineDataView, "Lambda")
            Case "TWDCT_Exponential"
                Call disableColumn(SingleMachineDataView, "Mean")
                Call disableColumn(SingleMachineDataView, "Variance")
                Call disableColumn(SingleMachineDataView, "Due")
            Case "TT"
                Call disableColumn(SingleMachineDataView, "Weight")
                Call disableColumn(SingleMachineDataView, "Lambda")
            Case "TWT"
                Call disableColumn(SingleMachineDataView, "Lambda")
            Case "TNTJ"
                Call disableColumn(SingleMachineDataView, "Weight")
                Call disableColumn(SingleMachineDataView, "Lambda")
            Case "TWNTJ"
                Call disableColumn(SingleMachineDataView, "Lambda")
            Case "MeanL"
                Call disableColumn(SingleMachineDataView, "Weight")
                Call disableColumn(SingleMachineDataView, "Lambda")
            Case "MaxL"
                Call disableColumn(SingleMachineDataView, "Weight")
                Call disableColumn(SingleMachineDataView, "Lambda")
        End Select

        ' The measures listed here are exactly those SMmixButton_Click has no branch for, so
        ' mixture analysis and simulation are offered only for TT, TWT, TNTJ, TWNTJ and MaxL; the
        ' normal button's icon switches between two resources accordingly.
        Select Case measure
            Case "TCT", "TWCT", "TWDCT_Normal", "TWDCT_Exponential", "MeanL"
                SMmixButton.Enabled = False
                SMsimButton.Enabled = False
                SMnormButton.Image = My.Resources.Analytical
            Case Else
                SMmixButton.Enabled = True
                SMsimButton.Enabled = True
                SMnormButton.Image = My.Resources.Launch
        End Select

        ' Only the two TWDCT measures pass the discount rate data.r to their calculation, so the
        ' box is editable for them alone.
        Select Case measure
            Case "TWDCT_Normal", "TWDCT_Exponential"
                DiscountRateTextBox.Enabled = True
            Case Else
                DiscountRateTextBox.Enabled = False
        End Select

    End Sub

    Private Sub PerformanceMeasureSelector_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PerformanceMeasureSelector.TextChanged

        highlightColumns()

    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            ' WriteSchema stores the table schema in the file alongside the rows, so a later open
            ' can rebuild the tables from the file alone.
            DataSet1.WriteXml(SaveFileDialog1.FileName, XmlWriteMode.WriteSchema)
            OutputBox.Text &= ">>Save to file " & vbTab & SaveFileDialog1.FileName & vbCrLf
        End If
    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        ' The data are cleared as openProcedure clears them, then the problem is configured anew.
        Call DataSet1.Clear()
        ' Removing the extra columns before configureProblem keeps the column layout of the
        ' previous problem from carrying over into the new one.
        Call deleteExtraColumns()
        Call configureProblem()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        MsgBox(My.Application.Info.Title & " " & My.Application.Info.Version.ToString)
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub SMnormButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SMnormButton.Click
        ' A failed edit commit stops the calculation before any input is read.
        If SM_FinishEdit() = False Then Exit Sub

        ' Create data object
        Dim data As New SingleMachineData
        ' readData fills the data object from this form; on False nothing is calculated.
        If data.readData(Me) = False Then
            MsgBox("Input data is incomplete.")
            Exit Sub
        End If

        ' Both results start at 0, so a measure with no matching case below passes zeros to the
        ' output.
        Dim expectation As Double, variance As Double
        Try

            ' single machine
            Select Case data.measure
                Case "TCT"
                    Call call_totalct(expectation, variance, data.n, data.seq(0), data.mu(0), data.sigma2(0))
                Case "TWCT"
                    Call call_totalwct(expectation, variance, data.n, data.seq(0), data.mu(0), _
                        data.sigma2(0), data.weight(0))
                Case "TWDCT_Normal"
                    Call call_totalwdct_nor(expectation, variance, data.n, data.seq(0), data.mu(0), _
                        data.sigma2(0), data.weight(0), data.r)
                Case "TWDCT_Exponential"
                    Call call_totalwdct_exp(expectation, variance, _
                        data.n, data.seq(0), data.lambda(0), data.weight(0), data.r)
                Case "TT"
                    Call call_totaltardiness(expectation, variance, _
                        data.n, data.seq(0), data.mu(0), data.sigma2(0), data.due(0))
                Case "TWT"
                    Call call_totalweightedtardiness(expectation, variance, _
                        data.n, data.seq(0), data.mu(0), data.sigma2(0), data.weight(0), data.due(0))
                Case "TNTJ"
                    Call call_totaltardyjobs(expectation, variance, _
                        data.n, data.seq(0), data.mu(0), data.sigma2(0), data.due(0))
                Case "TWNTJ"
                    Call call_totalweightedtardyjobs(expectation, variance, _
                        data.n, data.seq(0), data.mu(0), data.sigma2(0), data.weight(0), data.due(0))
                Case "MeanL"
                    Call call_meanl(expectation, variance, _
                        data.n, data.seq(0), data.mu(0), data.sigma2(0), data.due(0))
                Case "MaxL"
                    Call call_maxl(expectation, variance, _
                        data.n, data.seq(0), data.mu(0), data.sigma2(0), data.due(0))
            End Select

            ' MarkNumber runs only after a calculation has finished without an exception, and
            ' before the results are shown.
            Call MarkNumber()

            data.outputNormalResults(Me, expectation, variance)

        Catch ex As System.Exception
            ' Calculation errors go to the console and to the user, and no result is shown.
            Console.WriteLine(ex.Message & "\n" & ex.StackTrace)
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Opens the distribution dialog for a double-clicked Distribution cell and writes the chosen
    ''' distribution, its mean and its variance back into the row; mIndex and vIndex name the
    ''' columns that receive the mean and variance.
    ''' </summary>
    Private Sub inputDistribution(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs, _
    ByVal mIndex As Integer, ByVal vIndex As Integer)
        Dim myGrid As DataGridView = CType(sender, DataGridView)
        ' Commit and end the current edit first so the cell holds the value the user typed before
        ' it is parsed.
        myGrid.CommitEdit(DataGridViewDataErrorContexts.Commit)
        myGrid.EndEdit()
        ' Negative indices mean a header was clicked, and only a column headed "Distribution"
        ' opens the dialog.
        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 AndAlso myGrid.Columns(e.ColumnIndex).HeaderText = "Distribution" Then
            With New DistributionDialog(updateBack)
                .ds1 = DataSet1
                ' An empty cell is parsed as an empty string so the dialog starts with no
                ' distribution.
                If IsDBNull(myGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) Then .Parse("") Else _
                .Parse(myGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)
                If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' The dialog's updateBack setting is kept in the form field so the next dialog
                    ' is created with the same choice.
                    updateBack = .updateBack
                    myGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = .distribution
                    Dim mcell As DataGridViewCell = myGrid.Rows(e.RowIndex).Cells(mIndex)
                    Dim vcell As DataGridViewCell = myGrid.Rows(e.RowIndex).Cells(vIndex)
                    ' When updateBack is False, the mean and variance cells are overwritten only
                    ' after confirmation, and only if they are empty or differ by more than 0.001;
                    ' e.g. a mean cell of 4.0 against a dialog mean of 4.0005 leaves the cells
                    ' unchanged without asking, while 5.0 prompts the user.
                    If updateBack = False Then
                        If IsDBNull(mcell.Value) OrElse Math.Abs(mcell.Value - .mean) > 0.001 OrElse _
                        IsDBNull(vcell.Value) OrElse Math.Abs(vcell.Value - .variance) > 0.001 Then
                            If VerifyUpdateDialog.ShowDialog() = Windows.Forms.DialogResult.Yes Then
                                ' proceed
                            Else
                                Exit Sub
                            End If
                        Else
                            Exit Sub
                        End If
                    End If
                    myGrid.Rows(e.RowIndex).Cells(mIndex).Value = .mean
                    myGrid.Rows(e.RowIndex).Cells(vIndex).Value = .variance
                End If
            End With
        End If
    End Sub

    Private Sub SingleMachineDataView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles SingleMachineDataView.CellDoubleClick
        ' In the single-machine grid, columns 2 and 3 receive the mean and variance derived from
        ' the chosen distribution.
        inputDistribution(sender, e, 2, 3)
    End Sub

    Private Sub PMnormButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PMnormButton.Click
        If PM_FinishEdit() = False Then Exit Sub

        ' Create data object
        Dim data As New ParallelMachineData
        If data.readData(Me) = False Then
            MsgBox("Input data is incomplete.")
            Exit Sub
        End If

        Dim expectation As Double, variance As Double
        Try

            ' parallel machine
            Select Case data.measure
                ' The measure is matched on its full display text here, not on a code before a
                ' space.
                Case "Makespan"
                    Call call_pm_makespan(expectation, variance, data.n, data.m, data.seq(0, 0), data.mu(0), data.sigma2(0))
                Case "Total Completion Time"
                    Call call_pm_totalct(expectation, variance, data.n, data.m, data.seq(0, 0), data.mu(0), data.sigma2(0))
            End Select

            Call MarkNumber()

            data.outputNormalResults(Me, expectation, variance)

        Catch ex As System.Exception
            Console.WriteLine(ex.Message & "\n" & ex.StackTrace)
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub FSnormButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSnormButton.Click
        If FS_FinishEdit() = False Then Exit Sub

        ' FS_PopulateAll runs before readData so the flow-shop data object reads the filled-in
        ' grids.
        Call FS_PopulateAll()

        ' Create data object
        Dim data As New FlowShopData
        If data.readData(Me) = False Then
            MsgBox("Input data is incomplete.")
            Exit Sub
        End If

        Dim expectation As Double, variance As Double
        Try

            ' flowshop
            Call call_fs_makespan(expectation, variance, data.n, data.m, data.seq(0), data.mu(0, 0), data.sigma2(0, 0))

            Call MarkNumber()

            data.outputNormalResults(Me, expectation, variance)

        Catch ex As System.Exception
            Console.WriteLine(ex.Message & "\n" & ex.StackTrace)
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Trims each dynamically widened table back to its fixed leading columns, one for most tables
    ''' and two for JobShopRoutings.
    ''' </summary>
    Private Sub deleteExtraColumns()
        ' Delete extra columns in order not to clutter the view
        Do While (DataSet1.PMSequences.Columns.Count > 1)
            ' Removing index 1 repeatedly works because the remaining columns shift left each
            ' time; a table with 4 columns loses three and keeps only column 0.
            DataSet1.PMSequences.Columns.RemoveAt(1)
        Loop

        Do While (DataSet1.FlowShopMean.Columns.Count > 1)
            DataSet1.FlowShopMean.Columns.RemoveAt(1)
        Loop
        Do While (DataSet1.FlowShopVariance.Columns.Count > 1)
            DataSet1.FlowShopVariance.Columns.RemoveAt(1)
        Loop
        Do While (DataSet1.FlowShopDistribution.Columns.Count > 1)
            DataSet1.FlowShopDistribution.Columns.RemoveAt(1)
        Loop
        Do While (DataSet1.JobShopMean.Columns.Count > 1)
            DataSet1.JobShopMean.Columns.RemoveAt(1)
        Loop
        Do While (DataSet1.JobShopVariance.Columns.Count > 1)
            DataSet1.JobShopVariance.Columns.RemoveAt(1)
        Loop
        Do While (DataSet1.JobShopDistribution.Columns.Count > 1)
            DataSet1.JobShopDistribution.Columns.RemoveAt(1)
        Loop
        Do While (DataSet1.JobShopSequences.Columns.Count > 1)
            DataSet1.JobShopSequences.Columns.RemoveAt(1)
        Loop
        Do While (DataSet1.JobShopRoutings.Columns.Count > 2)
            DataSet1.JobShopRoutings.Columns.RemoveAt(2)
        Loop
    End Sub


    ''' <summary>
    ''' The file is read twice: the first read supplies the data the populate calls work from, then
    ''' the rows are cleared and the file is read again into the tables as they stand after those
    ''' calls.
    ''' </summary>
    Private Sub openProcedure()
        ' Function to open saved data
        Call DataSet1.Clear()
        Call deleteExtraColumns()

        ' Read data from xml file
        Call DataSet1.ReadXml(OpenFileDialog1.FileName, XmlReadMode.InferSchema)

        Call populateFlowShop(DataSet1.FlowShopMean, FlowShopMeanView, GetType(Double), True)
        Call populateFlowShop(DataSet1.FlowShopVariance, FlowShopVarianceView, GetType(Double), True)
        Call populateFlowShop(DataSet1.FlowShopDistribution, FlowShopDistributionView, GetType(String), True)

        Call populateJobShop(DataSet1.JobShopMean, JobShopMeanView, GetType(Double), True)
        Call populateJobShop(DataSet1.JobShopVariance, JobShopVarianceView, GetType(Double), True)
        Call populateJobShop(DataSet1.JobShopDistribution, JobShopDistributionView, GetType(String), True)

        ' AcceptChanges before Clear leaves no pending row changes from the first read when the
        ' rows are removed.
        DataSet1.AcceptChanges()
        DataSet1.Clear()
        DataSet1.ReadXml(OpenFileDialog1.FileName, XmlReadMode.InferSchema)

        ' Forces the parallel-machine sequence view to pick up the reloaded table, whose columns
        ' may have changed.
        PMSequencesBindingSource.ResetBindings(True)
        PM_SequencesView.Refresh()
        JS_JobRoutingsView.Columns(0).Visible = False

    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click


        ' Any failure building the default folder is ignored, and the dialog opens wherever it
        ' would otherwise.
        Try
            OpenFileDialog1.InitialDirectory = System.Environment.CurrentDirectory & "\..\data"
        Catch
        End Try
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

            Call openProcedure()
            OutputBox.Text &= ">>Read from file " & vbTab & OpenFileDialog1.FileName & vbCrLf

        End If

    End Sub

    Private Sub JSnormButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JSnormButton.Click
        If JS_FinishEdit() = False Then Exit Sub

        ' JS_Populate runs before readData so the job-shop data object reads the filled-in grids.
        Call JS_Populate()

        ' Create data object
        Dim data As New JobShopData
        If data.readData(Me) = False Then
            MsgBox("Input data is incomplete or invalid.")
            Exit Sub
        End If

        Dim expectation As Double, variance As Double
        Try

            ' jobshop
            Call call_js_makespan2(expectation, variance, data.n, data.m, data.jseq(0, 0), data.mseq(0, 0), data.mu(0, 0), data.sigma2(0, 0))

            ' A result of -1 for both expectation and variance is treated as a deadlock between
            ' sequencing and routing, and no result is marked or shown.
            If expectation = -1.0 And variance = -1.0 Then
                MsgBox("Deadlock detected. Please adjust sequencing and routing.")
                Exit Sub
            End If

            Call MarkNumber()

            data.outputNormalResults(Me, expectation, variance)

        Catch ex As System.Exception
            ' Job shop errors are shown to the user with their stack trace and source.
            MsgBox(ex.Message & vbCr & ex.StackTrace & vbCr & ex.Source)
            Console.WriteLine(ex.Message & "\n" & ex.StackTrace & "\n" & ex.Source & "\n")
        End Try
    End Sub

    Private Sub SMmixButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SMmixButton.Click
        If SM_FinishEdit() = False Then Exit Sub

        ' Create data object
        Dim data As New SingleMachineData
        If data.readData(Me) = False Then
            MsgBox("Input data is incomplete.")
            Exit Sub
        End If

        ' Mixture analysis needs a distribution for every job, not just a mean and variance.
        If data.allDist = False Then
            MsgBox("Please specify processing time distributions.")
            Exit Sub
        End If

        ' The user chooses how many normal components approximate each job's processing time; 5 is
        ' passed as the dialog's starting value.
        Dim componentDialog As New ValueDialog("Mixture Analysis", "Number of Components", 5)
        If componentDialog.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        Dim nComponents As Integer = componentDialog.value

        ' The busy form is shown and refreshed by hand because the calculation runs on the UI
        ' thread and would otherwise block its painting.
        Dim bf As New BusyForm
        Try
            bf.Label1.Text = "Status: Calculating mixture representation of processing times."
            bf.Show()
            bf.Refresh()

            ' convert single machine distributions to normal mixtures
            Dim mu(0 To (data.n - 1), 0 To (nComponents - 1)) As Double, sigma2(0 To (data.n - 1), 0 To (nComponents - 1)) As Double, _
            p(0 To (data.n - 1), 0 To (nComponents - 1)) As Double
            ' Scratch arrays for one job's components, reused for every job and copied into row i
            ' after each conversion.
            Dim mmu(0 To (nComponents - 1)) As Double, ssigma2(0 To (nComponents - 1)) As Double, pp(0 To (nComponents - 1)) As Double
            For i As Integer = 0 To data.n - 1
                If data.distribution(i) = distributionid.Empirical Then
                    ' Empirical distributions take their support points from the table rows whose
                    ' ID matches the job, sorted by value ascending.
                    Dim empiricalstuff() As System.Data.DataRow = Me.DataSet1.EmpiricalDistributionTable.Select("ID=" & data.id(i).ToString, "Value ASC")
                    Dim ea(0 To empiricalstuff.Length - 1) As Double, pa(0 To empiricalstuff.Length - 1) As Double
                    For jj As Integer = 0 To empiricalstuff.Length - 1
                        ea(jj) = empiricalstuff(jj)("Value")
                        pa(jj) = empiricalstuff(jj)("Probability")
                    Next
                    Call call_getMixtureEmpirical(mmu(0), ssigma2(0), pp(0), nComponents, _
                        empiricalstuff.Length, ea(0), pa(0))
                Else
                    ' Other distributions are converted from their type and two parameters.
                    Call call_getMixture2(mmu(0), ssigma2(0), pp(0), data.distribution(i), _
                        data.arg1(i), data.arg2(i), nComponents)
                End If
                ' E.g. with nComponents = 5, job 2's components land in mu(2, 0) through mu(2, 4),
                ' with matching sigma2 and p entries.
                For j As Integer = 0 To nComponents - 1
                    mu(i, j) = mmu(j)
                    sigma2(i, j) = ssigma2(j)
                    p(i, j) = pp(j)
                Next
            Next

            Dim expectation As Double, variance As Double

            bf.Label1.Text = "Status: Calculating expectation and variance using mixture models."
            bf.Refresh()
            bf.Refresh()

            ' single machine
            Select Case data.measure
                Case "TT"
                    Call call_mix_totaltardiness(expectation, variance, _
                        data.n, data.seq(0), data.due(0), _
                        mu(0, 0), sigma2(0, 0), p(0, 0), nComponents)
                Case "TWT"
                    Call call_mix_totalweightedtardiness(expectation, variance, _
                        data.n, data.seq(0), data.weight(0), data.due(0), _
                        mu(0, 0), sigma2(0, 0), p(0, 0), nComponents)
                Case "TNTJ"
                    Call call_mix_totaltardyjobs(expectation, variance, _
                        data.n, data.seq(0), data.due(0), _
                        mu(0, 0), sigma2(0, 0), p(0, 0), nComponents)
                Case "TWNTJ"
                    Call call_mix_totalweightedtardyjobs(expectation, variance, _
                        data.n, data.seq(0), data.weight(0), data.due(0), _
                        mu(0, 0), sigma2(0, 0), p(0, 0), nComponents)
                Case "MaxL"
                    Call call_mix_maxl(expectation, variance, _
                        data.n, data.seq(0), data.due(0), _
                        mu(0, 0), sigma2(0, 0), p(0, 0), nComponents)
            End Select

            Call MarkNumber()

            data.outputMixtureResults(Me, expectation, variance, nComponents)

        Catch ex As System.Exception
            Console.WriteLine(ex.Message & "\n" & ex.StackTrace)
            MsgBox(ex.Message)
        End Try

        ' Closing after the Try block means the busy form also goes away when an exception was
        ' caught and reported.
        bf.Close()
    End Sub

End Class
