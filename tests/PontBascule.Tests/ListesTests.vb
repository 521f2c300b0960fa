''' <summary>
''' Each list screen is driven as a user would drive it: a fresh database, a code and a value typed
''' into the two boxes, then the add button. The new row is then picked in the grid and its value
''' changed, and the result is read straight from the table. The shared helper takes the screen, the
''' table, the code column and the column that the second box fills. The last test shows that the
''' client screen refuses an empty name.
''' </summary>
Public Class ListesTests

    ' Adds the row ZZ / 1, chooses it in the list and modifies it to ZZ / 2.
    Private Sub Ajoute_puis_modifie(ByVal Ecran As FrmListe, ByVal Table As String, ByVal Code As String, ByVal Colonne As String)
        NouvelleBase()
        Ecran.Show()
        Ecran.TextBox1.Text = "ZZ" : Ecran.TextBox2.Text = "1"
        Ecran.btAjouter.PerformClick()
        ' Single throws unless exactly one grid row has code ZZ, so the add must have stored one
        ' row and the grid must show it.
        Ecran.DataGridView1.CurrentCell = (From R As DataGridViewRow In Ecran.DataGridView1.Rows
                                           Where R.DataBoundItem(Code).ToString = "ZZ").Single.Cells(0)
        ' Making the row current must copy its value back into the second box.
        Assert.Equal("1", Ecran.TextBox2.Text)
        Ecran.TextBox2.Text = "2"
        Ecran.btModifier.PerformClick()
        Assert.Equal("2", CStr(Valeur("SELECT " & Colonne & " FROM " & Table & " WHERE " & Code & "='ZZ'")))
        Ecran.Close()
    End Sub

    <Fact>
    Public Sub Fournisseurs_ajout_et_modification()
        Ajoute_puis_modifie(New FrmFournisseurListe(FrmFournisseurListe.lstTypeOuverture.AjouterModifier, 0), "Fournisseurs", "CodeFournisseur", "idFournisseur")
    End Sub

    <Fact>
    Public Sub Clients_ajout_et_modification()
        Ajoute_puis_modifie(New FrmClientListe(FrmClientListe.lstTypeOuverture.AjouterModifier, 0), "Clients", "CodeClient", "NomClient")
    End Sub

    <Fact>
    Public Sub Produits_ajout_et_modification()
        Ajoute_puis_modifie(New FrmProduitListe(FrmProduitListe.lstTypeOuverture.AjouterModifier, 0), "Produits", "CodeProduit", "label")
    End Sub

    <Fact>
    Public Sub Emballages_ajout_et_modification()
        Ajoute_puis_modifie(New FrmEmballageListe(FrmEmballageListe.lstTypeOuverture.AjouterModifier, ""), "Emballages", "Emballage", "pem")
    End Sub

    <Fact>
    Public Sub Un_nom_de_client_vide_est_refuse()
        NouvelleBase()
        Dim Ecran As New FrmClientListe(FrmClientListe.lstTypeOuverture.AjouterModifier, 0)
        Ecran.Show()
        Ecran.TextBox1.Text = "C1" : Ecran.TextBox2.Text = ""
        Ecran.btAjouter.PerformClick()
        Assert.Equal("Veuillez saisir le nom du client.", Ecran.ErrorProvider1.GetError(Ecran.TextBox2))
        ' SQLite gives COUNT back as a Long, so the expected zero is 0L.
        Assert.Equal(0L, Valeur("SELECT COUNT(*) FROM Clients"))
        Ecran.Close()
    End Sub

End Class
