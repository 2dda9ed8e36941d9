' Lets the user pick a distribution and its parameters, shows a text form such as "Normal(1,2)"
' with its rounded mean and variance, and for the Empirical type edits value/probability rows kept
' in ds1 under a numeric ID. Parse fills the controls from a stored string, and every change of
' type, parameter or table ends in updateDescription, which rewrites distribution, mean and
' variance. A caller reads these public fields after the dialog closes with DialogResult OK. ds1
' must be assigned before any path reaches the Empirical branches, since they read and change its
' tables.
Imports System.Data
Imports System.Text.RegularExpressions

Public Class DistributionDialog

    Public Sub New(ByVal ischecked As Boolean)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        updateMeanVarianceCheckBox.Checked = ischecked
    End Sub

    ''' <summary>
    ''' Each of the two buttons listed here returns OK to the caller.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK_Button.Click, Button1.Click
        DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click, Button2.Click
        DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Set by updateDescription to the text form without the Mean/Variance lines, so it can be fed
    ''' back to Parse later.
    ''' </summary>
    Public distribution As String
    ''' <summary>
    ''' Zero means no empirical table is linked yet; EditButton_Click assigns a new ID on first
    ''' save.
    ''' </summary>
    Public empiricalID As Double
    Public mean As Double
    Public variance As Double
    ''' <summary>
    ''' Changes only through the checkbox's CheckedChanged handler, so it follows the checkbox only
    ''' when Checked actually changes.
    ''' </summary>
    Public updateBack As Boolean
    Public ds1 As DataSet1

    Public Sub Parse(ByVal dist As String)
        Dim arg1, arg2 As Double
        ' parseParameters runs before Text is assigned, so empiricalID is already set when the
        ' TextChanged handler calls updateDescription. Those controls still hold old values then,
        ' so updateDescription runs again after they are filled below.
        SelectDistribution.Text = parseParameters(dist, arg1, arg2, empiricalID)
        arg1TextBox.Text = arg1
        arg2TextBox.Text = arg2
        updateDescription()
    End Sub

    ''' <summary>
    ''' Returns the distribution name and writes its numbers to the ByRef arguments, leaving any
    ''' missing or unparsable one unchanged. Example: "Normal(1,2)" splits into "Normal","1","2",""
    ''' (length 4), so arg2 is read. "Exponential(3)" gives three words, so only arg1 is read.
    ''' Unmatched text falls back to "Normal".
    ''' </summary>
    Public Shared Function parseParameters(ByVal dist As String, ByRef arg1 As Double, ByRef arg2 As Double, ByRef eID As Integer) As String
        ' Splitting this string on spaces yields the three separators "(", "," and ")".
        Dim separators() As String = Split("( , )")
        Dim parsedDistribution As String
        Dim inputWords() As String = dist.Split(separators, StringSplitOptions.None)
        If inputWords.Length >= 2 And _
            Regex.IsMatch(inputWords(0), "Normal|LogNormal|Uniform|Exponential|Rayleigh|Weibull|Beta|Gamma|Empirical") Then
            parsedDistribution = inputWords(0)
            If (parsedDistribution = "Empirical") Then
                Integer.TryParse(inputWords(1), eID)
            Else
                Double.TryParse(inputWords(1), arg1)
                If inputWords.Length > 3 Then
                    Double.TryParse(inputWords(2), arg2)
                End If
            End If
        Else
            parsedDistribution = "Normal"
        End If
        Return parsedDistribution
    End Function

    Private Sub updateDescription()
        Dim arg1, arg2 As Double
        arg1 = 0
        arg2 = 0
        ' Nothing is rewritten unless both boxes parse. TextBox_Leave keeps them numeric, so a
        ' disabled second box still holds a number.
        If Double.TryParse(arg1TextBox.Text, arg1) And Double.TryParse(arg2TextBox.Text, arg2) Then
            Select Case SelectDistribution.Text
                Case "Empirical"
                    ' Empirical shows only its ID; Exponential and Rayleigh use a single argument.
                    distributionTextBox.Text = SelectDistribution.Text + "(" + empiricalID.ToString() + ")"

                Case "Exponential", "Rayleigh"
                    distributionTextBox.Text = SelectDistribution.Text & "(" & arg1.ToString() + ")"
                Case Else
                    distributionTextBox.Text = SelectDistribution.Text & "(" & arg1.ToString() & "," & arg2.ToString() & ")"
            End Select

            distribution = distributionTextBox.Text
            Try
                If SelectDistribution.Text <> "Empirical" Then
                    ' The mean and variance fields go in as the first two arguments, and the
                    ' rounding below works on whatever they then hold.
                    Form1.call_getMixture2(mean, variance, 0, TypeCode.getIdentifier(SelectDistribution.Text), arg1, arg2, 1)
                ElseIf (empiricalID > 0) Then
                    Dim rows As DataRow()
                    rows = ds1.EmpiricalDistributionTable.Select("ID=" & empiricalID.ToString())
                    Dim numRows As Integer
                    numRows = rows.Length()
                    Dim value() As Double
                    Dim probability() As Double
                    ReDim value(0 To numRows - 1)
                    ReDim probability(0 To numRows - 1)
                    For i As Integer = 0 To numRows - 1
                        value(i) = rows(i).Item("Value")
                        probability(i) = rows(i).Item("Probability")
                    Next i
                    ' With no rows for the ID, the arrays are empty, value(0) throws, and the
                    ' catch sets both results to NaN.
                    Form1.call_getMixtureEmpirical(mean, variance, 0, 1, numRows, value(0), probability(0))
                Else
                    ' An Empirical type with no ID leaves the text as "Empirical(0)" without
                    ' Mean/Variance lines; distribution has already been set.
                    Exit Sub
                End If
            Catch ex As Exception
                ' Errors are logged, and NaN is shown and returned in place of the mean and variance.
                Console.WriteLine(ex.Message & vbNewLine & ex.StackTrace)
                mean = Double.NaN
                variance = Double.NaN
            End Try
            ' Rounding keeps NaN as NaN. For example 2.34567 becomes 2.346, and Str adds a leading
            ' space for non-negative numbers, giving "Mean =  2.346".
            mean = Math.Round(mean, 3)
            variance = Math.Round(variance, 3)
            distributionTextBox.Text = distributionTextBox.Text & vbNewLine & "Mean = " & Str(mean)
            distributionTextBox.Text = distributionTextBox.Text & vbNewLine & "Variance = " & Str(variance)
        End If

    End Sub

    Private Sub SelectDistribution_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectDistribution.TextChanged
        ' Resets everything to the defaults first, so only the selected case has to change what
        ' differs.
        arg1TextBox.Enabled = True
        arg2TextBox.Enabled = True
        arg1Label.Text = ""
        arg2Label.Text = ""
        EditButton.Visible = False
        FormulaBox.Image = Nothing
        If (SelectDistribution.Text = "Normal") Then
            Label2.Text = "Mean:"
            Label3.Text = "Standard deviation:"
            ' The longer Normal label is moved left to stay aligned with its text box.
            Label3.Location = New Point(26, 116)
        Else
            Label2.Text = "Argument1:"
            Label3.Text = "Argument2:"
            Label3.Location = New Point(53, 116)
        End If
        Select Case SelectDistribution.Text
            Case "Normal"
                arg1Label.Text = "m"
                arg2Label.Text = "s"
                FormulaBox.Image = My.Resources.Normal
            Case "LogNormal"
                arg1Label.Text = "m"
                arg2Label.Text = "s"
                FormulaBox.Image = My.Resources.LogNormal
            Case "Uniform"
                arg1Label.Text = "a"
                arg2Label.Text = "b"
                FormulaBox.Image = My.Resources.Uniform
            Case "Exponential"
                arg1Label.Text = "m"
                arg2Label.Text = ""
                arg2TextBox.Enabled = False
                FormulaBox.Image = My.Resources.Exponential
            Case "Rayleigh"
                arg1Label.Text = "s"
                arg2Label.Text = ""
                arg2TextBox.Enabled = False
                FormulaBox.Image = My.Resources.Rayleigh
            Case "Weibull"
                arg1Label.Text = "l"
                arg2Label.Text = "k"
                FormulaBox.Image = My.Resources.Weibull
            Case "Beta"
                arg1Label.Text = "a"
                arg2Label.Text = "b"
                FormulaBox.Image = My.Resources.Beta
            Case "Gamma"
                arg1Label.Text = "k"
                arg2Label.Text = "q"
                FormulaBox.Image = My.Resources.Gamma
            Case "Empirical"
                ' Empirical parameters come from the table, so both boxes are locked and the edit
                ' button is shown.
                arg1TextBox.Enabled = False
                arg2TextBox.Enabled = False
                EditButton.Visible = True
                FormulaBox.Image = My.Resources.Empirical

        End Select

        updateDescription()
    End Sub

    Private Sub TextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles arg1TextBox.Leave, arg2TextBox.Leave
        Dim val As Double
        Dim text1 As TextBox = DirectCast(sender, TextBox)
        val = 0
        ' Unparsable text becomes 0, for example "abc" turns into "0", so updateDescription's
        ' TryParse calls always succeed.
        Double.TryParse(text1.Text, val)
        text1.Text = val
        updateDescription()
    End Sub

    Private Sub updateMeanVarianceCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles updateMeanVarianceCheckBox.CheckedChanged
        updateBack = updateMeanVarianceCheckBox.Checked
    End Sub

    Private Sub EditButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditButton.Click
        Dim dialog As New EmpiricalDistributionDialog
        dialog.ds1 = ds1
        ' The temporary table is the working copy the editor dialog changes, seeded with the rows
        ' of the current ID.
        ds1.TempDistributionTable.Clear()
        If (empiricalID > 0) Then
            Dim rows As DataRow()
            rows = ds1.EmpiricalDistributionTable.Select("ID=" & empiricalID.ToString())
            Dim row As DataRow
            For Each row In rows
                ds1.TempDistributionTable.AddTempDistributionTableRow(row("Value"), row("Probability"))
            Next
        End If

        If dialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' A new ID is the largest stored ID plus one; IDs 1 and 3 give 4, and an empty table
            ' gives 1.
            If empiricalID = 0 Then
                Dim rows As DataRow()
                rows = ds1.EmpiricalDistributionTable.Select("", "ID DESC")
                If rows.Length > 0 Then
                    empiricalID = rows(0).Item("ID") + 1
                Else
                    empiricalID = 1
                End If
            Else
                ' For an existing ID, the old rows are deleted so the temporary rows below fully
                ' replace them.
                Dim rows As DataRow()
                rows = ds1.EmpiricalDistributionTable.Select("ID=" & empiricalID.ToString())
                Dim row As DataRow
                For Each row In rows
                    ds1.EmpiricalDistributionTable.RemoveEmpiricalDistributionTableRow(row)
                Next
            End If
            Dim tempRow As DataRow
            ' dialog.ds1 is the same DataSet as ds1, so these rows land in this form's table. On
            ' Cancel the stored rows stay unchanged, but the temporary table keeps its edits.
            For Each tempRow In dialog.ds1.TempDistributionTable.Rows
                dialog.ds1.EmpiricalDistributionTable.AddEmpiricalDistributionTableRow(empiricalID, tempRow("Value"), tempRow("Probability"))
            Next
            updateDescription()
        End If
        dialog.Dispose()
    End Sub
End Class
