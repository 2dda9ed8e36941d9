''' <summary>
''' Mono only: Mono's DataGridView mishandles the "*" row of a grid bound through a BindingSource
''' (AddNew twice, row ended after one cell, extra row on commit), so that row is driven here
''' instead, as Windows' .NET Framework drives it.
''' </summary>
Module MonoNewRow

    ''' <summary>Drives the "*" row of g; a row that its table refuses goes to dataError.</summary>
    Sub Drive(ByVal g As DataGridView, ByVal dataError As DataGridViewDataErrorEventHandler)
        Dim bs As BindingSource = CType(g.DataSource, BindingSource)
        Dim pending As Func(Of Boolean) = Function() bs.Count > 0 AndAlso CType(bs(bs.Count - 1), DataRowView).IsNew
        ' Commits the pending row; False when its table refuses it.
        Dim commit As Func(Of Boolean) = Function()
                                             Try
                                                 bs.EndEdit()
                                                 Return True
                                             Catch ex As Exception
                                                 dataError(g, New DataGridViewDataErrorEventArgs(ex, g.CurrentCell.ColumnIndex, bs.Count - 1, DataGridViewDataErrorContexts.Commit))
                                                 Return False
                                             End Try
                                         End Function
        ' No cell of the pending row has received a value (an empty text is none), nor is being typed
        ' in.
        Dim untouched As Func(Of Boolean) = Function()
                                                Dim row As DataRow = CType(bs(bs.Count - 1), DataRowView).Row
                                                Return Not (g.IsCurrentCellInEditMode AndAlso g.EditingControl.Text <> "") AndAlso row.Table.Columns.Cast(Of DataColumn).All(Function(c) c.AutoIncrement OrElse row(c).ToString() = "")
                                            End Function
        ' Drops the pending row, as Windows drops a new row left untouched.
        Dim drop As MethodInvoker = Sub()
                                        If g.IsCurrentCellInEditMode Then g.CancelEdit()
                                        bs.CancelEdit()
                                    End Sub

        ' The current cell moves onto the "*" row: keep Mono's own new-row code out of this move
        ' (AllowNew off until the selection follows it), commit the row just left, or drop it once the
        ' move is over when it is untouched, as Windows does, and make the "*" row current (Mono may
        ' have moved on to the last row of the table).
        AddHandler g.RowEnter, Sub(s, e)
                                   If e.RowIndex <> g.NewRowIndex Then Exit Sub
                                   bs.RaiseListChangedEvents = False : bs.AllowNew = False : bs.RaiseListChangedEvents = True
                                   If pending() AndAlso untouched() Then g.BeginInvoke(drop) : Exit Sub
                                   Dim row As Integer = If(commit(), e.RowIndex, bs.Count - 1)
                                   If g.CurrentCell.RowIndex <> row Then g.BeginInvoke(New MethodInvoker(Sub() g.CurrentCell = g(e.ColumnIndex, row)))
                               End Sub
        ' The selection follows every move of the current cell: AllowNew is on again.
        AddHandler g.SelectionChanged, Sub(s, e) bs.ResetAllowNew()
        ' The first edit in the "*" row: add the pending row now and edit that row instead.
        AddHandler g.CellBeginEdit, Sub(s, e)
                                        If e.RowIndex < bs.Count Then Exit Sub
                                        e.Cancel = True
                                        bs.AddNew()
                                        g.CurrentCell = g(e.ColumnIndex, bs.Count - 1)
                                        g.BeginEdit(True)
                                    End Sub
        ' A click on another row of the table commits the pending row first, as Mono would throw on
        ' it there; a row that is untouched, or that the table refuses, is dropped.
        AddHandler g.MouseDown, Sub(s, e)
                                    Dim row As Integer = g.HitTest(e.X, e.Y).RowIndex
                                    If row < 0 OrElse row >= bs.Count - 1 OrElse Not pending() Then Exit Sub
                                    If untouched() Then drop() : Exit Sub
                                    g.EndEdit()
                                    If Not commit() Then drop()
                                End Sub
        ' Leaving the grid for another control commits or drops the pending row, as Windows does (Mono
        ' also validates the grid when its form is activated anew, on a control that holds the grid).
        AddHandler g.Validated, Sub(s, e)
                                    Dim active As Control = g.FindForm().ActiveControl
                                    If active Is Nothing OrElse active Is g OrElse active.Contains(g) OrElse Not pending() Then Exit Sub
                                    If untouched() Then drop() : Exit Sub
                                    g.EndEdit()
                                    commit()
                                End Sub
        ' A cell of the pending row that does not parse makes Mono's EndEdit commit the row, which
        ' throws when its table refuses it: the row is committed here first, or else dropped (at once
        ' when it is untouched: Mono fails to parse an empty number cell, which Windows takes as none).
        AddHandler g.DataError, Sub(s, e)
                                    If Not g.IsCurrentCellInEditMode OrElse Not pending() OrElse e.RowIndex <> bs.Count - 1 OrElse Not untouched() AndAlso commit() Then Exit Sub
                                    drop()
                                End Sub
        ' Committing a pending row raises ItemAdded again; Mono's grid would add an extra row for it.
        AddHandler CType(bs.List, DataView).Table.RowChanging, Sub(s, e) If e.Action = DataRowAction.Add AndAlso pending() AndAlso CType(bs(bs.Count - 1), DataRowView).Row Is e.Row Then bs.RaiseListChangedEvents = False
        AddHandler CType(bs.List, DataView).Table.RowChanged, Sub(s, e) bs.RaiseListChangedEvents = True
    End Sub

End Module
