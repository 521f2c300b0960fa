Imports System.ComponentModel

Public Class TicketDonneesTests

    <Fact>
    Public Sub Un_TableAdapter_remplit_sa_table_depuis_la_pesee()
        NouvelleBase()
        Valeur("INSERT INTO Pesee (codepesee, N_Ticket, Immatriculation, poids1) VALUES (3, '252600003', 'AB-123', 15000)")
        Dim Donnees As New DataSet_Cajou
        ' Fill loads the weighing inserted just above, and its first row is checked field by
        ' field.
        Call New DataSet_CajouTableAdapters.R_Ticket_DORTEZOTableAdapter().Fill(Donnees.R_Ticket_DORTEZO)
        Dim Ligne = Donnees.R_Ticket_DORTEZO(0)
        Assert.Equal("252600003", Ligne.N_Ticket)
        Assert.Equal("AB-123", Ligne.Immatriculation)
        Assert.Equal(15000, Ligne.Poids1)
    End Sub

    <Fact>
    Public Sub CreateReport_donne_un_nouvel_etat_avec_le_site()
        Dim Conteneur As New Container
        Dim Cache As New CachedEtat_Fournisseur
        ' Adding the cache to a Container gives it a Site, which CreateReport must pass on to each
        ' report; two calls must give two distinct reports.
        Conteneur.Add(Cache)
        Dim Premier = Cache.CreateReport()
        Assert.IsType(Of Etat_Fournisseur)(Premier)
        Assert.Same(Cache.Site, Premier.Site)
        Assert.NotSame(Premier, Cache.CreateReport())
    End Sub

End Class
