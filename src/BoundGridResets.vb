''' <summary>
''' Under Mono a DataGridView bound through a BindingSource loses its rows when an empty table gets
''' its first rows: the grid moves onto its new-row line before it has added the data rows, starts
''' a new record there and fails, so the rows never show. Analysis_Form fills and refills its tables
''' this way (Form4_Load, FillClustersTable and the analysis). Passing every change of a list on to
''' the grids as a full reset lets them take the rows in before the position moves.
''' </summary>
Friend Module BoundGridResets

    ''' <summary>Makes each BindingSource in the container pass its list's changes on as resets.</summary>
    Friend Sub PassListChangesAsResets(ByVal container As System.ComponentModel.IContainer)
        For Each source As BindingSource In container.Components.OfType(Of BindingSource)()
            Dim list As System.ComponentModel.IBindingList = TryCast(source.List, System.ComponentModel.IBindingList)
            If list Is Nothing Then Continue For
            source.RaiseListChangedEvents = False
            AddHandler list.ListChanged, Sub(sender As Object, e As System.ComponentModel.ListChangedEventArgs)
                                             source.RaiseListChangedEvents = True
                                             If e.ListChangedType = System.ComponentModel.ListChangedType.ItemChanged Then
                                                 source.ResetItem(e.NewIndex)
                                             Else
                                                 source.ResetBindings(True)
                                             End If
                                             source.RaiseListChangedEvents = False
                                         End Sub
        Next
    End Sub
End Module
