''' <summary>
''' Data binding as it works on Windows, where Mono differs.
''' </summary>
Module liaisons

    ''' <summary>
    ''' Under Mono a BindingSource chained through a relation (DataSource another BindingSource,
    ''' DataMember the relation) forgets the relation when its parent is empty at start-up, does not
    ''' follow its parent's current row and does not reach a third level. The child list is given
    ''' instead, whenever the parent moves and once now, the rows of the relation for the parent's
    ''' current row, as Windows gives them: a view that keeps the relation apart from the filter the
    ''' screen sets, and gives a row added to it the parent's key.
    ''' </summary>
    Public Sub suivre(parent As BindingSource, enfant As BindingSource, relation As String)
        Dim relier As EventHandler =
            Sub(o, e)
                Dim courant = TryCast(parent.Current, DataRowView)
                If courant Is Nothing Then Exit Sub
                enfant.RaiseListChangedEvents = False
                ' Emptied first, the list never shows the parent's rows to the controls bound to it.
                enfant.DataSource = Nothing
                enfant.DataMember = ""
                enfant.DataSource = courant.CreateChildView(relation)
                enfant.RaiseListChangedEvents = True
                enfant.ResetBindings(True)
            End Sub
        AddHandler parent.CurrentChanged, relier
        relier(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Under Mono a row added by AddNew does not become the current row of its BindingSource, and a
    ''' grid does not follow its BindingSource's position, nor write a value given to a cell of a new
    ''' row into that row, nor read its columns again when its BindingSource is given another list:
    ''' the new row is made current, the grid's current cell is moved with the position, each value
    ''' given to a bound cell is written into its row, and the grid is bound again to a new list.
    ''' Nor does the grid know that a row it shows is the row it was adding: it shows it once more when
    ''' the row is committed, and a line that holds no row of the list is dropped. A grid whose list is
    ''' emptied while one of its cells is edited keeps that cell as its current one and shows no row
    ''' again: the edit is ended first, as Validate ends it on Windows.
    ''' </summary>
    Public Sub suivre_grille(grille As DataGridView)
        Dim source = CType(grille.DataSource, BindingSource)
        AddHandler source.DataSourceChanged,
            Sub(o, e)
                grille.DataSource = Nothing
                grille.DataSource = source
            End Sub
        Dim placer As EventHandler =
            Sub(o, e)
                Dim colonne = grille.Columns.Cast(Of DataGridViewColumn)().FirstOrDefault(Function(c) c.Visible)
                If colonne Is Nothing OrElse source.Position < 0 OrElse source.Position >= grille.Rows.Count Then Exit Sub
                If grille.CurrentCell Is Nothing OrElse grille.CurrentCell.RowIndex <> source.Position Then grille.CurrentCell = grille.Rows(source.Position).Cells(colonne.Index)
            End Sub
        Dim vue = TryCast(source.List, DataView)
        If vue IsNot Nothing Then AddHandler vue.Table.TableClearing, Sub(o, a) grille.EndEdit()
        AddHandler source.ListChanged,
            Sub(o, a)
                oter_lignes_vides(grille)
                If a.ListChangedType <> ComponentModel.ListChangedType.ItemAdded OrElse a.NewIndex < 0 OrElse a.NewIndex >= source.Count Then Exit Sub
                Dim nouvelle = TryCast(source(a.NewIndex), DataRowView)
                If nouvelle Is Nothing OrElse Not nouvelle.IsNew Then Exit Sub
                source.Position = a.NewIndex
                placer(Nothing, Nothing)
            End Sub
        AddHandler source.PositionChanged, placer
        AddHandler grille.RowsAdded, Sub(o, a) placer(o, a)
        AddHandler grille.CellValueChanged,
            Sub(o, a)
                If a.RowIndex < 0 OrElse a.ColumnIndex < 0 Then Exit Sub
                Dim ligne = TryCast(grille.Rows(a.RowIndex).DataBoundItem, DataRowView)
                Dim nom = grille.Columns(a.ColumnIndex).DataPropertyName
                If ligne Is Nothing OrElse String.IsNullOrEmpty(nom) Then Exit Sub
                Dim valeur = If(grille.Rows(a.RowIndex).Cells(a.ColumnIndex).Value, DBNull.Value)
                If Not Equals(ligne(nom), valeur) Then ligne(nom) = valeur
            End Sub
        ' Windows raises CellContentClick with the header's column and row -1 for a click on a
        ' column's header, and a "+" header adds the first row of an empty grid; Mono raises only
        ' ColumnHeaderMouseClick, and its OnCellContentClick takes no header's cell. Once the click is
        ' over, the grid's CellContentClick handlers are called, unless the host raised the event.
        Dim hote = False
        AddHandler grille.CellContentClick, Sub(o, a) hote = hote OrElse a.RowIndex < 0
        AddHandler grille.ColumnHeaderMouseClick,
            Sub(o, a)
                grille.BeginInvoke(
                    Sub()
                        Dim cle = GetType(DataGridView).GetField("CellContentClickEvent", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
                        Dim evenements = CType(GetType(ComponentModel.Component).GetProperty("Events", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(grille), ComponentModel.EventHandlerList)
                        If Not hote AndAlso cle IsNot Nothing Then CType(evenements(cle.GetValue(Nothing)), DataGridViewCellEventHandler)(grille, New DataGridViewCellEventArgs(a.ColumnIndex, -1))
                        hote = False
                    End Sub)
            End Sub
    End Sub

    ''' <summary>
    ''' Under Mono a grid shows a row it was adding once more when the row is committed: the lines
    ''' that hold no row of the list are dropped.
    ''' </summary>
    Public Sub oter_lignes_vides(grille As DataGridView)
        For Each ligne In grille.Rows.Cast(Of DataGridViewRow)().Where(Function(l) Not l.IsNewRow AndAlso l.DataBoundItem Is Nothing).ToList()
            grille.Rows.Remove(ligne)
        Next
    End Sub

    ''' <summary>
    ''' Under Mono, Validate does not write the value being typed into its row: each bound value of
    ''' the form is written as soon as it changes; a blank one holds no number or date, and a list
    ''' showing no row gives a null. A drop-down list shows no choice for a row without a value (or
    ''' with a blank one), and writes each choice made in it.
    ''' </summary>
    Public Sub ecrire_saisie(c As Control)
        If TypeOf c Is DataGridView Then ecrire_grilles(c)
        For Each b As Binding In c.DataBindings
            b.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
            AddHandler b.Parse, Sub(o, a) If a.Value Is Nothing OrElse ("".Equals(a.Value) AndAlso a.DesiredType IsNot GetType(String)) Then a.Value = DBNull.Value
            ' A date shown without its seconds would be written back changed, which Mono refuses
            ' while a new row is being added: it is shown whole.
            AddHandler b.Format, Sub(o, a) If TypeOf a.Value Is Date AndAlso a.DesiredType Is GetType(String) Then a.Value = CDate(a.Value).ToString()
            Dim liste = TryCast(c, ComboBox), lien = b
            If liste IsNot Nothing Then
                AddHandler b.Format, Sub(o, a) If a.Value Is DBNull.Value OrElse "".Equals(a.Value) Then liste.SelectedIndex = -1
                AddHandler liste.SelectedIndexChanged, Sub(o, a) If liste.SelectedIndex >= 0 Then lien.WriteValue()
            End If
        Next
        For Each enfant As Control In c.Controls
            ecrire_saisie(enfant)
        Next
    End Sub

    ''' <summary>
    ''' Under Mono, Validate does not end the edit of a grid's cell either: what is typed into a cell of
    ''' each grid of the form is written into its row as it is typed.
    ''' </summary>
    Public Sub ecrire_grilles(c As Control)
        Dim grille = TryCast(c, DataGridView)
        If grille IsNot Nothing Then
            Dim ecrire As EventHandler = Sub(o, a) If grille.IsCurrentCellInEditMode Then grille.CommitEdit(DataGridViewDataErrorContexts.Commit)
            AddHandler grille.EditingControlShowing,
                Sub(o, a)
                    RemoveHandler a.Control.TextChanged, ecrire
                    AddHandler a.Control.TextChanged, ecrire
                End Sub
        End If
        For Each enfant As Control In c.Controls
            ecrire_grilles(enfant)
        Next
    End Sub

    ''' <summary>
    ''' Under Mono a BindingSource tells of its new current row before the controls bound to it show
    ''' that row: the controls of the form read it first.
    ''' </summary>
    Public Sub lire(c As Control, source As BindingSource)
        For Each b As Binding In c.DataBindings
            If b.DataSource Is source Then b.ReadValue()
        Next
        For Each enfant As Control In c.Controls
            lire(enfant, source)
        Next
    End Sub
End Module
