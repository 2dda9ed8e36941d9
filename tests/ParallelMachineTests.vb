''' <summary>
''' Parallel machine evaluation is driven through the form. ThreeJobs sets two machines and adds
''' three jobs with moments and matching Normal distributions. Assign also writes each job's machine
''' into the grid, which fills the per-machine sequences. The tests check total completion time
''' before and after reordering, makespan agreement across the normal, mixed and simulation
''' approaches, the distribution dialog, and the message when no machines were set up.
''' </summary>
Public Class ParallelMachineTests

    ' Two machines and the jobs J1 (mean 3, variance 1), J2 (5, 1), J3 (4, 2), with Normal
    ' distributions of the same moments.
    Private Shared Sub ThreeJobs(ByVal d As Driver)
        ' The machine count has to be set up before jobs can be assigned to Machine 1 and Machine
        ' 2.
        d.form.PM_NumOfMach.Text = "2"
        d.Click(d.form.SetupPM)
        ' The table values are name, mean, variance, an empty assignment and the distribution;
        ' 1.41421356 is √2.
        d.form.DataSet1.ParallelMachine.Rows.Add("J1", 3, 1, DBNull.Value, "Normal(3,1)")
        d.form.DataSet1.ParallelMachine.Rows.Add("J2", 5, 1, DBNull.Value, "Normal(5,1)")
        d.form.DataSet1.ParallelMachine.Rows.Add("J3", 4, 2, DBNull.Value, "Normal(4,1.41421356)")
    End Sub

    ' Assigns J1, J2 to Machine 1 and J3 to Machine 2, as a user does in the Assignment column.
    Public Shared Sub Assign(ByVal d As Driver)
        ThreeJobs(d)
        Dim jobs As DataGridView = d.form.PM_JobsView
        jobs.Focus()
        For Each pair As String() In {New String() {"0", "Machine 1"}, New String() {"1", "Machine 1"}, New String() {"2", "Machine 2"}}
            ' Grid column 4 is the Assignment column, written through the grid rather than the
            ' table, as a user would.
            jobs.Rows(CInt(pair(0))).Cells(4).Value = pair(1)
        Next
    End Sub

    Private Shared Function Sequences(ByVal d As Driver) As String
        ' Each sequence row becomes machine,job,job,…, with an empty field for every unused slot.
        Return String.Join(";", d.form.DataSet1.PMSequences.Rows.Cast(Of DataRow).Select(Function(r) String.Join(",", r.ItemArray)))
    End Function

    <Fact>
    Public Sub AssignmentFillsSequencesAndReorderChangesTotalCompletionTime()
        Driver.Run("Parallel Machine", "Total Completion Time",
                   Sub(d)
                       Assign(d)
                       Assert.Equal("Machine 1,J1,J2,;Machine 2,J3,,", Sequences(d))
                       d.Click(d.form.PMnormButton)
                       ' Machine 1 completes J1 at 3 and J2 at 8, and Machine 2 completes J3 at 4,
                       ' so TCT is 15; the sum is 2·X1 + X2 + X3 with variance 4·1 + 1 + 2 = 7.
                       Assert.Equal(New Double() {15, 7}, d.Last())
                       d.form.PM_SequencesView.CurrentCell = d.form.PM_SequencesView.Rows(0).Cells(0)
                       d.Click(d.form.PM_ReorderButton)
                       d.form.ParallelMachineSequenceView.Rows(1).Cells(0).Value = 1
                       d.Click(d.form.PM_UpdateButton)
                       Assert.Equal("Machine 1,J2,J1,;Machine 2,J3,,", Sequences(d))
                       d.Click(d.form.PMnormButton)
                       ' With J2 first, the completions are 5, 8 and 4, summing to 17; 2·X2 + X1 +
                       ' X3 again has variance 4 + 1 + 2 = 7.
                       Assert.Equal(New Double() {17, 7}, d.Last())
                       ' With no current machine row Reorder does nothing; a reorder begun in the job
                       ' shop writes back the one still open here.
                       d.form.PM_SequencesView.CurrentCell = Nothing
                       d.Click(d.form.PM_ReorderButton)
                       ' The grid and the Reorder button stay enabled, showing that no reorder
                       ' began.
                       Assert.True(d.form.PM_JobsView.Enabled And d.form.PM_ReorderButton.Enabled)
                       d.form.PM_SequencesView.CurrentCell = d.form.PM_SequencesView.Rows(0).Cells(0)
                       d.Click(d.form.PM_ReorderButton)
                       d.form.ParallelMachineSequenceView.Rows(1).Cells(0).Value = 1
                       d.form.TabControl1.SelectedTab = d.form.TabPage6
                       JobShopTests.Shop(d, {"J1", "J2"}, {"J2", "J1"}, {"M1", "M2"}, {"M2", "M1"})
                       d.form.JS_JobSequencesView.CurrentCell = d.form.JS_JobSequencesView.Rows(1).Cells(0)
                       d.Click(d.form.JS_ReorderButton)
                       d.form.TabControl1.SelectedTab = d.form.TabPage2
                       d.Click(d.form.PM_UpdateButton)
                       ' Although the open reorder had moved J2 to the front, Update after the job
                       ' shop reorder leaves Machine 1 as J1, J2, and the job shop's M2 row keeps
                       ' J2, J1.
                       Assert.Equal("Machine 1,J1,J2,;Machine 2,J3,,", Sequences(d))
                       Assert.Equal(New Object() {"M2", "J2", "J1"}, d.form.DataSet1.JobShopSequences.Rows(1).ItemArray.Take(3).ToArray())
                   End Sub)
    End Sub

    <Fact>
    Public Sub MakespanAgreesAcrossTheThreeApproaches()
        Driver.Run("Parallel Machine", "Makespan",
                   Sub(d)
                       Assign(d)
                       d.Click(d.form.PMnormButton)
                       d.Expect(Of ScEvaM2.ValueDialog)(Sub(f) f.OK_Button.PerformClick())
                       d.Click(d.form.PMmixButton)
                       d.Expect(Of ScEvaM2.ValueDialog)(Sub(f) f.OK_Button.PerformClick())
                       d.Click(d.form.PMsimButton)
                       Dim r As List(Of Double()) = d.Results()
                       Assert.Equal(3, r.Count)
                       ' Machine 1 totals 8 with variance 2 and Machine 2 totals 4 with variance
                       ' 2, so the makespan mean is just above 8.
                       Assert.InRange(r(0)(0), 8.0, 8.5)
                       For Each other As Double() In {r(1), r(2)}
                           Assert.InRange(other(0) / r(0)(0), 0.97, 1.03)
                           ' Variances must agree within 10 % here, tighter than in the flow and
                           ' job shop tests.
                           Assert.InRange(other(1) / r(0)(1), 0.9, 1.1)
                       Next
                   End Sub)
    End Sub

    <Fact>
    Public Sub DistributionDoubleClickWritesMeanAndVariance()
        Driver.Run("Parallel Machine", "Makespan",
                   Sub(d)
                       ThreeJobs(d)
                       d.Expect(Of ScEvaM2.DistributionDialog)(Sub(f)
                                                                   f.arg1TextBox.Text = "4"
                                                                   f.SelectDistribution.Text = "Exponential"
                                                                   f.OK_Button.PerformClick()
                                                               End Sub)
                       d.Expect(Of ScEvaM2.VerifyUpdateDialog)(Sub(f) f.Yes_Button.PerformClick())
                       ' Column 3 of the grid is J1's distribution cell; Exponential(4) gives mean
                       ' 4 and variance 16.
                       d.DoubleClick(d.form.PM_JobsView, 3, 0)
                       Dim row As DataRow = d.form.DataSet1.ParallelMachine.Rows(0)
                       Assert.Equal("Exponential(4)", row("Distribution"))
                       Assert.Equal(New Object() {4.0, 16.0}, New Object() {row("Mean"), row("Variance")})
                   End Sub)
    End Sub

    <Fact>
    Public Sub NoMachinesIsIncompleteInput()
        Driver.Run("Parallel Machine", "Makespan",
                   Sub(d)
                       ' SetupPM was never pressed, so there are no machines, and the row gives
                       ' only name, mean and variance.
                       d.form.DataSet1.ParallelMachine.Rows.Add("J1", 3, 1)
                       d.Click(d.form.PMnormButton)
                       Assert.Equal(New String() {"Input data is incomplete."}, d.messages)
                       Assert.Empty(d.Results())
                   End Sub)
    End Sub

End Class
