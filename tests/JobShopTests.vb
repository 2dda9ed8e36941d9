''' <summary>
''' Job shop evaluation is driven through the form. The shared Shop helper, also used by the other
''' test classes, types each machine's job sequence and each job's routing, populates the tables and
''' gives every operation the same Normal time. Approaches runs the normal, mixed and simulation
''' approaches in order, so Results holds their pairs in that order. The tests check agreement, the
''' effect of reordering one machine, deadlock on a cyclic plan, zero time for blank distributions,
''' the distribution dialog and refusal of a routing to an unknown machine.
''' </summary>
Public Class JobShopTests

    ' Machines M1, M2 with their sequences and jobs J1, J2 with their routings, typed into the two
    ' grids on their tabs; then <<< builds the tables, where every operation gets mean 2, variance 0.1 and the
    ' Normal distribution of those moments.
    Public Shared Sub Shop(ByVal d As Driver, ByVal m1 As String(), ByVal m2 As String(), ByVal j1 As String(), ByVal j2 As String())
        Dim data As ScEvaM2.DataSet1 = d.form.DataSet1
        data.JobShopSequences.Rows.Add("M1")
        data.JobShopSequences.Rows.Add("M2")
        d.form.TabControl4.SelectedTab = d.form.JS_RoutingsTabPage
        data.JobShopRoutings.Rows.Add(Nothing, "J1")
        data.JobShopRoutings.Rows.Add(Nothing, "J2")
        d.form.TabControl4.SelectedTab = d.form.JS_SequencesTabPage
        ' Each triple gives a target row, its first column and the names to write: sequences start
        ' at column 1 after the machine name, and routings start at column 2 after the empty first
        ' cell and the job name; m1 = {"J1","J2"} fills M1's columns 1 and 2.
        For Each pair As Object() In {New Object() {data.JobShopSequences.Rows(0), 1, m1}, New Object() {data.JobShopSequences.Rows(1), 1, m2},
                                      New Object() {data.JobShopRoutings.Rows(0), 2, j1}, New Object() {data.JobShopRoutings.Rows(1), 2, j2}}
            For k As Integer = 0 To pair(2).Length - 1
                pair(0)(pair(1) + k) = pair(2)(k)
            Next
        Next
        d.Click(d.form.JS_PopulateButton)
        For j As Integer = 0 To 1
            For i As Integer = 1 To 2
                ' Both operations of both rows get mean 2 and variance 0.1; 0.316227766 is √0.1.
                data.JobShopMean.Rows(j)(i) = 2
                data.JobShopVariance.Rows(j)(i) = 0.1
                data.JobShopDistribution.Rows(j)(i) = "Normal(2,0.316227766)"
            Next
        Next
    End Sub

    Private Shared Sub Approaches(ByVal d As Driver)
        d.Click(d.form.JSnormButton)
        d.Expect(Of ScEvaM2.ValueDialog)(Sub(f) f.OK_Button.PerformClick())
        d.Expect(Of ScEvaM2.ValueDialog)(Sub(f) f.OK_Button.PerformClick())
        d.Click(d.form.JSmixButton)
        ' The normal approximation takes the two last completions, which share their starts, as
        ' independent: its variance is 19 % below the true one, so the simulation runs long
        ' enough to stay within 20 %.
        d.Expect(Of ScEvaM2.ValueDialog)(Sub(f)
                                             ' The simulation gets 100000 as its value instead of
                                             ' the default.
                                             f.NumericUpDown1.Value = 100000
                                             f.OK_Button.PerformClick()
                                         End Sub)
        d.Click(d.form.JSsimButton)
    End Sub

    <Fact>
    Public Sub ThreeApproachesAgreeAndReorderingM2LengthensTheMakespan()
        Driver.Run("Job Shop", "Makespan",
                   Sub(d)
                       ' With every operation taking 2, J1 runs on M1 and J2 on M2 from 0 to 2,
                       ' then they swap from 2 to 4, so the makespan is 4; taking the maximum of
                       ' random completions pushes the mean slightly above 4, hence 4.0 to 4.6.
                       Shop(d, {"J1", "J2"}, {"J2", "J1"}, {"M1", "M2"}, {"M2", "M1"})
                       Approaches(d)
                       Dim r As List(Of Double()) = d.Results()
                       Assert.Equal(3, r.Count)
                       Assert.InRange(r(0)(0), 4.0, 4.6)
                       For Each other As Double() In {r(1), r(2)}
                           Assert.InRange(other(0) / r(0)(0), 0.97, 1.03)
                           Assert.InRange(other(1) / r(0)(1), 0.8, 1.2)
                       Next
                       ' Selecting M2's row picks the machine whose sequence is reordered.
                       d.form.JS_JobSequencesView.CurrentCell = d.form.JS_JobSequencesView.Rows(1).Cells(0)
                       d.Click(d.form.JS_ReorderButton)
                       d.form.JS_SequenceView.Rows(1).Cells(0).Value = 1
                       d.Click(d.form.JS_UpdateButton)
                       Assert.Equal("J1", d.form.DataSet1.JobShopSequences.Rows(1)(1))
                       d.Click(d.form.JSnormButton)
                       ' With M2 serving J1 first, J2 waits: J1 ends on M2 at 4, J2 runs on M2
                       ' from 4 to 6 and on M1 from 6 to 8.
                       Assert.InRange(d.Last()(0), 7.9, 8.5)
                       Assert.Contains("[ M2: J1 -> J2 ]", d.form.OutputBox.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub CycleIsReportedAsDeadlockByEveryApproach()
        Driver.Run("Job Shop", "Makespan",
                   Sub(d)
                       ' M1 waits for J2, which must first visit M2, and M2 waits for J1, which
                       ' must first visit M1, so neither can start; each of the three approaches
                       ' reports it.
                       Shop(d, {"J2", "J1"}, {"J1", "J2"}, {"M1", "M2"}, {"M2", "M1"})
                       Approaches(d)
                       Assert.Equal(Enumerable.Repeat("Deadlock detected. Please adjust sequencing and routing.", 3), d.messages)
                       Assert.Empty(d.Results())
                   End Sub)
    End Sub

    <Fact>
    Public Sub MissingDistributionsCountAsZeroTime()
        Driver.Run("Job Shop", "Makespan",
                   Sub(d)
                       ' J2 has no routing, and both machines serve only J1, routed M1 then M2.
                       Shop(d, {"J1"}, {"J1"}, {"M1", "M2"}, {})
                       ' This blank cell leaves one of J1's two operations without a distribution;
                       ' taken as zero time, J1 then takes about 2 instead of 4.
                       d.form.DataSet1.JobShopDistribution.Rows(1)(1) = ""
                       ' The value dialog is answered before the simulation, which also shows the
                       ' zero-time message.
                       d.Expect(Of ScEvaM2.ValueDialog)(Sub(f) f.OK_Button.PerformClick())
                       d.Click(d.form.JSsimButton)
                       Assert.Equal(New String() {"Some processing time distributions are not specified." & vbCrLf & " Please confirm to assume zero processing time."}, d.messages)
                       Assert.InRange(d.Last()(0), 1.95, 2.05)
                   End Sub)
    End Sub

    <Fact>
    Public Sub DistributionDoubleClickWritesTheMeanAndVarianceTables()
        Driver.Run("Job Shop", "Makespan",
                   Sub(d)
                       Shop(d, {"J1", "J2"}, {"J2", "J1"}, {"M1", "M2"}, {"M2", "M1"})
                       d.Expect(Of ScEvaM2.DistributionDialog)(Sub(f)
                                                                   f.arg1TextBox.Text = "3"
                                                                   f.SelectDistribution.Text = "Exponential"
                                                                   f.OK_Button.PerformClick()
                                                               End Sub)
                       d.Expect(Of ScEvaM2.VerifyUpdateDialog)(Sub(f) f.Yes_Button.PerformClick())
                       d.DoubleClick(d.form.JobShopDistributionView, 2, 0)
                       Assert.Equal("Exponential(3)", d.form.DataSet1.JobShopDistribution.Rows(0)(2))
                       ' Exponential(3) is read with 3 as the mean, giving variance 3² = 9.
                       Assert.Equal(New Object() {3.0, 9.0}, New Object() {d.form.DataSet1.JobShopMean.Rows(0)(2), d.form.DataSet1.JobShopVariance.Rows(0)(2)})
                   End Sub)
    End Sub

    <Fact>
    Public Sub RoutingThroughAnUnknownMachineIsRefused()
        Driver.Run("Job Shop", "Makespan",
                   Sub(d)
                       ' J1 is routed through M3, which has no sequence row, and the normal
                       ' approach refuses the input without a result.
                       Shop(d, {"J1", "J2"}, {"J2", "J1"}, {"M1", "M3"}, {"M2", "M1"})
                       d.Click(d.form.JSnormButton)
                       Assert.Equal(New String() {"Input data is incomplete or invalid."}, d.messages)
                       Assert.Empty(d.Results())
                   End Sub)
    End Sub

End Class
