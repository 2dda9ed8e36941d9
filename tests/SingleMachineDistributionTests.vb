''' <summary>
''' Exercises the single-machine evaluations that read each job's distribution text: normal
''' approximation, mixture and simulation. Each test gives Driver.Run a machine configuration, a
''' measure, a delegate that fills the SingleMachine table, and a body that clicks form buttons. A
''' dialog that a click opens is answered by a handler registered with Expect before that click, in
''' the order the dialogs appear. Results holds one array per finished evaluation, and messages
''' holds the texts of the message boxes shown.
''' </summary>
Public Class SingleMachineDistributionTests

    ''' <summary>
    ''' Columns are position, name, mean, variance, weight, due date, an empty seventh column and
    ''' the distribution text; B's variance 0.49 is the square of the 0.7 in its text.
    ''' </summary>
    Private Shared Sub NormalJobs(ByVal form As ScEvaM2.Form1)
        form.DataSet1.SingleMachine.Rows.Add(1, "A", 4, 1, 1, 5, DBNull.Value, "Normal(4,1)")
        form.DataSet1.SingleMachine.Rows.Add(2, "B", 2, 0.49, 1, 4, DBNull.Value, "Normal(2,0.7)")
        form.DataSet1.SingleMachine.Rows.Add(3, "C", 3, 1, 1, 9, DBNull.Value, "Normal(3,1)")
    End Sub

    ''' <summary>
    ''' Queues an OK press for the next ValueDialog, so the following click runs with whatever value
    ''' that dialog already holds.
    ''' </summary>
    Private Shared Sub Accept(ByVal d As Driver)
        d.Expect(Of ScEvaM2.ValueDialog)(Sub(f) f.OK_Button.PerformClick())
    End Sub

    <Fact>
    Public Sub MixtureAndSimulationAgreeWithNormalApproximation()
        ' Normal, mixture and simulation run in that order, so Results lists them at indices 0, 1
        ' and 2, and index 0 is the reference.
        Driver.Run("Single Machine", "TT (Total Tardiness)", AddressOf NormalJobs,
                   Sub(d)
                       d.Click(d.form.SMnormButton)
                       Accept(d)
                       d.Click(d.form.SMmixButton)
                       Assert.Contains("with [ 5 ]-component mixtures", d.form.OutputBox.Text)
                       Accept(d)
                       d.Click(d.form.SMsimButton)
                       Assert.Contains("with [ 10000 ] repetitions", d.form.OutputBox.Text)
                       Dim r As List(Of Double()) = d.Results()
                       Assert.Equal(3, r.Count)
                       For Each other As Double() In {r(1), r(2)}
                           ' Expectations must lie within 3% and variances within 10% of the
                           ' normal result; a normal expectation of 10 admits 9.7 to 10.3.
                           Assert.InRange(other(0) / r(0)(0), 0.97, 1.03)
                           Assert.InRange(other(1) / r(0)(1), 0.9, 1.1)
                       Next
                   End Sub)
    End Sub

    <Fact>
    Public Sub CancelledValueDialogComputesNothing()
        Driver.Run("Single Machine", "MaxL (Maximum Lateness)", AddressOf NormalJobs,
                   Sub(d)
                       ' This handler answers the dialog opened by the mixture click, and the next
                       ' one answers the dialog opened by the simulation click; cancelling either
                       ' leaves no result.
                       d.Expect(Of ScEvaM2.ValueDialog)(Sub(f) f.Cancel_Button.PerformClick())
                       d.Click(d.form.SMmixButton)
                       d.Expect(Of ScEvaM2.ValueDialog)(Sub(f) f.Cancel_Button.PerformClick())
                       d.Click(d.form.SMsimButton)
                       Assert.Empty(d.Results())
                   End Sub)
    End Sub

    <Fact>
    Public Sub JobWithoutDistributionIsRefused()
        ' The row ends at the due date, so it has no distribution text; mixture and simulation
        ' each refuse with the same message.
        Driver.Run("Single Machine", "TNTJ (Total Number of Tardy Jobs)",
                   Sub(f) f.DataSet1.SingleMachine.Rows.Add(1, "A", 4, 1, 1, 5),
                   Sub(d)
                       d.Click(d.form.SMmixButton)
                       d.Click(d.form.SMsimButton)
                       Assert.Equal(New String() {"Please specify processing time distributions.", "Please specify processing time distributions."}, d.messages)
                       Assert.Empty(d.Results())
                   End Sub)
    End Sub

    ' Job A is Exponential(2); job B gets an empirical distribution of the values 1, 2, 3, typed
    ' into the empirical editor of the distribution dialog's Empirical choice.
    <Fact>
    Public Sub ExponentialAndEmpiricalJobsFollowTheirArguments()
        Driver.Run("Single Machine", "TWT (Total Weighted Tardiness)",
                   Sub(f)
                       f.DataSet1.SingleMachine.Rows.Add(1, "A", 2, 4, 1, 2, DBNull.Value, "Exponential(2)")
                       f.DataSet1.SingleMachine.Rows.Add(2, "B", 0, 0, 2, 3)
                   End Sub,
                   Sub(d)
                       Dim description As String = ""
                       ' EditButton opens the EmpiricalDistributionDialog handled next, so the
                       ' description read after it already reflects the typed values.
                       d.Expect(Of ScEvaM2.DistributionDialog)(Sub(f)
                                                                   f.SelectDistribution.Text = "Empirical"
                                                                   f.EditButton.PerformClick()
                                                                   description = f.distributionTextBox.Text
                                                                   f.OK_Button.PerformClick()
                                                               End Sub)
                       d.Expect(Of ScEvaM2.EmpiricalDistributionDialog)(Sub(f)
                                                                            Driver.TypeRow(f.DataGridView1, "1", "0.2")
                                                                            Driver.TypeRow(f.DataGridView1, "2", "0.5")
                                                                            Driver.TypeRow(f.DataGridView1, "3", "1")
                                                                            ' Moving to row 3, the "*" row, ends the third typed
                                                                            ' row so that it is kept before OK.
                                                                            f.DataGridView1.CurrentCell = f.DataGridView1(0, 3)
                                                                            f.OK_Button.PerformClick()
                                                                        End Sub)
                       d.Expect(Of ScEvaM2.VerifyUpdateDialog)(Sub(f) f.Yes_Button.PerformClick())
                       ' Double-clicking B's distribution cell (column 7, row 1) opens the
                       ' distribution dialog and sets off the three handlers queued above.
                       d.DoubleClick(d.form.SingleMachineDataView, 7, 1)
                       ' The second column is cumulative, giving probabilities 0.2, 0.3 and 0.5:
                       ' the mean is 0.2 + 0.6 + 1.5 = 2.3, and E[X²] = 5.9 minus 2.3² = 5.29
                       ' gives 0.61.
                       Assert.Equal("Empirical(1)" & vbNewLine & "Mean =  2.3" & vbNewLine & "Variance =  .61", description)
                       Assert.Equal(3, d.form.DataSet1.EmpiricalDistributionTable.Rows.Count)

                       ' Returns the mixture expectation first and the simulation expectation
                       ' second; each call rereads the current table.
                       Dim evaluate As Func(Of Double()) = Function()
                                                               Accept(d)
                                                               d.Click(d.form.SMmixButton)
                                                               Dim mixture As Double() = d.Last()
                                                               Accept(d)
                                                               d.Click(d.form.SMsimButton)
                                                               Return New Double() {mixture(0), d.Last()(0)}
                                                           End Function
                       Dim before As Double() = evaluate()
                       Assert.InRange(before(0) / before(1), 0.9, 1.1)
                       d.form.DataSet1.SingleMachine.Rows(0)("Distribution") = "Exponential(3)"
                       Dim exponential As Double() = evaluate()
                       Assert.True(exponential(0) > before(0) And exponential(1) > before(1))
                       ' Row 2 holds the value 3, and making it 5 raises B's mean to 0.2 + 0.6 +
                       ' 2.5 = 3.3, so both expectations must rise again.
                       d.form.DataSet1.EmpiricalDistributionTable.Rows(2)("Value") = 5
                       Dim empirical As Double() = evaluate()
                       Assert.True(empirical(0) > exponential(0) And empirical(1) > exponential(1))
                   End Sub)
    End Sub

End Class
