''' <summary>
''' The centres of the exam by IA and IEF. Choosing a centre makes it the current centre of the
''' main window, as RECHERCHER does.
''' </summary>
Public Class F_Explorer

    Private Sub F_Explorer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CentreTableAdapter.Connection.ConnectionString = declaration.cnn
        Me.CentreTableAdapter.Fill(Me.ModelDataSet.centre)
        Me.arbre_centres.Nodes.Clear()
        ' The centre table is read in IA, IEF, name order, so each IA and IEF node is made once.
        For Each c As modelDataSet.centreRow In Me.ModelDataSet.centre
            Dim ia As String = If(c.Isc1Null, "", c.c1)
            Dim iden As String = If(c.Isc2Null, "", c.c2)
            If Not Me.arbre_centres.Nodes.ContainsKey(ia) Then Me.arbre_centres.Nodes.Add(ia, ia)
            Dim n_ia As TreeNode = Me.arbre_centres.Nodes(ia)
            If Not n_ia.Nodes.ContainsKey(iden) Then n_ia.Nodes.Add(iden, iden)
            Dim n_centre As TreeNode = n_ia.Nodes(iden).Nodes.Add(CStr(c.N_centre), If(c.Isc4Null, "", c.c4))
            n_centre.Tag = c.N_centre
        Next
    End Sub

    Private Sub arbre_centres_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles arbre_centres.AfterSelect
        ' Only a centre node carries a number.
        If e.Node.Tag Is Nothing Then Exit Sub
        afficher_centre(CInt(e.Node.Tag))
        F_interface.etat_barre.Text = declaration.nomCentre(declaration.numCentre)
    End Sub

    Private Sub afficher_centre(ByVal x As Integer)
        Try
            declaration.numCentre = x
            F_interface.xn_centre.Text = x
            F_interface.ia_ComboBox.Text = declaration.nomIa(x)
            F_interface.iden_ComboBox.Text = declaration.nomIden(x)
            F_interface.centre_ComboBox.Text = declaration.nomCentre(x)
            F_interface.Label_ia_iden.Text = declaration.nomIa(declaration.numCentre) & " / " & declaration.nomIden(declaration.numCentre)
            F_interface.Label_centre.Text = declaration.nomCentre(x)
        Catch ex As Exception
        End Try
    End Sub
End Class
