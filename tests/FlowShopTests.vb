''' <summary>
''' Flow shop evaluation is driven through the form: Shop returns a setup action that Driver.Run
''' applies first, adding machines and jobs numbered from 1 in list order. Fill then presses
''' populate and writes, for each machine row and job column, a mean, a variance and the Normal
''' distribution with those moments. Approaches runs the normal, mixed and simulation approaches in
''' that order and accepts their value dialogs as they stand, so Results holds one mean and variance
''' pair per approach, in that order. Each test then checks these pairs, the routing output, column
''' headers, reordering or the message for incomplete input.
''' </summary>
Public Class FlowShopTests

    ' Machines and jobs as a user lists them, each at the position of its place in the list.
    Private Shared Function Shop(ByVal machines As String(), ByVal jobs As String()) As Action(Of ScEvaM2.Form1)
        ' The action runs on the form before the test body; the index stored is the position in
        ' the list plus one.
        Return Sub(f)
                   For k As Integer = 0 To machines.Length - 1
                       f.DataSet1.FlowShopMachines.Rows.Add(k + 1, machines(k))
                   Next
                   For k As Integer = 0 To jobs.Length - 1
                       f.DataSet1.FlowShopJobs.Rows.Add(k + 1, jobs(k))
                   Next
               End Sub
    End Function

    ' Builds the tables with <<< and fills the row of each machine in the job's column: means, variances and Normal
    ' distributions of the same moments, one value a job.
    Private Shared Sub Fill(ByVal d As Driver, ByVal means As Double(,), ByVal variances As Double(,))
        d.Click(d.form.FS_PopulateButton)
        ' j walks the machine rows (first dimension) and i walks the jobs (second dimension).
        For j As Integer = 0 To means.GetLength(0) - 1
            For i As Integer = 0 To means.GetLength(1) - 1
                ' Str puts a leading space before a non-negative number, so job index 1 names the
                ' column "Job 1".
                Dim column As String = "Job" & Str(d.form.DataSet1.FlowShopJobs.Rows(i)("JobIndex"))
                d.form.DataSet1.FlowShopMean.Rows(j)(column) = means(j, i)
                d.form.DataSet1.FlowShopVariance.Rows(j)(column) = variances(j, i)
                ' The second Normal argument is the square root of the variance; variance 0.2
                ' gives about 0.447.
                d.form.DataSet1.FlowShopDistribution.Rows(j)(column) = "Normal(" & means(j, i) & "," & Math.Sqrt(variances(j, i)) & ")"
            Next
        Next
    End Sub

    Private Shared Sub Approaches(ByVal d As Driver)
        d.Click(d.form.FSnormButton)
        d.Expect(Of ScEvaM2.ValueDialog)(Sub(f) f.OK_Button.PerformClick())
        d.Expect(Of ScEvaM2.ValueDialog)(Sub(f) f.OK_Button.PerformClick())
        d.Click(d.form.FSmixButton)
        d.Expect(Of ScEvaM2.ValueDialog)(Sub(f) f.OK_Button.PerformClick())
        d.Click(d.form.FSsimButton)
    End Sub

    <Fact>
    Public Sub OneMachineMakespanIsTheSumByEveryApproach()
        Driver.Run("Flow Shop", "Makespan", Shop({"M1"}, {"J1", "J2", "J3"}),
                   Sub(d)
                       Fill(d, {{2, 3, 4}}, {{1, 1, 1}})
                       Approaches(d)
                       Dim r As List(Of Double()) = d.Results()
                       ' On one machine the makespan is the sum: mean 2+3+4 = 9 and variance 1+1+1
                       ' = 3, exact for the normal and mixed approaches.
                       Assert.Equal(New Double() {9, 3}, r(0))
                       Assert.Equal(New Double() {9, 3}, r(1))
                       ' The simulation is allowed 3 % either way.
                       Assert.InRange(r(2)(0), 9 * 0.97, 9 * 1.03)
                       Assert.InRange(r(2)(1), 3 * 0.97, 3 * 1.03)
                       Assert.Contains("Job routing:          " & vbTab & "[ M1 ]", d.form.OutputBox.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub TwoMachinesAgreeAcrossTheThreeApproaches()
        Driver.Run("Flow Shop", "Makespan", Shop({"M1", "M2"}, {"J1", "J2", "J3"}),
                   Sub(d)
                       Fill(d, {{2, 3, 4}, {3, 2, 2}}, {{0.2, 0.3, 0.4}, {0.3, 0.2, 0.2}})
                       Approaches(d)
                       Dim r As List(Of Double()) = d.Results()
                       Assert.Equal(3, r.Count)
                       For Each other As Double() In {r(1), r(2)}
                           ' Each other approach must match the normal approach's mean within 3 %
                           ' and its variance within 20 %.
                           Assert.InRange(other(0) / r(0)(0), 0.97, 1.03)
                           Assert.InRange(other(1) / r(0)(1), 0.8, 1.2)
                       Next
                   End Sub)
    End Sub

    ' J1 takes 5 on M1 and 1 on M2, J2 the reverse: J1 first gives 11, J2 first gives 7.
    <Fact>
    Public Sub ReorderingTheJobsChangesTheMakespan()
        Driver.Run("Flow Shop", "Makespan", Shop({"M1", "M2"}, {"J1", "J2"}),
                   Sub(d)
                       Fill(d, {{5, 1}, {1, 5}}, {{0, 0}, {0, 0}})
                       d.Click(d.form.FSnormButton)
                       ' J1 first: M1 ends J1 at 5 and J2 at 6, and J2 starts on M2 at 6, so it
                       ' ends at 11; zero variance gives variance 0.
                       Assert.Equal(New Double() {11, 0}, d.Last())
                       d.Click(d.form.FS_ReorderJobButton)
                       ' Setting the second job's position to 1 puts J2 first before Update writes
                       ' the order.
                       d.form.FlowShopSeqenceView.Rows(1).Cells(0).Value = 1
                       d.Click(d.form.FS_UpdateButton)
                       d.Click(d.form.FSnormButton)
                       Assert.Equal(New Double() {7, 0}, d.Last())
                       Assert.Contains("[ J2 -> J1 ]", d.form.OutputBox.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub HeadersFollowJobNamesAndDistributionDoubleClickWritesTheTables()
        Driver.Run("Flow Shop", "Makespan", Shop({"M1", "M2"}, {"J1", "J2"}),
                   Sub(d)
                       d.Click(d.form.FS_PopulateButton)
                       ' Column 0 is the machine column, so columns 1 and 2 are J1 and J2.
                       Assert.Equal("J2", d.form.FlowShopDistributionView.Columns(2).HeaderText)
                       d.form.FlowShopJobView.Rows(1).Cells(1).Value = "Jx"
                       ' Renaming a job changes the headers at once, without populating again.
                       Assert.Equal("Jx", d.form.FlowShopMeanView.Columns(2).HeaderText)
                       d.Expect(Of ScEvaM2.DistributionDialog)(Sub(f)
                                                                   f.arg1TextBox.Text = "1"
                                                                   f.arg2TextBox.Text = "3"
                                                                   f.SelectDistribution.Text = "Uniform"
                                                                   f.OK_Button.PerformClick()
                                                               End Sub)
                       d.Expect(Of ScEvaM2.VerifyUpdateDialog)(Sub(f) f.Yes_Button.PerformClick())
                       ' The double-click on column 2, row 1 opens the dialog for job J2 on
                       ' machine M2.
                       d.DoubleClick(d.form.FlowShopDistributionView, 2, 1)
                       Assert.Equal("Uniform(1,3)", d.form.DataSet1.FlowShopDistribution.Rows(1)(2))
                       ' Uniform(1,3) has mean (1+3)/2 = 2 and variance (3−1)²/12 ≈ 0.333, stored
                       ' rounded to 0.333.
                       Assert.Equal(2.0, d.form.DataSet1.FlowShopMean.Rows(1)(2))
                       Assert.Equal(0.333, d.form.DataSet1.FlowShopVariance.Rows(1)(2))
                       ' Removing J1 drops its column from the grid, leaving the machine column
                       ' and Jx.
                       d.form.FlowShopJobsBindingSource.RemoveAt(0)
                       Assert.Equal({"Machine", "Jx"}, d.form.FlowShopMeanView.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText))
                   End Sub)
    End Sub

    <Fact>
    Public Sub EmptyMeanIsIncompleteInput()
        Driver.Run("Flow Shop", "Makespan", Shop({"M1"}, {"J1", "J2"}),
                   Sub(d)
                       Fill(d, {{2, 3}}, {{1, 1}})
                       ' A DBNull mean stops the normal approach with a message, and no result is
                       ' recorded.
                       d.form.DataSet1.FlowShopMean.Rows(0)(2) = DBNull.Value
                       d.Click(d.form.FSnormButton)
                       Assert.Equal(New String() {"Input data is incomplete."}, d.messages)
                       Assert.Empty(d.Results())
                   End Sub)
    End Sub

End Class
