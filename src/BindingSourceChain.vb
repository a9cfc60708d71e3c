Imports System.ComponentModel
Imports System.Globalization

''' <summary>
''' Works around Mono's BindingSource (Mono 6.8), which can't carry the master/detail chain of
''' MainFrm.Designer.vb: a BindingSource whose DataSource is another BindingSource loses its
''' DataMember (the relation) in InitializeComponent, can't take it again while the parent list is
''' empty, and AddNew on a DataView leaves Position on the old row. Here each child is bound to its
''' own table and follows the parent's current row through Filter; rows added through a
''' BindingSource become its current row and, in a child, get the parent's key.
''' </summary>
Module BindingSourceChain

    ''' <summary>Shows in child the rows of relation that belong to parent's current row.</summary>
    Public Sub FollowParent(ByVal child As BindingSource, ByVal parent As BindingSource, ByVal relation As DataRelation)
        Dim childColumn As String = relation.ChildColumns(0).ColumnName
        ' Nothing while parent is still chained the designer's way (its rows are then of another table).
        Dim parentKey = Function() As Object
                            Dim row As DataRowView = TryCast(parent.Current, DataRowView)
                            If row Is Nothing OrElse row.Row.Table IsNot relation.ParentTable Then Return Nothing
                            Return row(relation.ParentColumns(0).ColumnName)
                        End Function
        Dim follow = Sub()
                         Dim key As Object = parentKey()
                         Dim filter As String = If(key Is Nothing, "1 = 0", childColumn & " = " & Convert.ToString(key, CultureInfo.InvariantCulture))
                         If child.Filter = filter Then Return
                         ' The child's edit ends and its list empties first: Mono's CurrencyManager
                         ' shows the row at the old position of a shorter list before it moves.
                         child.EndEdit()
                         child.Filter = "1 = 0"
                         child.Filter = filter
                     End Sub

        ' Detached first: DataMember takes only a member of the DataSource it has.
        child.DataSource = Nothing
        child.DataMember = relation.ChildTable.TableName
        follow()
        child.DataSource = relation.DataSet
        AddHandler parent.CurrentChanged, Sub(sender, e)
                                              ' Mono shows the new row in the bound controls only after CurrentChanged,
                                              ' while the handlers that come next read them.
                                              For Each b As Binding In parent.CurrencyManager.Bindings
                                                  b.ReadValue()
                                              Next
                                              follow()
                                          End Sub
        AddHandler parent.ListChanged, Sub(sender, e)
                                           If e.ListChangedType <> ListChangedType.ItemChanged Then follow()
                                       End Sub
        AddHandler child.ListChanged, Sub(sender, e)
                                          Dim row As DataRowView = AddedRow(child, e)
                                          If row IsNot Nothing AndAlso IsDBNull(row(childColumn)) Then row(childColumn) = parentKey()
                                      End Sub
        MoveToAddedRows(child)
    End Sub

    ''' <summary>Makes the row that AddNew adds the current row of source.</summary>
    Public Sub MoveToAddedRows(ByVal source As BindingSource)
        AddHandler source.ListChanged, Sub(sender, e)
                                           If AddedRow(source, e) Is Nothing Then Return
                                           If source.Position <> e.NewIndex Then
                                               source.Position = e.NewIndex
                                           Else
                                               ' The first row of a list: Mono moves there without CurrentChanged.
                                               source.ResetBindings(False)
                                           End If
                                       End Sub
    End Sub

    ''' <summary>
    ''' Writes each bound control's value to the row as it changes: Mono's CurrencyManager doesn't
    ''' take the controls' values when the position moves, nor does its BindingNavigator validate.
    ''' </summary>
    Public Sub PullOnChange(ByVal parent As Control)
        For Each c As Control In parent.Controls
            For Each b As Binding In c.DataBindings
                b.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
            Next
            PullOnChange(c)
        Next
    End Sub

    ''' <summary>
    ''' Keeps each bound grid to as many rows as its list has: Mono's DataView reports a row added with
    ''' AddNew a second time when the row is committed, and Mono's grid adds a row for each report. A
    ''' bound row shows the list's item at its index, so the row too many is the grid's last; removing it
    ''' takes it off the grid only.
    ''' </summary>
    Public Sub KeepGridRowsToList(ByVal parent As Control)
        For Each c As Control In parent.Controls
            Dim grid As DataGridView = TryCast(c, DataGridView)
            Dim source As BindingSource = If(grid Is Nothing, Nothing, TryCast(grid.DataSource, BindingSource))
            If source IsNot Nothing Then
                AddHandler source.ListChanged, Sub(sender, e)
                                                   If e.ListChangedType = ListChangedType.ItemAdded AndAlso grid.Rows.Count > source.Count Then grid.Rows.RemoveAt(grid.Rows.Count - 1)
                                               End Sub
            End If
            KeepGridRowsToList(c)
        Next
    End Sub

    ''' <summary>The row that AddNew added to source's list, or Nothing for any other change.</summary>
    Private Function AddedRow(ByVal source As BindingSource, ByVal e As ListChangedEventArgs) As DataRowView
        If e.ListChangedType <> ListChangedType.ItemAdded OrElse e.NewIndex < 0 OrElse e.NewIndex >= source.Count Then Return Nothing
        Dim row As DataRowView = TryCast(source(e.NewIndex), DataRowView)
        Return If(row IsNot Nothing AndAlso row.IsNew, row, Nothing)
    End Function

End Module
