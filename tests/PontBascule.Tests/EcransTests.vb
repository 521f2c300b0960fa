''' <summary>
''' Checks several administration screens against a fresh database. Each test calls NouvelleBase,
''' seeds rows with Valeur, sets the form's controls directly and clicks its buttons. It then reads
''' the stored result back with a Valeur query or a control's text. Clicks that show message boxes
''' are wrapped in Messages, and its result is compared with the expected message texts. Ouvre's
''' result is compared with the name of the form a click opens.
''' </summary>
Public Class EcransTests

    <Fact>
    Public Sub Bilan_montre_les_pesees_de_la_periode_et_leur_total()
        NouvelleBase()
        ' For a period of 1 to 5 March, A and B are inside and C (1 April) is outside. The totals
        ' are PNet 1000+2000=3000 and PNA2 900+1800=2700.
        Valeur("INSERT INTO Pesee (N_Ticket, DateP1, PNet, PNA2) VALUES ('A', '2025-03-02 08:00:00', 1000, 900), " _
             & "('B', '2025-03-05 17:30:00', 2000, 1800), ('C', '2025-04-01 09:00:00', 5000, 5000)")
        Dim Ecran As New FrmRecherche(FrmRecherche.lstTypeOuverture.AjouterModifier, 0)
        Ecran.Show()
        ' The end picker holds 5 March, yet B at 17:30 that day is still counted, so the whole end
        ' day is included.
        Ecran.DateTimePicker1.Value = New Date(2025, 3, 1) : Ecran.DateTimePicker2.Value = New Date(2025, 3, 5)
        Ecran.Button1.PerformClick()
        Assert.Equal(2, Ecran.DataGridView1.Rows.Count)
        Assert.Equal("3000", Ecran.TextBoxTotalPNet.Text)
        Assert.Equal("2700", Ecran.TextBoxTotalPNA.Text)
        Ecran.Close()
    End Sub

    <Fact>
    Public Sub Reglement_stocke_le_prix_et_le_montant()
        NouvelleBase()
        Valeur("INSERT INTO Pesee (CodePesee, N_Ticket, PNA2, imprime) VALUES (7, '252600007', 1200, 1)")
        Dim Ecran As New FrmReglement
        Ecran.Show()
        Ecran.ComboBox1.SelectedIndex = 0
        Ecran.TextBoxPrix.Text = "850"
        Messages(Sub() Ecran.Button1.PerformClick())
        Assert.Equal(850L, Valeur("SELECT PrixduJour FROM Pesee WHERE CodePesee = 7"))
        ' The amount is PNA2 times the price: 1200 × 850 = 1,020,000.
        Assert.Equal(1020000L, Valeur("SELECT MontantPaye FROM Pesee WHERE CodePesee = 7"))
        ' Clearing the selection and choosing the ticket again must show the saved price.
        Ecran.ComboBox1.SelectedIndex = -1
        Ecran.ComboBox1.SelectedIndex = 0
        Assert.Equal("850", Ecran.TextBoxPrix.Text)
        Ecran.Close()
    End Sub

    <Fact>
    Public Sub La_base_refuse_ce_qu_une_colonne_ne_tient_pas_et_compare_le_texte_sans_casse()
        NouvelleBase()
        Dim Usine As New Entete
        Usine.Show()
        ' The third text does not fit its column, so the save gives only the message "Overflow".
        Usine.TextBox1.Text = "USINE" : Usine.TextBox2.Text = "BP 1" : Usine.TextBox3.Text = "+225 34 71 23 45"
        Assert.Equal({"Overflow"}, Messages(Sub() Usine.btEnregistrer.PerformClick()))
        Usine.Close()
        Dim Liste As New FrmEmballageListe(FrmEmballageListe.lstTypeOuverture.AjouterModifier, "")
        Liste.Show()
        ' A non-numeric "abc" where a number is expected gives the type mismatch message.
        Liste.TextBox1.Text = "ZZ" : Liste.TextBox2.Text = "abc"
        Assert.Equal({"Data type mismatch in criteria expression."}, Messages(Sub() Liste.btAjouter.PerformClick()))
        Liste.Close()
        ' Neither refused save left a row behind.
        Assert.Equal(0L, Valeur("SELECT (SELECT COUNT(*) FROM Entete) + (SELECT COUNT(*) FROM Emballages WHERE Emballage = 'ZZ')"))

        Valeur("INSERT INTO `user` (nomut, motpasse) VALUES ('KOUAME', 'secret')")
        Dim Compte As New ModifUtilisateur
        Compte.Show()
        ' The lower-case name "kouame" finds the account stored as "KOUAME", so the text
        ' comparison ignores case.
        Compte.TextBox1.Text = "kouame" : Compte.TextBox2.Text = "secret" : Compte.TextBox3.Text = "Chien ?" : Compte.TextBox4.Text = "REX"
        Messages(Sub() Compte.Button7.PerformClick())
        Assert.Equal("REX", Valeur("SELECT reponse FROM `user` WHERE nomut = 'KOUAME'"))
        Compte.Close()
    End Sub

    <Fact>
    Public Sub Un_droit_decoche_est_stocke_pour_ce_profil_seul()
        NouvelleBase()
        Valeur("UPDATE Profils SET Pesee = 1, stat = 1 WHERE profil = 'PES'")
        Dim Ecran As New FrmAcces
        Ecran.Show()
        Ecran.ComboBox1.SelectedValue = "PES"
        Assert.True(Ecran.CheckBox3.Checked)
        Ecran.CheckBox3.Checked = False
        Messages(Sub() Ecran.Button1.PerformClick())
        ' Only ADMIN keeps stat=1 after the save, so unchecking CheckBox3 cleared stat for PES
        ' alone. PES's Pesee right stays set.
        Assert.Equal("ADMIN", Valeur("SELECT group_concat(profil) FROM Profils WHERE stat = 1"))
        Assert.True(Valeur("SELECT Pesee FROM Profils WHERE profil = 'PES'"))
        Ecran.Close()
    End Sub

    <Fact>
    Public Sub Un_compte_cree_est_retrouve_par_PoseQuestion()
        NouvelleBase()
        Dim Ecran As New InitUtilisateur
        Ecran.Show()
        Ouvre(Sub() Clic(Ecran.Label4))
        Ecran.TextBox2.Text = "secret" : Ecran.TextBox3.Text = "Ville ?" : Ecran.TextBox4.Text = "abidjan"
        ' With no user name the save is refused, and the user table still holds only the one row
        ' it began with.
        Assert.Equal({"Vous avez mal renseigné les champs"}, Messages(Sub() Ecran.Button3.PerformClick()))
        Assert.Equal(1L, Valeur("SELECT COUNT(*) FROM `user`"))
        Ecran.TextBox1.Text = "paul" : Ecran.ComboBox1.Text = "PES"
        Messages(Sub() Ecran.Button3.PerformClick())
        ' The name typed as "paul" is stored in capitals.
        Assert.Equal("PES", Valeur("SELECT legroupe FROM `user` WHERE nomut = 'PAUL'"))
        Dim Question As New PoseQuestion
        Question.Show()
        Question.TextBox1.Text = "paul"
        Question.Button1.PerformClick()
        ' PoseQuestion finds the new account from the lower-case name and shows its question.
        Assert.Equal("Votre Question: Ville ?", Question.Label3.Text)
        Question.Close()
        Assert.Equal("ModifUtilisateur", Ouvre(Sub() Clic(Ecran.Label5)))
        Assert.Equal("PoseQuestion", Ouvre(Sub() Clic(Ecran.Label6)))
        Ecran.Close()
    End Sub

End Class
