''' <summary>
''' Loads a single-machine job scheduling problem from the form's dataset into parallel per-job
''' arrays, then writes the problem and result statistics to the form's output box. readData must
''' succeed first, because it sets n, measure and the arrays that the output methods read. Each
''' output method writes the same three parts in order: the problem description with the job names
''' in Position order, a line naming the approach, and the expectation and variance from outputXY.
''' </summary>
Public Class SingleMachineData
    Public measure As String 'objective function
    Public n As Integer 'number of jobs

    Public name() As String 'name of the job
    Public seq() As Integer 'sequence of the jobs in the single machine
    Public mu() As Double 'mean processing time
    Public sigma2() As Double 'variance of processing time
    Public weight() As Double 'weight of jobs
    Public due() As Double 'due date
    ''' <summary>
    ''' Filled only when measure is TWDCT_Exponential; otherwise mu and sigma2 are filled instead.
    ''' </summary>
    Public lambda() As Double
    Public distribution() As Integer
    Public arg1() As Double
    Public arg2() As Double
    Public id() As Double

    Public r As Double 'discount rate - for WNPV criterion
    ''' <summary>
    ''' True only if every row read had a non-empty Distribution entry; readData resets it to True
    ''' and clears it on the first row without one.
    ''' </summary>
    Public allDist As Boolean

    Public Function readData(ByRef form As Form1) As Boolean

        allDist = True

        'Read the measure
        Dim measureStr As String = form.PerformanceMeasureSelector.Text
        ' Keeps the selector text up to the first space, so the measure code is its first word.
        measure = measureStr.Substring(0, measureStr.IndexOf(" "))

        'Read the number of jobs and prepare scheduling settings
        Dim rowSeq() As System.Data.DataRow
        ' An empty filter selects every row, sorted by Position, so array index i follows that
        ' order.
        rowSeq = form.DataSet1.SingleMachine.Select("", "Position ASC")

        n = rowSeq.Length
        ' With no rows it returns False before the arrays are resized, leaving their earlier
        ' contents in place.
        If n = 0 Then Return False

        ReDim name(n - 1)
        ReDim seq(n - 1)
        ReDim mu(n - 1)
        ReDim sigma2(n - 1)
        ReDim weight(n - 1)
        ReDim due(n - 1)
        ReDim lambda(n - 1)
        ReDim distribution(n - 1)
        ReDim arg1(n - 1)
        ReDim arg2(n - 1)
        ReDim id(n - 1)

        ' An unparsable discount rate falls back to 0.05, and the text box is corrected to show
        ' that value.
        If Not Double.TryParse(form.DiscountRateTextBox.Text, r) Then
            form.DiscountRateTextBox.Text = "0.05"
            r = 0.05
        End If

        For i As Integer = 0 To n - 1
            ' Jobs are numbered 1 to n by their sorted order, not by the stored Position value.
            seq(i) = i + 1 'don't use DataRow.Position
            name(i) = CStr(rowSeq(i).Item("Name"))
            If measure = "TWDCT_Exponential" Then
                ' A missing required value aborts with False, leaving the arrays only partly
                ' filled.
                If IsDBNull(rowSeq(i).Item("Lambda")) Then Return False
                lambda(i) = CDbl(rowSeq(i).Item("Lambda"))
            Else
                If IsDBNull(rowSeq(i).Item("Mean")) Or IsDBNull(rowSeq(i).Item("Variance")) Then Return False
                mu(i) = CDbl(rowSeq(i).Item("Mean"))
                sigma2(i) = CDbl(rowSeq(i).Item("Variance"))
            End If
            ' Any measure whose code contains "W", such as TWT or TWNTJ, needs a weight for each
            ' job.
            If measure.Contains("W") Then
                If IsDBNull(rowSeq(i).Item("Weight")) Then Return False
                weight(i) = CDbl(rowSeq(i).Item("Weight"))
            End If
            ' Due dates are read only for these six measures and are left at zero otherwise.
            If measure = "TT" Or measure = "TWT" Or measure = "TNTJ" Or measure = "TWNTJ" Or measure = "MeanL" Or measure = "MaxL" Then
                If IsDBNull(rowSeq(i).Item("Due")) Then Return False
                due(i) = CDbl(rowSeq(i).Item("Due"))
            End If

            If (Not IsDBNull(rowSeq(i).Item("Distribution")) AndAlso Not rowSeq(i).Item("Distribution") = "") Then
                ' The raw Distribution text and the slots arg1(i), arg2(i) and id(i) go to
                ' parseParameters, and getIdentifier turns its result into the stored code.
                distribution(i) = TypeCode.getIdentifier(DistributionDialog.parseParameters(CStr(rowSeq(i).Item("Distribution")), arg1(i), arg2(i), id(i)))
            Else
                allDist = False
            End If
        Next

        Return True

    End Function

    ''' <summary>
    ''' Writes the report for the Normal Approximation approach.
    ''' </summary>
    Public Sub outputNormalResults(ByRef form As Form1, ByVal x As Double, ByVal y As Double)

        'Output problem description
        outputProblem(form)

        'Output approach
        form.OutputBox.Text += "Approach used:        " & vbTab & "[Normal Approximation]" & vbCrLf

        'Output results
        outputXY(form, x, y, measure)

    End Sub

    ''' <summary>
    ''' g is shown as the number of mixture components.
    ''' </summary>
    Public Sub outputMixtureResults(ByRef form As Form1, ByVal x As Double, ByVal y As Double, ByVal g As Integer)

        'Output problem description
        outputProblem(form)

        'Output approach
        form.OutputBox.Text += "Approach used:        " & vbTab & "[Mixture Analysis]     " & vbTab & "with [" & Str(g) & " ]-component mixtures" & vbCrLf

        'Output results
        outputXY(form, x, y, measure)

    End Sub

    ''' <summary>
    ''' nRun is shown as the number of simulation repetitions.
    ''' </summary>
    Public Sub outputSimulationResults(ByRef form As Form1, ByVal x As Double, ByVal y As Double, ByVal nRun As Integer)

        'Output problem description
        outputProblem(form)

        'Output approach
        form.OutputBox.Text += "Approach used:        " & vbTab & "[Monte Carlo Simulation]" & vbTab & "with [" & Str(nRun) & " ] repetitions" & vbCrLf

        'Output results
        outputXY(form, x, y, measure)

    End Sub

    'Output general information of problems
    Public Sub outputProblem(ByRef form As Form1)

        'Output configuration
        form.OutputBox.Text += "Machine configuration:" & vbTab & "[Single Machine]" & vbCrLf

        'Output number of jobs
        form.OutputBox.Text += "Number of Jobs:       " & vbTab & "[" & Str(n) & " ]" & vbCrLf

        'Output sequence
        form.OutputBox.Text += "Processing sequence:  " & vbTab & "[ "

        ' Writes every name except the last with a trailing arrow. For three jobs A, B and C the
        ' result is "[ A -> B -> C ]", and one job gives "[ A ]".
        For i As Integer = 0 To n - 2
            form.OutputBox.Text += name(i) & " -> "
        Next

        form.OutputBox.Text += name(n - 1) & " ]" & vbCrLf

    End Sub

    'Output results
    Public Shared Sub outputXY(ByRef form As Form1, ByVal x As Double, ByVal y As Double, ByRef mes As String)

        ' Str puts a leading space before non-negative numbers, so a value of 2.34567 is written
        ' as "[ 2.346 ]".
        form.OutputBox.Text += "Expectation of       " & vbTab & "[" & mes & "] = [" & Str(Math.Round(x, 3)) & " ]" & vbCrLf
        form.OutputBox.Text += "Variance of          " & vbTab & "[" & mes & "] = [" & Str(Math.Round(y, 3)) & " ]" & vbCrLf
        form.OutputBox.Text += "------------------------------------------------------------------------------------------------" & vbCrLf

        ' Moves the caret to the end and scrolls there so the newest results are visible.
        form.OutputBox.Select(form.OutputBox.Text.Length - 1, 0)
        form.OutputBox.ScrollToCaret()

    End Sub

End Class
