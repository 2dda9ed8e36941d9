''' <summary>
''' Reads a flow shop problem from Form1's DataSet1 into arrays of machine count by job count,
''' holding the mean, the variance and an optional distribution per cell. readData must succeed
''' before anything else is used. It sizes the arrays, numbers the jobs, builds the routing and
''' sequence text, and returns False when data is missing. The output routines then append a problem
''' summary, the approach used and the result to the form's OutputBox, passing the x and y lines to
''' SingleMachineData.outputXY.
''' </summary>
Public Class FlowShopData

    Public m As Integer
    Public n As Integer
    ''' <summary>
    ''' Every matrix below is indexed (machine, job), with the machine in routing order and the job
    ''' in Position order.
    ''' </summary>
    Public mu(,) As Double
    Public sigma2(,) As Double
    ''' <summary>
    ''' Filled from TypeCode.getIdentifier only where a distribution text exists; other cells keep
    ''' 0.
    ''' </summary>
    Public dist(,) As Integer
    ''' <summary>
    ''' arg1, arg2 and id are passed with the distribution text to
    ''' DistributionDialog.parseParameters for each cell that has one.
    ''' </summary>
    Public arg1(,) As Double
    Public arg2(,) As Double
    Public id(,) As Double
    ''' <summary>
    ''' readData sets this to 1..n, so job numbers are 1-based and follow the Position order.
    ''' </summary>
    Public seq() As Integer 'job sequence
    ''' <summary>
    ''' seqStr and routing are built by appending in readData, with names joined by " -&gt; ".
    ''' </summary>
    Public seqStr As String = ""
    Public routing As String = ""
    ''' <summary>
    ''' Stays True only if every machine-job cell has a non-null, non-empty distribution entry.
    ''' </summary>
    Public allDist As Boolean

    Public Function readData(ByRef form As Form1) As Boolean
        ' Sorting by Position fixes the order: machine j is routing step j, and job i is column i
        ' of every matrix.
        Dim machines() As DataRow = form.DataSet1.FlowShopMachines.Select("", "Position ASC")
        Dim jobs() As DataRow = form.DataSet1.FlowShopJobs.Select("", "Position ASC")
        Dim meanRow() As DataRow
        Dim varianceRow() As DataRow
        Dim distributionRow() As DataRow
        Dim indexList() As String
        Dim i, j, k As Integer

        allDist = True
        m = machines.Length
        n = jobs.Length

        ' Returns before any array is resized, so the arrays keep their earlier contents.
        If m = 0 Or n = 0 Then
            Return False
        End If

        ReDim mu(m - 1, n - 1)
        ReDim sigma2(m - 1, n - 1)
        ReDim dist(m - 1, n - 1)
        ReDim arg1(m - 1, n - 1)
        ReDim arg2(m - 1, n - 1)
        ReDim id(m - 1, n - 1)

        ReDim seq(n - 1)
        ReDim indexList(n - 1)
        For i = 0 To n - 1
            seqStr += jobs(i)("Name")
            If i < n - 1 Then
                seqStr += " -> "
            End If
            seq(i) = i + 1
            ' Str puts a leading space before non-negative numbers, so JobIndex 3 gives the column
            ' name "Job 3".
            indexList(i) = "Job" & Str(jobs(i)("JobIndex"))
        Next
        For j = 0 To m - 1
            routing += machines(j)("Name")
            If j < m - 1 Then
                routing += " -> "
            End If
            ' Select mean and variance
            meanRow = form.DataSet1.FlowShopMean.Select("Machine = '" + Replace(machines(j)("Name").ToString(), "'", "''") + "'")
            varianceRow = form.DataSet1.FlowShopVariance.Select("Machine = '" + Replace(machines(j)("Name").ToString(), "'", "''") + "'")
            distributionRow = form.DataSet1.FlowShopDistribution.Select("Machine = '" + Replace(machines(j)("Name").ToString(), "'", "''") + "'")
            For k = 0 To n - 1
                ' A missing mean or variance for any job aborts the read with False, leaving the
                ' matrices partly filled.
                If IsDBNull(meanRow(0)(indexList(k))) Or IsDBNull(varianceRow(0)(indexList(k))) Then
                    Return False
                End If
                mu(j, k) = meanRow(0)(indexList(k))
                sigma2(j, k) = varianceRow(0)(indexList(k))

                ' An empty distribution cell is not an error; it only clears allDist.
                If (Not IsDBNull(distributionRow(0)(indexList(k))) AndAlso Not (distributionRow(0)(indexList(k)) = "")) Then
                    dist(j, k) = TypeCode.getIdentifier( _
                        DistributionDialog.parseParameters( _
                        distributionRow(0)(indexList(k)), arg1(j, k), arg2(j, k), id(j, k) _
                    ))
                Else
                    allDist = False
                End If
            Next k
        Next j
        Return True
    End Function

    ''' <summary>
    ''' Each of the three result writers appends the shared header, then its approach line, then the
    ''' x and y output labelled "Makespan"; none of them clears OutputBox.
    ''' </summary>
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

    ''' <summary>
    ''' Reads n, m, routing and seqStr, so it gives meaningful text only after readData has returned
    ''' True.
    ''' </summary>
    Public Sub outputProblem(ByRef form As Form1)

        form.OutputBox.Text += "Machine configuration:" & vbTab & "[Flow Shop]" & vbNewLine
        form.OutputBox.Text += "Number of jobs:       " & vbTab & "[" & Str(n) & " ]" & vbNewLine
        form.OutputBox.Text += "Number of machines:   " & vbTab & "[" & Str(m) & " ]" & vbNewLine
        form.OutputBox.Text += "Job routing:          " & vbTab & "[ " & routing & " ]" & vbNewLine
        form.OutputBox.Text += "Processing sequence:  " & vbTab & "[ " & seqStr & " ]" & vbNewLine
    End Sub
End Class
