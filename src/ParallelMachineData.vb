''' <summary>
''' Loads a parallel-machine problem of n jobs and m machines from the form's data tables, then
''' formats its description for the output box. readData must run first. It fills the per-job
''' arrays, the job-index matrix seq, seq2str and measure, which outputProblem and the three
''' output*Results subs then print. Each results sub writes the problem header and its own approach
''' line, then hands x, y and measure to SingleMachineData.outputXY.
''' </summary>
Public Class ParallelMachineData
    Public measure As String
    Public n, m As Integer 'Referred as n job x m machines 
    Public mu() As Double 'Mean processing times of each job
    Public sigma2() As Double 'Variance of each job
    ''' <summary>
    ''' Distribution identifier for each job. It is set only for jobs that have distribution text
    ''' and stays 0 otherwise, in which case allDist is cleared.
    ''' </summary>
    Public distribution() As Integer
    Public arg1(), arg2(), id() As Double
    ''' <summary>
    ''' seq(machine, position) holds the 1-based index of the job in that slot, or 0 when the slot
    ''' is empty.
    ''' </summary>
    Public seq(,) As Integer  'Processing sequences
    Public seq2str As String  'Processing sequences
    Public allDist As Boolean

    ''' <summary>
    ''' Returns False when either table is empty or a job lacks Mean or Variance, and the arrays may
    ''' then be only partly filled.
    ''' </summary>
    Public Function readData(ByRef form As Form1) As Boolean
        allDist = True

        Dim jobRows As DataRowCollection = form.DataSet1.ParallelMachine.Rows
        Dim sequenceRows As DataRowCollection = form.DataSet1.PMSequences.Rows
        measure = form.PM_MeasureSelector.Text

        n = jobRows.Count
        m = sequenceRows.Count
        If m = 0 Or n = 0 Then
            Return False
        End If

        ReDim mu(0 To n - 1)
        ReDim sigma2(0 To n - 1)
        ReDim distribution(0 To n - 1)
        ReDim arg1(0 To n - 1), arg2(0 To n - 1), id(0 To n - 1)

        ReDim seq(0 To m - 1, 0 To n - 1)
        ' Maps each job name to its 1-based row index, which keeps 0 free to mark an empty slot in
        ' seq; Hashtable.Add throws on a duplicate name.
        Dim jobname As New Hashtable

        For i As Integer = 0 To n - 1
            jobname.Add(jobRows.Item(i).Item("Name"), i + 1)
            If IsDBNull(jobRows.Item(i).Item("Mean")) Or IsDBNull(jobRows.Item(i).Item("Variance")) Then
                Return False
            End If
            mu(i) = jobRows.Item(i).Item("Mean")
            sigma2(i) = jobRows.Item(i).Item("Variance")
            If (Not IsDBNull(jobRows.Item(i).Item("Distribution"))) AndAlso (Not jobRows.Item(i).Item("Distribution") = "") Then
                distribution(i) = TypeCode.getIdentifier(DistributionDialog.parseParameters(jobRows.Item(i).Item("Distribution"), arg1(i), arg2(i), id(i)))
            Else
                allDist = False
            End If
        Next

        For i As Integer = 0 To m - 1
            seq2str += "                      " & vbTab & "[ "
            For j As Integer = 0 To n - 1
                ' Sequence cells start at column 1, and column 0 is not read. For example, jobs A,
                ' B, C and a row of C, A, blank give the seq row 3, 1, 0 and the text [ C -> A ].
                If (Not IsDBNull(sequenceRows.Item(i).Item(j + 1))) AndAlso (sequenceRows.Item(i).Item(j + 1).ToString.Length > 0) Then
                    seq(i, j) = jobname(sequenceRows.Item(i).Item(j + 1))
                    seq2str += sequenceRows.Item(i).Item(j + 1)
                    ' The j < n - 1 test comes first, so column j + 2 is read only when it exists;
                    ' the arrow is added only when the next cell is filled.
                    If (j < n - 1 AndAlso (Not IsDBNull(sequenceRows.Item(i).Item(j + 2))) AndAlso (sequenceRows.Item(i).Item(j + 2).ToString.Length > 0)) Then
                        seq2str += " -> "
                    End If
                Else
                    seq(i, j) = 0
                End If
            Next
            seq2str += " ]" & vbNewLine
        Next
        Return True
    End Function

    Public Sub outputNormalResults(ByRef form As Form1, ByVal x As Double, ByVal y As Double)
        outputProblem(form)
        form.OutputBox.Text += "Approach used:        " & vbTab & "[Normal Approximation]" & vbNewLine
        SingleMachineData.outputXY(form, x, y, measure)
    End Sub

    Public Sub outputMixtureResults(ByRef form As Form1, ByVal x As Double, ByVal y As Double, ByVal g As Integer)
        outputProblem(form)
        form.OutputBox.Text += "Approach used:        " & vbTab & "[Mixture Analysis]     " & vbTab & "with [" & Str(g) & " ]-component mixtures" & vbNewLine
        SingleMachineData.outputXY(form, x, y, measure)
    End Sub

    Public Sub outputSimulationResults(ByRef form As Form1, ByVal x As Double, ByVal y As Double, ByVal nRun As Integer)
        outputProblem(form)
        form.OutputBox.Text += "Approach used:        " & vbTab & "[Monte Carlo Simulation]" & vbTab & "with [" & Str(nRun) & " ] repetitions" & vbNewLine
        SingleMachineData.outputXY(form, x, y, measure)
    End Sub

    Public Sub outputProblem(ByRef form As Form1)
        form.OutputBox.Text += "Machine configuration:" & vbTab & "[Parallel Machine]" & vbNewLine
        form.OutputBox.Text += "Number of jobs:       " & vbTab & "[" & Str(n) & " ]" & vbNewLine
        form.OutputBox.Text += "Number of machines:   " & vbTab & "[" & Str(m) & " ]" & vbNewLine
        form.OutputBox.Text += "Processing sequence:  " & vbNewLine
        form.OutputBox.Text += seq2str
    End Sub
End Class
