''' <summary>
''' Checks through Driver that the machine configuration and measure answered at start-up select the
''' matching tab and measure, and that choosing a Gamma distribution from a single-machine grid cell
''' writes its description, mean and variance into the row. Each test queues its dialog answers
''' before the action that opens those dialogs.
''' </summary>
Public Class ConfigurationTests

    <Fact>
    Public Sub FlowShopAndMakespanOpenTheFlowShopTab()
        Driver.Run("Flow Shop", "Makespan", Sub(d) Assert.Same(d.form.TabPage3, d.form.TabControl1.SelectedTab))
    End Sub

    <Fact>
    Public Sub SingleMachineMeasureIsSelected()
        Driver.Run("Single Machine", "TT (Total Tardiness)",
                   Sub(d)
                       Assert.Same(d.form.TabPage1, d.form.TabControl1.SelectedTab)
                       Assert.Equal("TT (Total Tardiness)", d.form.PerformanceMeasureSelector.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub DistributionDialogWritesMeanAndVarianceOfGamma()
        Driver.Run("Single Machine", "TCT (Total Completion Time)",
                   Sub(f) f.DataSet1.SingleMachine.Rows.Add(1, "A"),
                   Sub(d)
                       Dim description As String = ""
                       ' Both answers are queued before the double-click because Driver answers
                       ' modal dialogs in queue order: the distribution dialog first, then the
                       ' verify dialog it opens.
                       d.Expect(Of ScEvaM2.DistributionDialog)(Sub(f)
                                                                   f.arg1TextBox.Text = "2"
                                                                   f.arg2TextBox.Text = "3"
                                                                   f.SelectDistribution.Text = "Gamma"
                                                                   description = f.distributionTextBox.Text
                                                                   f.OK_Button.PerformClick()
                                                               End Sub)
                       d.Expect(Of ScEvaM2.VerifyUpdateDialog)(Sub(f) f.Yes_Button.PerformClick())
                       d.DoubleClick(d.form.SingleMachineDataView, 7, 0)
                       ' With 2 as shape and 3 as scale, the mean is 2×3 = 6 and the variance 2×3²
                       ' = 18, which Yes copied into the row.
                       Assert.Contains("Mean =  6" & vbNewLine & "Variance =  18", description)
                       Dim row As DataRow = d.form.DataSet1.SingleMachine.Rows(0)
                       Assert.Equal("Gamma(2,3)", row("Distribution"))
                       Assert.Equal(6.0, row("Mean"))
                       Assert.Equal(18.0, row("Variance"))
                   End Sub)
    End Sub

End Class
