''' <summary>
''' Data binding as it works on Windows, where Mono differs.
''' </summary>
Module liaisons

    ''' <summary>
    ''' Under Mono a BindingSource chained through a relation (DataSource another BindingSource,
    ''' DataMember the relation) forgets the relation when its parent is empty at start-up, does not
    ''' follow its parent's current row and does not reach a third level. The child list is given
    ''' instead, whenever the parent moves and once now, the rows of the relation for the parent's
    ''' current row.
    ''' </summary>
    Public Sub suivre(parent As BindingSource, enfant As BindingSource, relation As String)
        Dim relier As EventHandler =
            Sub(o, e)
                Dim courant = TryCast(parent.Current, DataRowView)
                If courant Is Nothing Then Exit Sub
                Dim r = courant.Row.Table.DataSet.Relations(relation)
                Dim vue As New DataView(r.ChildTable)
                vue.RowFilter = String.Join(" AND ", r.ChildColumns.Select(Function(c, k) "[" & c.ColumnName & "] = " & litteral(courant.Row(r.ParentColumns(k)))))
                enfant.RaiseListChangedEvents = False
                enfant.DataMember = ""
                enfant.DataSource = vue
                enfant.RaiseListChangedEvents = True
                enfant.ResetBindings(True)
            End Sub
        AddHandler parent.CurrentChanged, relier
        relier(Nothing, Nothing)
    End Sub

    Private Function litteral(valeur As Object) As String
        If TypeOf valeur Is String Then Return "'" & CStr(valeur).Replace("'", "''") & "'"
        If TypeOf valeur Is DBNull Then Return "NULL"
        Return Convert.ToString(valeur, Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Under Mono, Validate does not write the value being typed into its row: each bound value of
    ''' the form is written as soon as it changes.
    ''' </summary>
    Public Sub ecrire_saisie(c As Control)
        For Each b As Binding In c.DataBindings
            b.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
        Next
        For Each enfant As Control In c.Controls
            ecrire_saisie(enfant)
        Next
    End Sub
End Module
