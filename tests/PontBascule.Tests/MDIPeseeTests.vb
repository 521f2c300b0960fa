Imports System.Reflection

Public Class MDIPeseeTests

    <Fact>
    Public Sub Le_demarrage_montre_l_utilisateur_ses_droits_et_change_d_annee()
        NouvelleBase()
        ' Turning stat off for ADMIN is what makes the statistics button disabled below; the old
        ' year and nonzero last value make the counter reset visible.
        Valeur("UPDATE Profils SET stat = 0 WHERE profil = 'ADMIN'")
        Valeur("UPDATE Compteur SET AnneeEnCours = 1011, DerniereValeur = 41")
        Dim Principal As New MDIPesee
        Principal.Show()
        Assert.Equal(" | ADMIN | ", Principal.ToolStripLabel1.Text)
        Assert.False(Principal.BarButtonItemStat.Enabled)
        Assert.True(Principal.BarButtonItemPesee.Enabled)
        Dim Campagne As Date = Today.AddMonths(-9)
        ' The expected code joins the two-digit year of the day nine months back with that of the
        ' next year, so a year ending 24 expects 2425.
        Assert.Equal(CLng(Format(Campagne, "yy") & Format(Campagne.AddYears(1), "yy")), Valeur("SELECT AnneeEnCours FROM Compteur"))
        Assert.Equal(0L, Valeur("SELECT DerniereValeur FROM Compteur"))
    End Sub

    <Fact>
    Public Sub Chaque_bouton_du_ruban_ouvre_son_ecran()
        NouvelleBase()
        Valeur("INSERT INTO Pesee (codepesee, N_Ticket, poids1, imprime) VALUES (7, '252600007', 12000, 1)")
        Dim Principal As New MDIPesee
        Principal.Show()
        With Principal
            For Each Bouton In New Dictionary(Of DevExpress.XtraBars.BarItem, String) From {
                {.BarButtonItemPesee, "FrmPesee"}, {.BarButtonItemReediter, "FrmPeseeAdmin"}, {.BarButtonItemStat, "FrmRecherche"},
                {.BarButtonItem15, "FrmFournisseurListe"}, {.BarButtonItem8, "FrmClientListe"}, {.BarButtonItem4, "FrmProduitListe"},
                {.BarButtonItem6, "FrmEmballageListe"}, {.BarButtonItem17, "Entete"}, {.BarButtonItem14, "InitUtilisateur"},
                {.BarButtonItemAcces, "FrmAcces"}, {.BarButtonItemRegl, "FrmReglement"}, {.BarButtonItemAdmin, "AdminLight"}}
                ' Ouvre returns the Name of the window the click made visible, or an empty string
                ' if none appeared, and closes that window again.
                Assert.Equal(Bouton.Value, Ouvre(Sub() Bouton.Key.PerformClick()))
            Next
        End With
    End Sub

    <Fact>
    Public Sub ConfigPorts_lance_l_outil_puis_relance_Capture()
        NouvelleBase()
        Dim Principal As New MDIPesee
        Principal.Show()
        Principal.BarButtonItem7.PerformClick()
        ' The launched tool's process id is read by reflection from the private field procID.
        Dim Outil As Process = Process.GetProcessById(GetType(MDIPesee).GetField("procID", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Principal))
        Assert.False(Outil.HasExited)
        Outil.Kill()
        Outil.WaitForExit()
        Dim Fin As Date = Now.AddSeconds(8)
        ' Timer1 ticks on the UI thread, so messages are pumped while waiting up to eight seconds
        ' for it to stop.
        Do While Principal.Timer1.Enabled And Now < Fin
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
        Dim Captures As Process() = Process.GetProcessesByName("Capture")
        ' Exactly one Capture process must exist, so any other Capture already running makes this
        ' fail.
        Assert.Equal(1, Captures.Length)
        ' The ADMIN profile leaves Capture running when it closes the program.
        Principal.Close()
        Assert.False(Captures(0).HasExited)
        Captures(0).Kill()
    End Sub

End Class
