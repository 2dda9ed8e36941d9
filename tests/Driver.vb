Imports System.Globalization
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the real Form1 on a thread of its own, as the program shows it, and answers the modal
''' dialogs it opens in the order the test queued them. Message boxes are answered OK and their
''' texts kept in messages.
''' </summary>
Public Class Driver
    Public form As ScEvaM2.Form1
    Public ReadOnly messages As New List(Of String)
    Private ReadOnly answers As New Queue(Of KeyValuePair(Of Type, Action(Of Form)))
    Private ReadOnly answering As New HashSet(Of Form)
    Private WithEvents timer As New System.Windows.Forms.Timer With {.Interval = 20}

    ''' <summary>
    ''' Runs body on a new STA thread with a driver whose form was opened with the two
    ''' configuration steps answered: machine configuration, then measure.
    ''' </summary>
    Public Shared Sub Run(ByVal config As String, ByVal measure As String, ByVal body As Action(Of Driver))
        Run(config, measure, Sub(f)
                             End Sub, body)
    End Sub

    ''' <summary>
    ''' As Run, with setup filling the shown form's tables, as a user would type them.
    ''' </summary>
    Public Shared Sub Run(ByVal config As String, ByVal measure As String, ByVal setup As Action(Of ScEvaM2.Form1), ByVal body As Action(Of Driver))
        Dim failure As Exception = Nothing
        Dim t As New Thread(Sub()
                                Dim d As New Driver
                                Try
                                    d.timer.Start()
                                    d.Configure(config, measure)
                                    d.form = New ScEvaM2.Form1
                                    d.form.Show()
                                    Pump()
                                    Assert.Empty(d.answers)
                                    setup(d.form)
                                    body(d)
                                Catch ex As Exception
                                    failure = ex
                                Finally
                                    d.timer.Stop()
                                    If d.form IsNot Nothing Then d.form.Dispose()
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        t.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>
    ''' Types a row into the grid's "*" row as a user does: each cell made current, edited and
    ''' ended; an empty value leaves its cell untouched.
    ''' </summary>
    Public Shared Sub TypeRow(ByVal grid As DataGridView, ByVal ParamArray values As String())
        Dim row As Integer = grid.RowCount - 1
        For column As Integer = 0 To values.Length - 1
            If values(column) = "" Then Continue For
            grid.CurrentCell = grid(column, row)
            Pump()
            grid.BeginEdit(True)
            grid.EditingControl.Text = values(column)
            grid.EndEdit()
        Next
    End Sub

    ''' <summary>Lets the form's message loop run what the program handed it to run later.</summary>
    Public Shared Sub Pump()
        For i As Integer = 1 To 20
            Application.DoEvents()
            Thread.Sleep(10)
        Next
    End Sub

    ''' <summary>Queues the answers to the two configuration steps: machine configuration, then measure.</summary>
    Public Sub Configure(ByVal config As String, ByVal measure As String)
        Expect(Of ScEvaM2.MachineConfigDialog)(Sub(f)
                                                   f.ListBox1.SelectedItem = config
                                                   f.OK_Button.PerformClick()
                                               End Sub)
        Expect(Of ScEvaM2.ObjectiveDialog)(Sub(f)
                                               f.ListBox1.SelectedItem = measure
                                               f.OK_Button.PerformClick()
                                           End Sub)
    End Sub

    ''' <summary>Queues the answer to the next dialog of type T.</summary>
    Public Sub Expect(Of T As Form)(ByVal answer As Action(Of T))
        answers.Enqueue(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) answer(CType(f, T))))
    End Sub

    ''' <summary>Queues the answer to the next file dialog: the file at path.</summary>
    Public Sub ExpectFile(ByVal dialog As FileDialog, ByVal path As String)
        Expect(Of Form)(Sub(f)
                            CType(GetType(FileDialog).GetField("fileNameComboBox", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog), ComboBox).Text = path
                            CType(f.AcceptButton, Button).PerformClick()
                        End Sub)
    End Sub

    ' Answers the newest modal form, from the message loop, so that an answer may open another
    ' dialog; one that the test did not expect is cancelled and noted.
    Private Sub timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer.Tick
        Dim f As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(o) o.Visible And o.Modal)
        If f Is Nothing OrElse answering.Contains(f) Then Return
        If f.GetType().Name = "MessageBoxForm" Then
            messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
            f.DialogResult = DialogResult.OK
        ElseIf answers.Count > 0 AndAlso answers.Peek().Key.IsInstanceOfType(f) Then
            Dim answer As Action(Of Form) = answers.Dequeue().Value
            answering.Add(f)
            f.BeginInvoke(Sub()
                              answer(f)
                              answering.Remove(f)
                          End Sub)
        Else
            messages.Add("unexpected " & f.GetType().Name)
            f.DialogResult = DialogResult.Cancel
        End If
    End Sub

    ''' <summary>Clicks a toolbar button and checks that every queued dialog was answered.</summary>
    Public Sub Click(ByVal button As ToolStripItem)
        button.PerformClick()
        Assert.True(answers.Count = 0, "A dialog was not shown; messages: " & String.Join(" | ", messages))
    End Sub

    ''' <summary>Double-clicks a grid cell, as the grid raises it.</summary>
    Public Sub DoubleClick(ByVal grid As DataGridView, ByVal column As Integer, ByVal row As Integer)
        Raise(grid, "OnCellDoubleClick", New DataGridViewCellEventArgs(column, row))
        Assert.True(answers.Count = 0, "A dialog was not shown; messages: " & String.Join(" | ", messages))
    End Sub

    ''' <summary>Raises a grid's event through its protected On method, as the grid does.</summary>
    Public Shared Sub Raise(ByVal grid As DataGridView, ByVal method As String, ByVal e As EventArgs)
        GetType(DataGridView).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New Type() {e.GetType()}, Nothing).Invoke(grid, New Object() {e})
    End Sub

    ''' <summary>The expectations and variances in the output box, oldest first.</summary>
    Public Function Results() As List(Of Double())
        Dim list As New List(Of Double())
        For Each match As Match In Regex.Matches(form.OutputBox.Text, "Expectation of\s+\[.*?\] = \[\s*(\S+) \]\s+Variance of\s+\[.*?\] = \[\s*(\S+) \]")
            list.Add(New Double() {Double.Parse(match.Groups(1).Value, CultureInfo.InvariantCulture), Double.Parse(match.Groups(2).Value, CultureInfo.InvariantCulture)})
        Next
        Return list
    End Function

    ''' <summary>The newest expectation and variance in the output box.</summary>
    Public Function Last() As Double()
        Dim list As List(Of Double()) = Results()
        Assert.NotEmpty(list)
        Return list(list.Count - 1)
    End Function
End Class
