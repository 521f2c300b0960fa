''' <summary>
''' Checks that the Entete screen keeps one company header row. The first save inserts it, a
''' reopened screen shows it, and a later save updates it in place. A missing name blocks the save.
''' </summary>
Public Class EnteteTests

    <Fact>
    Public Sub Valider_insere_puis_met_a_jour_l_entete()
        NouvelleBase()
        Dim Ecran As New Entete
        Ecran.Show()
        Ecran.TextBox1.Text = "USINE" : Ecran.TextBox2.Text = "BP 1" : Ecran.TextBox3.Text = "0102"
        Ecran.btEnregistrer.PerformClick()
        Assert.Equal("USINE", Valeur("SELECT Dénomitation FROM Entete"))

        ' The second screen starts from the stored row, which the BP 1 text confirms.
        Ecran = New Entete
        Ecran.Show()
        Assert.Equal("BP 1", Ecran.TextBox2.Text)
        Ecran.TextBox1.Text = "NOUVELLE" : Ecran.TextBox6.Text = "logo.png"
        Ecran.btEnregistrer.PerformClick()
        ' The second save updated the existing row instead of adding one.
        Assert.Equal(1L, Valeur("SELECT COUNT(*) FROM Entete"))
        Assert.Equal("NOUVELLE", Valeur("SELECT Dénomitation FROM Entete"))
        Assert.Equal("logo.png", Valeur("SELECT Logo FROM Entete"))
    End Sub

    <Fact>
    Public Sub Une_denomination_vide_est_refusee()
        NouvelleBase()
        Dim Ecran As New Entete
        Ecran.Show()
        Ecran.TextBox2.Text = "BP 1" : Ecran.TextBox3.Text = "0102"
        Ecran.btEnregistrer.PerformClick()
        ' An empty name is flagged on TextBox1 through ErrorProvider1, and no row is written.
        Assert.Equal("Veuillez saisir la denomination de l'usine.", Ecran.ErrorProvider1.GetError(Ecran.TextBox1))
        Assert.Equal(0L, Valeur("SELECT COUNT(*) FROM Entete"))
        Ecran.Close()
    End Sub

End Class
