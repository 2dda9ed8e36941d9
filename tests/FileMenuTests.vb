Imports System.IO

Public Class FileMenuTests

    ' Single-machine jobs and a flow shop of two machines and two jobs, one time empirical; the
    ' parallel machines and the job shop of their tests are added on their tabs.
    Private Shared Sub Problem(ByVal form As ScEvaM2.Form1)
        ' Problem adds the three single-machine jobs first, then flow shop machines and jobs
        ' numbered 1 and 2, then empirical distribution 1 as rows of id, value and cumulative
        ' share: 0.5 at value 1 and 1 at value 3, which the flow shop cells later name as
        ' Empirical(1).
        SingleMachineTests.ThreeJobs(form)
        form.DataSet1.FlowShopMachines.Rows.Add(1, "M1")
        form.DataSet1.FlowShopMachines.Rows.Add(2, "M2")
        form.DataSet1.FlowShopJobs.Rows.Add(1, "J1")
        form.DataSet1.FlowShopJobs.Rows.Add(2, "J2")
        form.DataSet1.EmpiricalDistributionTable.Rows.Add(1, 1, 0.5)
        form.DataSet1.EmpiricalDistributionTable.Rows.Add(1, 3, 1)
    End Sub

    ''' <summary>
    ''' Evaluate runs the single-machine normal approach, the flow shop normal approach and the flow
    ''' shop simulation, with the value dialog expected next accepted as it stands, and keeps only
    ''' the last three results, so calls before saving and after opening give lists that can be
    ''' compared.
    ''' </summary>
    Private Shared Function Evaluate(ByVal d As Driver) As List(Of Double())
        d.Click(d.form.SMnormButton)
        d.Click(d.form.FSnormButton)
        d.Expect(Of ScEvaM2.ValueDialog)(Sub(f) f.OK_Button.PerformClick())
        d.Click(d.form.FSsimButton)
        Return d.Results().Skip(d.Results().Count - 3).ToList()
    End Function

    <Fact>
    Public Sub SavedProblemOpensWithTheSameDataAndResultsAfterNew()
        ' A fresh GUID names the file, so runs never share a file; it is deleted once the run
        ' returns.
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".xml")
        Driver.Run("Flow Shop", "Makespan", AddressOf Problem,
                   Sub(d)
                       ' Populate builds one row per machine in the mean, variance and
                       ' distribution tables; columns 1 and 2 are the job columns, since column 2
                       ' carries the header J2.
                       d.Click(d.form.FS_PopulateButton)
                       For Each table As DataTable In {d.form.DataSet1.FlowShopMean, d.form.DataSet1.FlowShopVariance, d.form.DataSet1.FlowShopDistribution}
                           For Each row As DataRow In table.Rows
                               ' CObj gives the If operator a common Object type for a String and
                               ' an Integer branch; job 1 gets mean 2, variance 2 and
                               ' Empirical(1), and job 2 gets mean 1, variance 1 and Gamma(2,1).
                               row(1) = If(table Is d.form.DataSet1.FlowShopDistribution, "Empirical(1)", CObj(2))
                               row(2) = If(table Is d.form.DataSet1.FlowShopDistribution, "Gamma(2,1)", CObj(1))
                           Next
                       Next
                       ' The parallel machine and job shop tabs are filled too, so the saved file
                       ' holds tables of every problem type.
                       d.form.TabControl1.SelectedTab = d.form.TabPage2
                       ParallelMachineTests.Assign(d)
                       d.form.TabControl1.SelectedTab = d.form.TabPage6
                       JobShopTests.Shop(d, {"J1", "J2"}, {"J2", "J1"}, {"M1", "M2"}, {"M2", "M1"})
                       Dim before As List(Of Double()) = Evaluate(d)
                       ' The whole DataSet as XML, compared after reopening to check that every
                       ' table comes back unchanged.
                       Dim data As String = d.form.DataSet1.GetXml()

                       ' The save dialog is answered with the temp path before the menu item opens
                       ' it.
                       d.ExpectFile(d.form.SaveFileDialog1, path)
                       d.form.SaveToolStripMenuItem.PerformClick()
                       Assert.True(File.Exists(path))

                       ' New is preceded by the same problem type and objective that the run
                       ' started with.
                       d.Configure("Flow Shop", "Makespan")
                       d.form.NewToolStripMenuItem.PerformClick()
                       Assert.Equal(0, d.form.DataSet1.Tables.Cast(Of DataTable).Sum(Function(t) t.Rows.Count))
                       ' After New, the flow shop mean table keeps only its machine column; the
                       ' job columns made by populate are gone.
                       Assert.Equal(1, d.form.DataSet1.FlowShopMean.Columns.Count)

                       d.ExpectFile(d.form.OpenFileDialog1, path)
                       d.form.OpenToolStripMenuItem.PerformClick()
                       Assert.Equal(data, d.form.DataSet1.GetXml())
                       ' Opening rebuilds the grid headers from the job names, not only the table
                       ' data.
                       Assert.Equal("J2", d.form.FlowShopMeanView.Columns(2).HeaderText)
                       ' The exact equality includes the simulation result, so the test relies on
                       ' a run giving the same numbers for the same data.
                       Assert.Equal(before, Evaluate(d))
                   End Sub)
        File.Delete(path)
    End Sub

    <Fact>
    Public Sub AboutShowsNameAndVersionAndExitCloses()
        Driver.Run("Single Machine", "TCT (Total Completion Time)",
                   Sub(d)
                       d.form.AboutToolStripMenuItem.PerformClick()
                       ' About gives exactly one message, the program name and version.
                       Assert.Equal(New String() {"ScEvaM2 1.0.0.0"}, d.messages)
                       d.form.ExitToolStripMenuItem.PerformClick()
                       Assert.False(d.form.Visible)
                   End Sub)
    End Sub

    ' The empirical editor, opened from the distribution dialog: a histogram file becomes
    ' cumulative shares, a CDF file is kept as read, a line without a comma is skipped, and
    ' Cancel keeps the stored rows.
    <Fact>
    Public Sub EmpiricalEditorLoadsHistogramAndCdfFiles()
        Dim histogram As String = Path.GetTempFileName()
        Dim cdf As String = Path.GetTempFileName()
        ' The histogram has counts 2, 3 and 5 at values 1, 2 and 3, with total 10, so the
        ' cumulative shares are 0.2, 0.5 and 1; the line "7" has no comma.
        File.WriteAllText(histogram, "1,2" & vbLf & "2,3" & vbLf & "7" & vbLf & "3,5" & vbLf)
        ' The CDF file keeps (4, 0.25) and (6, 1); the line "5" has no comma.
        File.WriteAllText(cdf, "4,0.25" & vbLf & "5" & vbLf & "6,1" & vbLf)
        Driver.Run("Single Machine", "TCT (Total Completion Time)",
                   Sub(f) f.DataSet1.SingleMachine.Rows.Add(1, "A"),
                   Sub(d)
                       ' stored renders each empirical row as id,value,share and joins the rows
                       ' with semicolons, so one string compares the whole table.
                       Dim stored As Func(Of String) = Function() String.Join(";", d.form.DataSet1.EmpiricalDistributionTable.Rows.Cast(Of DataRow).Select(Function(r) String.Join(",", r.ItemArray)))
                       ' edit answers the distribution dialog: it picks Empirical, lets answer
                       ' drive the editor opened by Edit, then confirms the update prompt raised
                       ' by OK.
                       Dim edit As Action(Of Action(Of ScEvaM2.EmpiricalDistributionDialog)) =
                           Sub(answer)
                               d.Expect(Of ScEvaM2.DistributionDialog)(Sub(f)
                                                                           f.SelectDistribution.Text = "Empirical"
                                                                           d.Expect(Of ScEvaM2.EmpiricalDistributionDialog)(answer)
                                                                           f.EditButton.PerformClick()
                                                                           d.Expect(Of ScEvaM2.VerifyUpdateDialog)(Sub(v) v.Yes_Button.PerformClick())
                                                                           f.OK_Button.PerformClick()
                                                                       End Sub)
                               ' Column 7 of the first single-machine row is the distribution
                               ' cell, as ItemArray.Skip(7) reads it back.
                               d.DoubleClick(d.form.SingleMachineDataView, 7, 0)
                           End Sub
                       edit(Sub(f)
                                             d.ExpectFile(f.OpenFileDialog1, histogram)
                                             f.LoadHistogramButton.PerformClick()
                                             f.OK_Button.PerformClick()
                                         End Sub)
                       Assert.Equal("1,1,0.2;1,2,0.5;1,3,1", stored())
                       ' The mean is 1·0.2 + 2·0.3 + 3·0.5 = 2.3, and the variance is 0.2 + 1.2 +
                       ' 4.5 − 2.3² = 5.9 − 5.29 = 0.61.
                       Assert.Equal(New Object() {"Empirical(1)", 2.3, 0.61}, d.form.DataSet1.SingleMachine.Rows(0).ItemArray.Skip(7).Concat({d.form.DataSet1.SingleMachine.Rows(0)(2), d.form.DataSet1.SingleMachine.Rows(0)(3)}).ToArray())
                       edit(Sub(f)
                                       d.ExpectFile(f.OpenFileDialog1, cdf)
                                       f.LoadCDFButton.PerformClick()
                                       f.OK_Button.PerformClick()
                                   End Sub)
                       ' The CDF load replaces the rows of id 1 rather than adding to them.
                       Assert.Equal("1,4,0.25;1,6,1", stored())
                       d.Expect(Of ScEvaM2.DistributionDialog)(Sub(f)
                                                                   d.Expect(Of ScEvaM2.EmpiricalDistributionDialog)(Sub(e)
                                                                                                                        ' Clearing the editor's temporary table and then
                                                                                                                        ' cancelling must leave the stored rows as they
                                                                                                                        ' were.
                                                                                                                        e.ds1.TempDistributionTable.Clear()
                                                                                                                        e.Cancel_Button.PerformClick()
                                                                                                                    End Sub)
                                                                   f.EditButton.PerformClick()
                                                                   ' The distribution dialog is cancelled too, so no
                                                                   ' update prompt is expected.
                                                                   f.Cancel_Button.PerformClick()
                                                               End Sub)
                       d.DoubleClick(d.form.SingleMachineDataView, 7, 0)
                       Assert.Equal("1,4,0.25;1,6,1", stored())
                   End Sub)
        File.Delete(histogram)
        File.Delete(cdf)
    End Sub

End Class
