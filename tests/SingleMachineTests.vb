''' <summary>
''' Checks the single-machine normal approximation for every performance measure, and the job grid's
''' editing behaviour around it. Tests either fill the SingleMachine table through a setup delegate
''' or type into SingleMachineDataView. They then click form buttons through Driver and check the
''' last result pair (expectation, then variance) or the collected message texts. A completion time
''' is the sum of the processing times up to that job, so a job's variance weighs in once for itself
''' and for every later job. Jobs flattens the table into one string, so a single assertion covers
''' all rows.
''' </summary>
Public Class SingleMachineTests

    ' Jobs A (mean 4, variance 1, weight 2, due 5), B (2, 0.5, 1, 4), C (3, 1, 3, 9) at positions
    ' 1, 2, 3, with the rates 1/mean that TWDCT_Exponential reads.
    Public Shared Sub ThreeJobs(ByVal form As ScEvaM2.Form1)
        form.DataSet1.SingleMachine.Rows.Add(1, "A", 4, 1, 2, 5, 0.25)
        form.DataSet1.SingleMachine.Rows.Add(2, "B", 2, 0.5, 1, 4, 0.5)
        form.DataSet1.SingleMachine.Rows.Add(3, "C", 3, 1, 3, 9, 1 / 3)
    End Sub

    ' TCT, TWCT, MeanL and the two TWDCT by hand (completion times 4, 6, 9); the tardiness
    ' measures and MaxL as a simulation of 400000 runs gives them.
    <Theory>
    <InlineData("TCT (Total Completion Time)", 19, 12)>
    <InlineData("TWCT (Total Weighted Completion Time)", 41, 53)>
    <InlineData("TWDCT_Normal (Total Weighted Discounted Completion Time with Normal Processing Time) ", 1.699, 0.064)>
    <InlineData("TWDCT_Exponential (Total Weighted Discounted Completion Time with Exponential Processing Time)", 1.599, 0.687)>
    <InlineData("TT (Total Tardiness)", 2.74, 4.29)>
    <InlineData("TWT (Total Weighted Tardiness)", 4.09, 15.65)>
    <InlineData("TNTJ (Total Number of Tardy Jobs)", 1.61, 0.62)>
    <InlineData("TWNTJ (Total Weighted Number of Tardy Jobs)", 2.77, 3.74)>
    <InlineData("MeanL (Mean Lateness)", 0.333, 1.333)>
    <InlineData("MaxL (Maximum Lateness)", 2.01, 1.5)>
    Public Sub NormalApproximationOfEachMeasure(ByVal measure As String, ByVal expectation As Double, ByVal variance As Double)
        ' TCT is 3pA + 2pB + pC, with mean 12 + 4 + 3 = 19 and variance 9·1 + 4·0.5 + 1 = 12; TWCT
        ' is 6pA + 4pB + 3pC, giving 41 and 36 + 8 + 9 = 53; MeanL is (−1 + 2 + 0)/3 = 0.333, with
        ' variance 12/9.
        Driver.Run("Single Machine", measure, AddressOf ThreeJobs,
                   Sub(d)
                       d.Click(d.form.SMnormButton)
                       Dim result As Double() = d.Last()
                       ' The ±0.011 band allows for the three-decimal rounding of the expected
                       ' values.
                       Assert.InRange(result(0), expectation - 0.011, expectation + 0.011)
                       Assert.InRange(result(1), variance - 0.011, variance + 0.011)
                       ' The first result block in the output is numbered (1) and names the
                       ' machine configuration.
                       Assert.Contains("(1)" & vbCrLf & "Machine configuration:" & vbTab & "[Single Machine]", d.form.OutputBox.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub DiscountRateIsRead()
        Driver.Run("Single Machine", "TWDCT_Exponential (Total Weighted Discounted Completion Time with Exponential Processing Time)", AddressOf ThreeJobs,
                   Sub(d)
                       ' A rate of 0.1 must move the result away from 1.599, which the theory case
                       ' reaches with this text box left as it is.
                       d.form.DiscountRateTextBox.Text = "0.1"
                       d.Click(d.form.SMnormButton)
                       Assert.NotEqual(1.599, d.Last()(0))
                   End Sub)
    End Sub

    <Fact>
    Public Sub ReorderMovesBToTheFront()
        Driver.Run("Single Machine", "TCT (Total Completion Time)", AddressOf ThreeJobs,
                   Sub(d)
                       ' A cell that does not commit keeps the data grid and Reorder as they were.
                       Dim grid As DataGridView = d.form.SingleMachineDataView
                       ' Column 2 is the mean; because "abc" is not committed, Reorder leaves both
                       ' the grid and its own button enabled.
                       grid.CurrentCell = grid(2, 0)
                       grid.BeginEdit(True)
                       grid.EditingControl.Text = "abc"
                       d.Click(d.form.SM_ReorderButton)
                       Assert.True(grid.Enabled And d.form.SM_ReorderButton.Enabled)
                       ' Once the edit is cancelled, Reorder disables the job grid and lists the
                       ' jobs in the sequence view in their current order, A, B, C.
                       grid.CancelEdit()
                       d.Click(d.form.SM_ReorderButton)
                       Assert.False(d.form.SingleMachineDataView.Enabled)
                       Dim order As DataGridView = d.form.SingleMachineSequenceView
                       Assert.Equal("B", order.Rows(1).Cells(1).Value)
                       order.CurrentCell = order(0, 1)
                       order.BeginEdit(True)
                       ' Choosing the first entry in row 1's combo box moves B to the front.
                       CType(order.EditingControl, ComboBox).SelectedIndex = 0
                       order.EndEdit()
                       Driver.Pump()
                       Assert.Equal("B", order.Rows(0).Cells(1).Value)
                       d.Click(d.form.SM_UpdateButton)
                       Assert.True(d.form.SingleMachineDataView.Enabled)
                       d.Click(d.form.SMnormButton)
                       ' With the order B, A, C, completions are 2, 6 and 9, summing to 17; B
                       ' counts three times, A twice and C once, so the variance is 4.5 + 4 + 1 =
                       ' 9.5.
                       Assert.Equal(New Double() {17, 9.5}, d.Last())
                       Assert.Contains("[ B -> A -> C ]", d.form.OutputBox.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub MeasureSelectorGreysIgnoredColumnsAndSwitchesButtons()
        Driver.Run("Single Machine", "TCT (Total Completion Time)",
                   Sub(d)
                       ' Column 4 is the weight, which TCT ignores; switching to TWT turns it
                       ' white and enables mixture and simulation.
                       Dim weight As DataGridViewColumn = d.form.SingleMachineDataView.Columns(4)
                       Assert.Equal(Drawing.Color.LightGray, weight.DefaultCellStyle.BackColor)
                       Assert.False(d.form.SMmixButton.Enabled)
                       Assert.False(d.form.DiscountRateTextBox.Enabled)
                       d.form.PerformanceMeasureSelector.Text = "TWT (Total Weighted Tardiness)"
                       Assert.Equal(Drawing.Color.White, weight.DefaultCellStyle.BackColor)
                       Assert.True(d.form.SMmixButton.Enabled)
                       Assert.True(d.form.SMsimButton.Enabled)
                   End Sub)
    End Sub

    <Fact>
    Public Sub MissingDueDateIsIncompleteInput()
        ' The row stops at the variance, so TT has no due date and the normal approximation
        ' refuses with one message.
        Driver.Run("Single Machine", "TT (Total Tardiness)",
                   Sub(f) f.DataSet1.SingleMachine.Rows.Add(1, "A", 4, 1),
                   Sub(d)
                       d.Click(d.form.SMnormButton)
                       Assert.Equal(New String() {"Input data is incomplete."}, d.messages)
                       Assert.Empty(d.Results())
                   End Sub)
    End Sub

    ''' <summary>
    ''' Joins each row's first four fields with spaces and the rows with ";", for example "1 A 4 1;2
    ''' B 2 0.5".
    ''' </summary>
    Private Shared Function Jobs(ByVal d As Driver) As String
        Return String.Join(";", d.form.DataSet1.SingleMachine.Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray.Take(4))))
    End Function

    <Fact>
    Public Sub RowTypedIntoTheNewRowIsKept()
        Driver.Run("Single Machine", "TCT (Total Completion Time)", Sub(f) f.DataSet1.SingleMachine.Rows.Add(1, "A", 4, 1),
                   Sub(d)
                       Dim grid As DataGridView = d.form.SingleMachineDataView
                       Assert.Equal(2, grid.RowCount)
                       Driver.TypeRow(grid, "2", "B", "2", "0.5")
                       ' Leaving the typed row commits it and opens a new "*" row, which makes
                       ' three grid rows.
                       grid.CurrentCell = grid(0, 0)
                       Assert.Equal("1 A 4 1;2 B 2 0.5", Jobs(d))
                       Assert.Equal(3, grid.RowCount)
                       d.Click(d.form.SMnormButton)
                       ' With the order A, B, completions are 4 and 6, summing to 10; the variance
                       ' is 2²·1 + 0.5 = 4.5.
                       Assert.Equal(New Double() {10, 4.5}, d.Last())
                   End Sub)
    End Sub

    ' A row without a Name that is ended in the "*" row goes to DataError and stays current, to be
    ' completed; one that is left by a click on another row, or whose cell does not parse, goes to
    ' DataError and is dropped.
    <Fact>
    Public Sub RowWithoutNameGoesToDataError()
        Driver.Run("Single Machine", "TCT (Total Completion Time)", Sub(f) f.DataSet1.SingleMachine.Rows.Add(1, "A", 4, 1),
                   Sub(d)
                       Dim grid As DataGridView = d.form.SingleMachineDataView
                       ' Each failed commit reports this pair of messages, in this order.
                       Dim errors As String() = {"Error happened Commit", "Commit error"}
                       Driver.TypeRow(grid, "2", "", "2", "0.5")
                       grid.CurrentCell = grid(0, 2)
                       Driver.Pump()
                       Assert.Equal(errors, d.messages)
                       ' Row 1 stays current, so filling in its Name and then leaving it commits
                       ' the row.
                       Assert.Equal(1, grid.CurrentCell.RowIndex)
                       grid.CurrentCell = grid(1, 1)
                       grid.BeginEdit(True)
                       grid.EditingControl.Text = "B"
                       grid.EndEdit()
                       grid.CurrentCell = grid(0, 2)
                       Assert.Equal("1 A 4 1;2 B 2 0.5", Jobs(d))

                       d.messages.Clear()
                       Driver.TypeRow(grid, "3", "", "1", "1")
                       Dim cell As Drawing.Rectangle = grid.GetCellDisplayRectangle(0, 0, False)
                       ' A mouse-down two pixels inside cell (0, 0) leaves the row the way a click
                       ' would, so row 0 becomes current.
                       Driver.Raise(grid, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, cell.X + 2, cell.Y + 2, 0))
                       Assert.Equal(errors, d.messages)
                       Assert.Equal("1 A 4 1;2 B 2 0.5", Jobs(d))
                       Assert.Equal(3, grid.RowCount)
                       Assert.Equal(0, grid.CurrentCell.RowIndex)

                       d.messages.Clear()
                       Driver.TypeRow(grid, "x")
                       Driver.Pump()
                       ' Text that does not parse in the position column reports the pair twice,
                       ' and the table is unchanged.
                       Assert.Equal(errors.Concat(errors), d.messages)
                       Assert.Equal("1 A 4 1;2 B 2 0.5", Jobs(d))
                   End Sub)
    End Sub

    ' A row begun in the "*" row and left with no value, by a click on another row or for the "*"
    ' row, is dropped, as Windows drops it.
    <Fact>
    Public Sub NewRowLeftWithoutValueIsDropped()
        Driver.Run("Single Machine", "TCT (Total Completion Time)", Sub(f) f.DataSet1.SingleMachine.Rows.Add(1, "A", 4, 1),
                   Sub(d)
                       Dim grid As DataGridView = d.form.SingleMachineDataView
                       ' Column 3 of row 1 is the variance cell of the "*" row; the edit begun
                       ' there gets no value.
                       grid.CurrentCell = grid(3, 1)
                       Driver.Pump()
                       grid.BeginEdit(True)
                       Dim cell As Drawing.Rectangle = grid.GetCellDisplayRectangle(1, 0, False)
                       Driver.Raise(grid, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, cell.X + 2, cell.Y + 2, 0))
                       Driver.Pump()
                       ' Leaving by a click raises no DataError, and the grid keeps one job row
                       ' plus the "*" row.
                       Assert.Empty(d.messages)
                       Assert.Equal("1 A 4 1", Jobs(d))
                       Assert.Equal(2, grid.RowCount)
                       Assert.Equal(0, grid.CurrentCell.RowIndex)

                       grid.CurrentCell = grid(1, 1)
                       Driver.Pump()
                       grid.BeginEdit(True)
                       ' Moving from the empty edit into the following "*" row drops it in the
                       ' same way.
                       grid.CurrentCell = grid(1, 2)
                       Driver.Pump()
                       Assert.Empty(d.messages)
                       Assert.Equal("1 A 4 1", Jobs(d))
                       Assert.Equal(2, grid.RowCount)
                   End Sub)
    End Sub

End Class
