Imports System.IO

''' <summary>
''' Drives FAIRE UNE PESEE from weight capture to saving, analyses, printing and vehicle entry. The
''' indicator's weight is faked through poids.ini.
''' </summary>
Public Class FrmPeseeTests

    ''' <summary>
    ''' A new database with vehicle AB-123, the indicator at 12500 kg in poids.ini, and FAIRE UNE
    ''' PESEE open on that vehicle; with EnAttente, weighing 5 (first weight 32500) waits and is
    ''' loaded from the tree's menu.
    ''' </summary>
    Private Function Ecran(Optional ByVal EnAttente As Boolean = False) As FrmPesee
        NouvelleBase()
        ' cheminAPP points the form at the folder where the next line writes poids.ini.
        cheminAPP = Application.StartupPath
        ' Nothing else updates poids.ini, so the test writes the indicator weight 12500 under
        ' Affichage/Poids itself.
        File.WriteAllText(Path.Combine(cheminAPP, "poids.ini"), "[Affichage]" & vbCrLf & "Poids=12500" & vbCrLf)
        Valeur("INSERT INTO Vehicules VALUES ('AB-123')")
        If EnAttente Then
            ' Weighing 5 has a first weight and no second, so it counts as waiting. It gets an
            ' empty row in each companion table.
            Valeur("INSERT INTO Pesee (CodePesee, N_Ticket, Poids1, Immatriculation, Produit, Emballage, PoidsEmb) VALUES (5, '000005', 32500, 'AB-123', '06', 'VRAC', 0)")
            For Each Table In {"PeseeAnalyseCacao", "PeseeAnalyseCafe", "PeseeEmpotage"}
                Valeur("INSERT INTO " & Table & " (CodePesee) VALUES (5)")
            Next
        End If
        Dim F As New FrmPesee
        F.Show()
        ' The loop pumps events for up to 5 seconds until Monitor shows 12500. If the weight never
        ' appears, the test goes on and later checks fail.
        Dim Fin As Date = Now.AddSeconds(5)
        Do While F.Monitor.Text <> "12500" And Now < Fin
            Application.DoEvents()
        Loop
        If EnAttente Then
            ' The waiting weighing is the first child of the tree's first node; the menu item
            ' loads it into the form.
            F.TreeView1.SelectedNode = F.TreeView1.Nodes(0).Nodes(0)
            F.ToolStripMenuItem1.PerformClick()
        End If
        F.ComboVehicule.SelectedValue = "AB-123"
        Return F
    End Function

    <Fact>
    Public Sub Premiere_pesee_attend_dans_l_arbre()
        Dim F = Ecran()
        F.Btn_Capture.PerformClick()
        Messages(Sub() F.Btn_Enregistrer.PerformClick())
        ' The first ticket number is 000001, and the weighing stays in the tree as waiting.
        Assert.Equal(12500L, Valeur("SELECT Poids1 FROM Pesee WHERE N_Ticket='000001'"))
        Assert.Equal(1, F.TreeView1.Nodes(0).Nodes.Count)
        F.Close()
    End Sub

    <Fact>
    Public Sub Deuxieme_pesee_calculee_et_enregistree()
        Dim F = Ecran(True)
        Assert.Equal("2eme Pesée", F.Label3.Text)
        F.TextBoxTarePal.Text = "500"
        F.Btn_Capture.PerformClick()
        Messages(Sub() F.Btn_Enregistrer.PerformClick())
        Assert.Equal(12500L, Valeur("SELECT Poids2 FROM Pesee WHERE CodePesee=5"))
        ' With a first weight of 32500 and a captured 12500, PB2 = 32500 − 12500 = 20000.
        Assert.Equal(20000L, Valeur("SELECT PB2 FROM Pesee WHERE CodePesee=5"))
        ' The net takes off the 500 pallet tare (PoidsEmb is 0): 20000 − 500 = 19500.
        Assert.Equal(19500L, Valeur("SELECT PNet FROM Pesee WHERE CodePesee=5"))
        F.Close()
    End Sub

    <Fact>
    Public Sub Analyses_et_empotage_enregistres()
        Dim F = Ecran()
        F.Btn_Capture.PerformClick()
        F.TextBoxHumidite.Text = "7"
        F.TextBoxContA.Text = "MSKU123"
        F.TextBoxNumLot.Text = "E1"
        F.TextBoxLotBrousse.Text = "B1"
        Messages(Sub() F.Btn_Enregistrer.PerformClick())
        ' The vehicle is chosen again before each new weighing.
        F.ComboVehicule.SelectedValue = "AB-123"
        F.ComboProduit.Text = "CAFE BROUSSE"
        F.ComboPem.SelectedValue = 8
        F.Btn_Capture.PerformClick()
        F.TxtBoxHumidite.Text = "12"
        Messages(Sub() F.Btn_Enregistrer.PerformClick())
        F.ComboVehicule.SelectedValue = "AB-123"
        F.ComboProduit.Text = "NOIX DE CAJOU EXPORT"
        F.ComboPem.SelectedValue = 8
        F.Btn_Capture.PerformClick()
        F.TextBoxHumidite.Text = "9"
        Messages(Sub() F.Btn_Enregistrer.PerformClick())
        ' The three saves get CodePesee 1, 2 and 3. The cocoa and cashew-export analyses go to
        ' PeseeAnalyseCacao, and the coffee analysis goes to PeseeAnalyseCafe, whose humidity
        ' reads back as text.
        Assert.Equal(9.0, Valeur("SELECT Humidite FROM PeseeAnalyseCacao WHERE CodePesee=3"))
        Assert.Equal(7.0, Valeur("SELECT Humidite FROM PeseeAnalyseCacao WHERE CodePesee=1"))
        Assert.Equal("MSKU123", Valeur("SELECT ConteneurA_Nav FROM PeseeEmpotage WHERE CodePesee=1"))
        Assert.Equal({"E1", "B1"}, {Valeur("SELECT NumeroLot FROM PeseeEmpotage WHERE CodePesee=1"), Valeur("SELECT N_Lot FROM Pesee WHERE CodePesee=1")})
        Assert.Equal("12", Valeur("SELECT Humidite FROM PeseeAnalyseCafe WHERE CodePesee=2"))
        F.Close()
    End Sub

    <Fact>
    Public Sub Impression_sort_de_l_attente_et_montre_le_ticket()
        Dim F = Ecran(True)
        F.Btn_Imprimer.PerformClick()
        ' Printing before the second weight does not mark the weighing printed.
        Assert.Equal(False, Valeur("SELECT imprime FROM Pesee WHERE CodePesee=5"))
        F.Btn_Capture.PerformClick()
        Messages(Sub() F.Btn_Enregistrer.PerformClick())
        ' After the capture and save, the weighing is printed, leaves the waiting tree and is
        ' shown in the viewer.
        Assert.Equal(True, Valeur("SELECT imprime FROM Pesee WHERE CodePesee=5"))
        Assert.Equal(12500L, Valeur("SELECT Poids2 FROM Pesee WHERE CodePesee=5"))
        Assert.Equal(0, F.TreeView1.Nodes(0).Nodes.Count)
        Dim V = Application.OpenForms.OfType(Of FrmVisionneuse)().Last()
        Assert.Contains("000005", V.CrystalReportViewer1.Controls(0).Text)
        V.Close()
        F.Close()
    End Sub

    <Fact>
    Public Sub Nouveau_vehicule_ajoute_en_quittant_la_liste()
        Dim F = Ecran()
        F.ComboVehicule.Focus()
        F.ComboVehicule.Text = "XY-999"
        ' Moving focus away from the vehicle list with an unknown plate adds that plate to
        ' Vehicules.
        F.ComboMvt.Focus()
        Assert.Equal(1L, Valeur("SELECT COUNT(*) FROM Vehicules WHERE Immatriculation='XY-999'"))
        F.Close()
    End Sub

    <Fact>
    Public Sub Sans_produit_rien_n_est_enregistre()
        Dim F = Ecran()
        F.Btn_Capture.PerformClick()
        F.ComboProduit.Text = ""
        Messages(Sub() F.Btn_Enregistrer.PerformClick())
        ' An empty product is flagged on ComboProduit, and no weighing is written.
        Assert.Equal("Veuillez selectionner le Produit.", F.ErrorProvider1.GetError(F.ComboProduit))
        Assert.Equal(0L, Valeur("SELECT COUNT(*) FROM Pesee"))
        F.Close()
    End Sub

End Class
