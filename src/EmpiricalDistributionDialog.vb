''' <summary>
''' Fills ds1's TempDistributionTable with pairs of an x value and a cumulative probability, which
''' the grid shows and lets the user edit. The histogram loader converts frequencies into running
''' shares, and the CDF loader stores the pairs as given. Both loaders read each line of the file as
''' two comma-separated numbers and clear the table before parsing. The OK and Cancel buttons only
''' set DialogResult and close the dialog.
''' </summary>
Public Class EmpiricalDistributionDialog

    ''' <summary>
    ''' Dataset supplied from outside the dialog; both loaders write into its TempDistributionTable,
    ''' and the grid binds to that table on load.
    ''' </summary>
    Public ds1 As DataSet1

    Private Sub Dialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' ds1 must be assigned before the form loads, or the grid gets no table to bind. Through a
        ' BindingSource, Mono keeps the table, and the grid's "*" row can be driven (MonoNewRow).
        Me.DataGridView1.DataSource = New BindingSource(Me.ds1, "TempDistributionTable")
        If Type.GetType("Mono.Runtime") IsNot Nothing Then MonoNewRow.Drive(DataGridView1, AddressOf DataGridView1_DataError)
    End Sub
    Private Sub LoadHistogramButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LoadHistogramButton.Click
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim fName As String
            fName = OpenFileDialog1.FileName
            If System.IO.File.Exists(fName) Then
                ' The table is cleared before parsing, so a file with no usable lines, or with
                ' frequencies summing to zero, leaves the table empty rather than keeping old
                ' rows.
                Me.ds1.TempDistributionTable.Clear()
                Dim data As String = ""
                Dim separate() As String
                Dim rowNumber As Integer
                Dim xValue, frequency As Double
                Dim sum, runningSum As Double
                Dim xValues As List(Of Double) = New List(Of Double)
                Dim frequencies As List(Of Double) = New List(Of Double)
                sum = 0
                runningSum = 0

                Using sr As New System.IO.StreamReader(fName)
                    ' Peek returns -1 at the end of the stream, so each pass reads one line until
                    ' the file is exhausted.
                    Do While sr.Peek() <> -1
                        data = sr.ReadLine()
                        separate = Split(data, ",")
                        ' Lines that are empty or lack the comma are skipped.
                        If separate.Length > 1 AndAlso Double.TryParse(separate(0), xValue) AndAlso Double.TryParse(separate(1), frequency) Then
                            xValues.Add(xValue)
                            frequencies.Add(frequency)
                            ' The total has to be known before any row is written, because each
                            ' row stores a share of it; this forces the two passes.
                            sum += frequency
                        End If
                    Loop
                End Using
                ' Frequencies that sum to zero give no shares, and the table stays empty.
                If sum = 0 Then Exit Sub

                ' The second pass writes running shares rounded to 3 decimals, in file order and
                ' unsorted. For lines "1,2", "2,3" and "3,5" the sum is 10, giving rows (1,0.2),
                ' (2,0.5) and (3,1).
                For rowNumber = 0 To xValues.Count - 1
                    runningSum += frequencies(rowNumber)
                    Me.ds1.TempDistributionTable.AddTempDistributionTableRow(xValues(rowNumber), Math.Round(runningSum / sum, 3))
                Next
            Else
                ' The table is untouched here, because Clear runs only when the file exists.
                MsgBox("File Does Not Exist")
            End If
        End If

    End Sub
    Private Sub LoadCDFButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LoadCDFButton.Click
        Dim frequency As Double
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim fName As String
            fName = OpenFileDialog1.FileName
            If System.IO.File.Exists(fName) Then
                Me.ds1.TempDistributionTable.Clear()
                Dim data As String = ""
                Dim separate() As String
                Dim xValue As Double

                Using sr As New System.IO.StreamReader(fName)
                    Do While sr.Peek() <> -1
                        data = sr.ReadLine()
                        separate = Split(data, ",")
                        ' Lines that are empty or lack the comma are skipped.
                        If separate.Length > 1 AndAlso Double.TryParse(separate(0), xValue) AndAlso Double.TryParse(separate(1), frequency) Then
                            ' The second column is stored as read, with no running sum,
                            ' normalising or rounding, unlike the histogram loader.
                            Me.ds1.TempDistributionTable.AddTempDistributionTableRow(xValue, frequency)
                        End If
                    Loop
                End Using

            Else
                MsgBox("File Does Not Exist")
            End If
        End If
    End Sub
    ''' <summary>
    ''' This only sets the result. Loaded rows are already in ds1, so Cancel does not undo a load.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    ''' <summary>
    ''' On Mono the same handler is also passed to MonoNewRow.Drive in Dialog_Load.
    ''' </summary>
    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        MessageBox.Show("Error found in the input.")
    End Sub
End Class
