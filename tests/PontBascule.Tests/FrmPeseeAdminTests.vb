''' <summary>
''' Checks FrmPeseeAdmin, the reprint screen, on one printed ticket. Reedition builds the database
''' and opens the screen on that ticket. The tests then check the loaded fields, the recomputed net
''' after an edit, the saved correction and the print preview.
''' </summary>
Public Class FrmPeseeAdminTests

    ''' <summary>
    ''' REEDITIONS opened on a printed cocoa weighing (ticket 252600007) chosen in ComboBox1; with
    ''' Export, a CACAO EXPORT weighing stuffed for ANVERS in container MSKU1234567 (tare 2200).
    ''' </summary>
    Private Function Reedition(Optional ByVal Export As Boolean = False) As FrmPeseeAdmin
        NouvelleBase()
        Valeur("INSERT INTO Vehicules (Immatriculation) VALUES ('1234AB01')")
        ' Product code 01 with SAC BROUSSE is cocoa; code 03 with VRAC is the export case. Both
        ' use weights 20000 and 8000.
        Valeur("INSERT INTO Pesee (CodePesee, N_Ticket, Campagne, Immatriculation, Produit, Emballage, Poids1, Poids2, imprime) VALUES (7, '252600007', '2025/2026', '1234AB01', '" & If(Export, "03', 'VRAC", "01', 'SAC BROUSSE") & "', 20000, 8000, 1)")
        Valeur("INSERT INTO PeseeAnalyseCacao (CodePesee, NumeroAnalyse, Grainnage) VALUES (7, 'A12', 98)")
        ' A PeseeEmpotage row exists in both cases; without export it holds only CodePesee.
        If Export Then Valeur("INSERT INTO PeseeEmpotage (CodePesee, Destination_Nav, ConteneurA_Nav, TareContA, TareContB) VALUES (7, 'ANVERS', 'MSKU1234567', '2200', '0')") Else Valeur("INSERT INTO PeseeEmpotage (CodePesee) VALUES (7)")
        Dim Ecran As New FrmPeseeAdmin
        Ecran.Show()
        ' The ticket is chosen by finding its text among ComboBox1's items; the selection loads
        ' the weighing.
        Ecran.ComboBox1.SelectedIndex = Ecran.ComboBox1.Items.IndexOf("252600007")
        Return Ecran
    End Function

    <Fact>
    Public Sub Le_ticket_choisi_se_charge_avec_son_analyse()
        Dim Ecran = Reedition()
        Assert.Equal("7", Ecran.TextBoxPesee.Text)
        Assert.Equal("20000", Ecran.TextBoxPoids1.Text)
        Assert.Equal("CACAO BROUSSE", Ecran.ComboProduit.Text)
        Assert.Equal("A12", Ecran.TextBoxNumeroAnalyse.Text)
        ' With no container, both tares are empty: a corrected weight still gives its net.
        Ecran.TextBoxPoids2.Text = "9000"
        ' With no tare the net is 20000 − 9000 = 11000.
        Assert.Equal("11000", Ecran.TextBoxPoidsNet.Text)
        Ecran.Close()
    End Sub

    <Fact>
    Public Sub La_correction_d_un_ticket_export_est_enregistree_et_garde_son_net()
        Dim Ecran = Reedition(True)
        Assert.Equal("ANVERS", Ecran.TextBoxDestNavire.Text)
        Assert.Equal("MSKU1234567", Ecran.TextBoxContA.Text)
        Ecran.TextBoxDestNavire.Text = "ROTTERDAM"
        Messages(Sub() Ecran.Btn_Enregistrer.PerformClick())
        Assert.Equal("ROTTERDAM", Valeur("SELECT Destination_Nav FROM PeseeEmpotage WHERE CodePesee = 7"))
        ' The saved net subtracts container tare A: 20000 − 8000 − 2200 = 9800.
        Assert.Equal(9800L, CLng(Valeur("SELECT PNet FROM Pesee WHERE CodePesee = 7")))
        Ecran.Close()
    End Sub

    <Fact>
    Public Sub Le_ticket_reimprime_se_voit()
        Dim Ecran = Reedition()
        Ecran.Btn_Imprimer.PerformClick()
        ' Printing opens a FrmVisionneuse, and the last one opened is checked. Its viewer's first
        ' control shows the ticket filter.
        Dim Visionneuse = Application.OpenForms.OfType(Of FrmVisionneuse).Last()
        Assert.Contains("N_Ticket = 252600007", Visionneuse.CrystalReportViewer1.Controls(0).Text)
        Visionneuse.Close()
        Ecran.Close()
    End Sub

End Class
