''' <summary>
''' One job-shop problem with m machines and n jobs. mu, sigma2, dist, arg1, arg2 and id are
''' indexed (machine, job); jseq(job, step) holds the 1-based machine of each routing step and
''' mseq(machine, position) the 1-based job at each position, 0 ending a row.
''' </summary>
Public Class JobShopData

    Public m As Integer
    Public n As Integer
    Public jseq(,) As Integer
    Public mseq(,) As Integer
    Public mu(,) As Double
    Public sigma2(,) As Double
    Public dist(,) As Integer
    Public arg1(,) As Double
    Public arg2(,) As Double
    Public id(,) As Double
    Public routings As String = ""
    Public sequences As String = ""
    Public allDist As Boolean

    ''' <summary>
    ''' Returns False when there are no machines or jobs, a name in a routing or a sequence is
    ''' not a machine or job, a routing has more steps than there are machines, or a mean or
    ''' variance cell is missing or empty.
    ''' </summary>
    Public Function readData(ByRef form As Form1) As Boolean
        Dim machines As DataRowCollection = form.DataSet1.JobShopSequences.Rows
        Dim jobs As DataRowCollection = form.DataSet1.JobShopRoutings.Rows
        Dim machineNumber As New Hashtable
        Dim jobNumber As New Hashtable
        Dim i, j, s As Integer

        allDist = True
        m = machines.Count
        n = jobs.Count
        If m = 0 Or n = 0 Then
            Return False
        End If

        ReDim jseq(n - 1, m - 1)
        ReDim mseq(m - 1, n - 1)
        ReDim mu(m - 1, n - 1)
        ReDim sigma2(m - 1, n - 1)
        ReDim dist(m - 1, n - 1)
        ReDim arg1(m - 1, n - 1)
        ReDim arg2(m - 1, n - 1)
        ReDim id(m - 1, n - 1)

        For j = 0 To m - 1
            machineNumber(machines(j)("Machine")) = j + 1
        Next
        For i = 0 To n - 1
            If IsDBNull(jobs(i)("Job")) OrElse jobNumber.ContainsKey(jobs(i)("Job")) Then Return False
            jobNumber(jobs(i)("Job")) = i + 1
        Next

        ' Routings: the cells after JobIndex and Job, empty cells skipped.
        For i = 0 To n - 1
            routings += "                      " & vbTab & "[ " & jobs(i)("Job") & ": "
            s = 0
            For c As Integer = 2 To form.DataSet1.JobShopRoutings.Columns.Count - 1
                If IsDBNull(jobs(i)(c)) OrElse jobs(i)(c) = "" Then Continue For
                If s = m Or Not machineNumber.ContainsKey(jobs(i)(c)) Then Return False
                If s > 0 Then routings += " -> "
                routings += jobs(i)(c)
                jseq(i, s) = machineNumber(jobs(i)(c))
                s += 1
            Next
            routings += " ]" & vbNewLine
        Next

        ' Sequences: the cells after Machine, empty cells skipped.
        For j = 0 To m - 1
            sequences += "                      " & vbTab & "[ " & machines(j)("Machine") & ": "
            s = 0
            For c As Integer = 1 To form.DataSet1.JobShopSequences.Columns.Count - 1
                If IsDBNull(machines(j)(c)) OrElse machines(j)(c) = "" Then Continue For
                If s = n Or Not jobNumber.ContainsKey(machines(j)(c)) Then Return False
                If s > 0 Then sequences += " -> "
                sequences += machines(j)(c)
                mseq(j, s) = jobNumber(machines(j)(c))
                s += 1
            Next
            sequences += " ]" & vbNewLine
        Next

        For j = 0 To m - 1
            Dim filter As String = "Machine = '" + Replace(machines(j)("Machine").ToString(), "'", "''") + "'"
            Dim meanRow() As DataRow = form.DataSet1.JobShopMean.Select(filter)
            Dim varianceRow() As DataRow = form.DataSet1.JobShopVariance.Select(filter)
            Dim distributionRow() As DataRow = form.DataSet1.JobShopDistribution.Select(filter)
            If meanRow.Length = 0 Or varianceRow.Length = 0 Or distributionRow.Length = 0 Then Return False
            For i = 0 To n - 1
                Dim column As String = "Job" & Str(jobs(i)("JobIndex"))
                If IsDBNull(meanRow(0)(column)) Or IsDBNull(varianceRow(0)(column)) Then Return False
                mu(j, i) = meanRow(0)(column)
                sigma2(j, i) = varianceRow(0)(column)
                ' Cells without distribution text keep code 0, a processing time of zero.
                If Not IsDBNull(distributionRow(0)(column)) AndAlso Not distributionRow(0)(column) = "" Then
                    dist(j, i) = TypeCode.getIdentifier(DistributionDialog.parseParameters(distributionRow(0)(column), arg1(j, i), arg2(j, i), id(j, i)))
                Else
                    allDist = False
                End If
            Next
        Next
        Return True
    End Function

    Public Sub outputNormalResults(ByRef form As Form1, ByVal x As Double, ByVal y As Double)
        outputProblem(form)
        form.OutputBox.Text += "Approach used:        " & vbTab & "[Normal Approximation]" & vbNewLine
        SingleMachineData.outputXY(form, x, y, "Makespan")
    End Sub
    Public Sub outputMixtureResults(ByRef form As Form1, ByVal x As Double, ByVal y As Double, ByVal g As Integer)
        outputProblem(form)
        form.OutputBox.Text += "Approach used:        " & vbTab & "[Mixture Analysis]     " & vbTab _
            & "with [" & Str(g) & " ]-component mixtures" + vbNewLine
        SingleMachineData.outputXY(form, x, y, "Makespan")
    End Sub
    Public Sub outputSimulationResults(ByRef form As Form1, ByVal x As Double, ByVal y As Double, ByVal nRun As Integer)
        outputProblem(form)
        form.OutputBox.Text += "Approach used:        " & vbTab & "[Monte Carlo Simulation]" & vbTab _
            & "with [" & Str(nRun) & " ] repetitions" + vbNewLine
        SingleMachineData.outputXY(form, x, y, "Makespan")
    End Sub

    Public Sub outputProblem(ByRef form As Form1)
        form.OutputBox.Text += "Machine configuration:" & vbTab & "[Job Shop]" & vbNewLine
        form.OutputBox.Text += "Number of jobs:       " & vbTab & "[" & Str(n) & " ]" & vbNewLine
        form.OutputBox.Text += "Number of machines:   " & vbTab & "[" & Str(m) & " ]" & vbNewLine
        form.OutputBox.Text += "Job routings:         " & vbNewLine & routings
        form.OutputBox.Text += "Machine sequences:    " & vbNewLine & sequences
    End Sub
End Class
