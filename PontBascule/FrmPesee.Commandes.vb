Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class FrmPesee
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Creates the weighing for the ticket number in TextBoxTicket, with its PeseeAnalyseCacao,
    ''' PeseeAnalyseCafe and PeseeEmpotage rows, which the saves then UPDATE, and puts its
    ''' CodePesee in TextBoxPesee.
    ''' </summary>
    Private Sub Creer_Pesee()
        MonDA = New OleDbDataAdapter
        ' Only the ticket and the campaign are written here. The insert does not return the
        ' weighing's CodePesee, so it is read back by ticket number just below.
        MonDA.InsertCommand = New OleDbCommand("INSERT INTO Pesee (N_Ticket, Campagne) VALUES (?, ?)", TELLATOR_Cnx)
        MonDA.InsertCommand.Parameters.AddWithValue("@N_Ticket", TextBoxTicket.Text)
        MonDA.InsertCommand.Parameters.AddWithValue("@Campagne", ComboCampagne.Text)
        MonDA.InsertCommand.ExecuteNonQuery()

        ' The lookup uses N_Ticket alone, so if several Pesee rows share a ticket, whichever row
        ' the reader returns first goes into TextBoxPesee. If no row is found, Read returns False
        ' and Item(0) throws.
        Dim Cmd As New OleDbCommand("SELECT CodePesee FROM Pesee WHERE N_Ticket=?", TELLATOR_Cnx)
        Cmd.Parameters.AddWithValue("@N_Ticket", TextBoxTicket.Text)
        Dim Lecteur As OleDbDataReader = Cmd.ExecuteReader
        Lecteur.Read()
        TextBoxPesee.Text = Lecteur.Item(0).ToString
        Lecteur.Close()

        ' MonDA only holds the command here: each pass replaces its InsertCommand and runs it
        ' directly. The table names come from this fixed list, so the concatenated SQL only ever
        ' names these three tables.
        For Each Table As String In New String() {"PeseeAnalyseCacao", "PeseeAnalyseCafe", "PeseeEmpotage"}
            MonDA.InsertCommand = New OleDbCommand("INSERT INTO " & Table & " (CodePesee) VALUES (?)", TELLATOR_Cnx)
            ' The code just read back is converted to Integer, so all three child rows carry the
            ' same key as the Pesee row.
            MonDA.InsertCommand.Parameters.AddWithValue("@CodePesee", CInt(TextBoxPesee.Text))
            MonDA.InsertCommand.ExecuteNonQuery()
        Next
    End Sub

    ''' <summary>
    ''' The buttons as a new weighing finds them: capture and new on, printing off. A waiting
    ''' weighing is printed through its save (Btn_Enregistrer reading IMPRIMER).
    ''' </summary>
    Private Sub spvInitialiserCommandes()
        Btn_Capture.Enabled = True
        Btn_Nouveau.Enabled = True
        Btn_Imprimer.Enabled = False
    End Sub

    Private Sub spvChargerPeseeEmpotage(ByVal bvlCode As Integer)
        ' bvlCode is an Integer, so the concatenated WHERE clause always holds a plain number.
        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM PeseeEmpotage WHERE CodePesee=" & bvlCode, TELLATOR_Cnx)
        Try
            ' On the first call the "PeseeN2" table does not exist yet, so Tables returns Nothing
            ' and Clear throws. The catch ignores that, and Finally still fills, which creates the
            ' table. On later calls the old rows are removed before the fill, so Rows(0) below
            ' comes from this weighing.
            MonDataSet.Tables("PeseeN2").Clear()
        Catch ex As Exception
        Finally
            MonDA.Fill(MonDataSet, "PeseeN2")
        End Try

        With MonDataSet.Tables("PeseeN2")
            ' With no PeseeEmpotage row, Rows(0) throws before any box is written, so every box
            ' keeps its previous text and the caller swallows the error. A DBNull column shows as
            ' an empty string.
            TextBoxPort.Text = .Rows(0).Item("Port").ToString
            TextBoxAconier.Text = .Rows(0).Item("Acconier").ToString
            TextBoxNavire.Text = .Rows(0).Item("Navire").ToString
            TextBoxDestNavire.Text = .Rows(0).Item("Destination_Nav").ToString
            TextBoxFo.Text = .Rows(0).Item("NumeroFo").ToString
            TextBoxLivraison.Text = .Rows(0).Item("NumeroLivraison").ToString
            TextBoxRecolte.Text = .Rows(0).Item("AnneeRecolte").ToString
            TextBoxBooking.Text = .Rows(0).Item("NumeroBooking").ToString
            TextBoxDossier.Text = .Rows(0).Item("NumeroDossier").ToString
            TextBoxOt.Text = .Rows(0).Item("NumeroOt").ToString
            TextBoxContA.Text = .Rows(0).Item("ConteneurA_Nav").ToString
            TextBoxContB.Text = .Rows(0).Item("ConteneurB_Nav").ToString
            TextBoxPlombA.Text = .Rows(0).Item("NumeroPlombA").ToString
            TextBoxPlombB.Text = .Rows(0).Item("NumeroPlombB").ToString
            TextBoxTareContA.Text = .Rows(0).Item("TareContA").ToString
            TextBoxTareContB.Text = .Rows(0).Item("TareContB").ToString
            TextBoxNumLot.Text = .Rows(0).Item("NumeroLot").ToString
            cmbCodeCieMaritime.Text = .Rows(0).Item("CieMaritime").ToString
            cmbLibelleCieMaritime.Text = .Rows(0).Item("LibelleCieMaritime").ToString
            TextBoxTransitaire.Text = .Rows(0).Item("Transitaire").ToString
            TextBoxTareHab.Text = .Rows(0).Item("tra_habillage").ToString
        End With
    End Sub

    ''' <summary>
    ''' The menu of the waiting-vehicle tree: loads the chosen weighing, its stuffing and analyses,
    ''' and puts the screen in the second-weighing state (capture fills Poids2, saving prints).
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        ' The root "ATTENTE" is no weighing; its children are keyed by CodePesee.
        If TreeView1.SelectedNode Is Nothing OrElse TreeView1.SelectedNode.Parent Is Nothing Then Exit Sub
        ' Node names hold the CodePesee, so CInt reads the key. This conversion and
        ' spvChargerPesee sit outside any Try.
        Dim Code As Integer = CInt(TreeView1.SelectedNode.Name)
        spvChargerPesee(Code)
        ' Each child load has its own Try, so a weighing with no stuffing row still gets its cocoa
        ' and coffee analyses loaded, and the other way round.
        Try
            spvChargerPeseeEmpotage(Code)
        Catch ex As Exception
        End Try
        Try
            spvChargerPeseeAnalyseCacao(Code)
        Catch ex As Exception
        End Try
        Try
            spvChargerPeseeAnalyseCafe(Code)
        Catch ex As Exception
        End Try
        ' The value 1 marks the second-weighing mode, and Btn_Nouveau_Click sets it back to 0. The
        ' caption below must stay "2eme Pesée" with its accent, because Btn_Capture_Click compares
        ' it exactly to decide that a capture fills Poids2.
        intTypeOuverture = 1
        Label3.Text = "2eme Pesée"
        Label3.BackColor = Color.Orange
        Btn_Enregistrer.Text = "IMPRIMER"
        Btn_Enregistrer.Enabled = True
        TabAnalyse.Enabled = True
    End Sub

    ''' <summary>
    ''' Marks the weighing printed, so it leaves the waiting list, and shows its ticket in
    ''' FrmVisionneuse from the typed DataSet of its product, kept to this weighing's row.
    ''' </summary>
    Private Sub Btn_Imprimer_Click(sender As Object, e As EventArgs) Handles Btn_Imprimer.Click
        ' Without a weighing number, nothing is flagged or printed.
        If TextBoxPesee.Text = "" Then Exit Sub
        MonDA = New OleDbDataAdapter
        MonDA.UpdateCommand = New OleDbCommand("UPDATE Pesee SET Imprime=? WHERE codepesee = ?", TELLATOR_Cnx)
        MonDA.UpdateCommand.Parameters.AddWithValue("@Imprime", True)
        MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
        MonDA.UpdateCommand.ExecuteNonQuery()

        Dim Ticket As DataSet
        Dim Table As DataTable
        ' The product text is matched exactly. Any other value, empty included, falls to Case Else
        ' and the DataSet_Cajou ticket.
        Select Case ComboProduit.Text
            Case "CACAO BROUSSE"
                Dim Ds As New DataSet_Cacao_Br2
                ' The brousse and Case Else adapters fill their whole ticket view with no filter,
                ' while only the export case filters by CodePesee in SQL. The loop below trims
                ' every case down to this weighing.
                Call New DataSet_Cacao_Br2TableAdapters.R_Ticket_DORTEZOTableAdapter().Fill(Ds.R_Ticket_DORTEZO)
                Ticket = Ds
                Table = Ds.R_Ticket_DORTEZO
            Case "CAFE BROUSSE"
                Dim Ds As New DataSet_Cafe_Br
                Call New DataSet_Cafe_BrTableAdapters.R_Ticket_VELVEVIATableAdapter().Fill(Ds.R_Ticket_VELVEVIA)
                Ticket = Ds
                Table = Ds.R_Ticket_VELVEVIA
            Case "CACAO EXPORT", "CAFE EXPORT"
                Dim Ds As New DataSet_Empotage
                MonDA = New OleDbDataAdapter("SELECT * FROM R_Ticket_EMP WHERE CodePesee=?", TELLATOR_Cnx)
                MonDA.SelectCommand.Parameters.AddWithValue("@CodePesee", CInt(TextBoxPesee.Text))
                MonDA.Fill(Ds.R_Ticket_EMP)
                Ticket = Ds
                Table = Ds.R_Ticket_EMP
            Case Else
                Dim Ds As New DataSet_Cajou
                Call New DataSet_CajouTableAdapters.R_Ticket_DORTEZOTableAdapter().Fill(Ds.R_Ticket_DORTEZO)
                Ticket = Ds
                Table = Ds.R_Ticket_DORTEZO
        End Select
        ' Select returns an array of rows, so removing them from the table inside the loop does
        ' not disturb the enumeration. For example, with CodePesee 57, every row whose CodePesee
        ' is not 57 is dropped and only that weighing's rows reach the report.
        For Each Ligne As DataRow In Table.Select("CodePesee <> " & CInt(TextBoxPesee.Text))
            Table.Rows.Remove(Ligne)
        Next

        Dim Etat As New ReportDocument
        ' The report is given the whole typed DataSet, after the trim above.
        Etat.SetDataSource(Ticket)
        Dim Visionneuse As New FrmVisionneuse
        Visionneuse.CrystalReportViewer1.ReportSource = Etat
        Visionneuse.Show()

        ' TextBox1 then shows how many weighings are still waiting, counted from the children of
        ' the Attente node. The form is then reset for a new first weighing.
        spvChargerListeAttente()
        TextBox1.Text = TreeView1.Nodes.Item("Attente").Nodes.Count
        InitialiseSaisie2()
        spvInitialiserCommandes()
    End Sub

    Private Sub Btn_Nouveau_Click(sender As Object, e As EventArgs) Handles Btn_Nouveau.Click

        ''CAMPAGNE
        Dim intmonthE As Integer = DateTime.Now.Month
        Dim intyearE As Integer = DateTime.Now.Year

        ' The campaign runs from October to September. In month 10 or later of year Y it is
        ' "Y/Y+1", otherwise "Y-1/Y". In VB, + and - bind tighter than &, so the arithmetic is
        ' done before the concatenation.
        If intmonthE >= 10 Then
            ComboCampagne.Text = intyearE & "/" & intyearE + 1
        Else
            ComboCampagne.Text = intyearE - 1 & "/" & intyearE
        End If

        InitialiseSaisie2()

        ' These settings mirror the second-weighing state set from the waiting tree. Saving stays
        ' off until Btn_Capture_Click captures a first weight. That method compares Label3 exactly
        ' with "1ere Pesee", written without an accent.
        intTypeOuverture = 0
        Label3.Text = "1ere Pesee"
        Btn_Enregistrer.Text = "ENREGISTRER"
        Btn_Enregistrer.Enabled = False

        Label3.BackColor = Color.GreenYellow

        TabAnalyse.Enabled = False
        spvInitialiserCommandes()

    End Sub

    'FERMER
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Or evaluates both flags, and either one being false blocks client editing.
        If Not CBool(A_Param) Or Not CBool(A_CreerCli) Then
            DevExpress.XtraEditors.XtraMessageBox.Show("VOUS N'AVEZ PAS LE PROFIL POUR CREER OU MODIFER UN CLIENT", "DalveNix", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            ' The dialog is modal, so the client list is reloaded only after it closes, which
            ' picks up any client added or changed there.
            Dim Frm As New FrmClientListe(FrmClientListe.lstTypeOuverture.AjouterModifier, 0)
            Frm.ShowDialog()

            MonDA = New OleDbDataAdapter("SELECT * FROM Clients   Order by nomclient", TELLATOR_Cnx)
            Try
                ' Clear throws if the "Clients" table was never filled. The error is ignored, and
                ' Finally fills the table either way.
                MonDataSet.Tables("Clients").Clear()
            Catch ex As Exception

            Finally
                MonDA.Fill(MonDataSet, "Clients")
            End Try
            ' "OQP" in Tag makes the sync handler exit while the DataSource and members change.
            ' The Tag is cleared before SelectedItem is set to Nothing; that assignment still
            ' raises the handler, but with no SelectedValue it exits.
            ComboClient.Tag = "OQP"
            ComboClient.DataSource = MonDataSet.Tables("Clients")
            ComboClient.ValueMember = "Code_Client"
            ComboClient.DisplayMember = "NomClient"
            ComboClient.Tag = ""
            ComboClient.SelectedItem = Nothing

            ' The code combo is bound to the same table but shows CodeClient, so both combos list
            ' the same records under one Code_Client value.
            ComboCodeCli.Tag = "OQP"
            ComboCodeCli.DataSource = MonDataSet.Tables("Clients")
            ComboCodeCli.ValueMember = "Code_Client"
            ComboCodeCli.DisplayMember = "CodeClient"
            ComboCodeCli.Tag = ""
            ComboCodeCli.SelectedItem = Nothing
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

    End Sub

    Private Sub btn_VersReglement_Click(sender As Object, e As EventArgs) Handles btn_VersReglement.Click
        FrmReglement.ShowDialog()
    End Sub

    ''' <summary>
    ''' The code and label combos of a client, supplier or exporter stay on the same record. "OQP"
    ''' in Tag means the list is being rebound.
    ''' </summary>
    Private Sub ComboClient_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboClient.SelectedIndexChanged, ComboCodeCli.SelectedIndexChanged
        ' sender is late-bound, so Tag and SelectedValue are resolved at run time. Setting the
        ' other combo raises this handler for it, but the value already matches, so no new index
        ' is set and the chain stops.
        If sender.Tag = "OQP" Or sender.SelectedValue Is Nothing Then Exit Sub
        Try
            ComboClient.SelectedValue = sender.SelectedValue
            ComboCodeCli.SelectedValue = sender.SelectedValue
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ComboFournisseur_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboFournisseur.SelectedIndexChanged, ComboCodeF.SelectedIndexChanged
        ' This applies the same pairing to the supplier name and code combos.
        If sender.Tag = "OQP" Or sender.SelectedValue Is Nothing Then Exit Sub
        Try
            ComboFournisseur.SelectedValue = sender.SelectedValue
            ComboCodeF.SelectedValue = sender.SelectedValue
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ComboExportateur_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboExportateur.SelectedIndexChanged, ComboCodeExp.SelectedIndexChanged
        ' This applies the same pairing to the exporter name and code combos.
        If sender.Tag = "OQP" Or sender.SelectedValue Is Nothing Then Exit Sub
        Try
            ComboExportateur.SelectedValue = sender.SelectedValue
            ComboCodeExp.SelectedValue = sender.SelectedValue
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Keeps config2.ini's MOUVEMENT Type in step with the movement: 01 RECEPTION, 02 EXPEDITION,
    ''' 03 TRANSFERT, as Form1_Load writes 01 for RECEPTION.
    ''' </summary>
    Private Sub ComboMvt_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboMvt.SelectedIndexChanged
        ' A cleared combo has index -1, and nothing is written for it.
        If ComboMvt.SelectedIndex < 0 Then Exit Sub
        ' The index is zero-based, so index 2 is written as "03".
        Call EcritDansFichierIni("MOUVEMENT", "Type", Format(ComboMvt.SelectedIndex + 1, "00"), MdlTellator.cheminAPP & "\config2.ini")
    End Sub

    Private Sub ComboVehicule_Leave(sender As Object, e As EventArgs) Handles ComboVehicule.Leave
        'si la chaine de caractéristique n'existe pas dans la base, la créer
        If Len(ComboVehicule.Text) = 0 Then
            Btn_Capture.Enabled = False
            TabAnalyse.Enabled = False
        Else
            Btn_Capture.Enabled = True
            TabAnalyse.Enabled = True
        End If

        ' Vehicles are stored through SAIGIC_Cnx, not TELLATOR_Cnx, which the weighing tables use.
        Dim cmdFind As New OleDbCommand("SELECT COUNT(*) AS Nombre FROM vehicules where immatriculation=?", SAIGIC_Cnx)
        cmdFind.Parameters.AddWithValue("@immatriculation", ComboVehicule.Text)
        Dim drFind As OleDbDataReader
        Dim insert As String = ""
        ' The typed plate is saved before the reload and written back at the end, so the box still
        ' shows it after the vehicle table is refilled.
        Dim ComboSaved As String = ComboVehicule.Text
        Dim count As Integer
        drFind = cmdFind.ExecuteReader
        drFind.Read()
        count = CInt(drFind(0))
        drFind.Close()
        ' The count query also runs for an empty plate, but the insert needs nonempty text, since
        ' vbNullString compares equal to "".
        If count = 0 And ComboVehicule.Text <> vbNullString Then
            MonDA = New OleDbDataAdapter()
            insert = "INSERT INTO vehicules (Immatriculation) VALUES (?)"
            MonDA.InsertCommand = New OleDbCommand(insert, SAIGIC_Cnx)
            MonDA.InsertCommand.Parameters.AddWithValue("@Immatriculation", ComboVehicule.Text)
            MonDA.InsertCommand.ExecuteNonQuery()

            ' In the DataSet the refreshed table is named "Vehicule", although the database table
            ' is Vehicules.
            MonDA = New OleDbDataAdapter("SELECT * FROM Vehicules order by Immatriculation", SAIGIC_Cnx)
            Try
                ' As elsewhere, Clear's failure on a missing table is ignored, and Finally fills
                ' the table.
                MonDataSet.Tables("Vehicule").Clear()
            Catch ERR As Exception
            Finally
                MonDA.Fill(MonDataSet, "Vehicule")
            End Try

            ComboVehicule.Text = ComboSaved
        End If

    End Sub

    Private Sub ComboVehicule_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboVehicule.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Leaving a weight, tare, refaction, bag or container box recomputes the weighing.
    ''' </summary>
    Private Sub Saisie_Leave(sender As Object, e As EventArgs) Handles TextBoxPoidsDecl.Leave, TextBoxRefactionHum.Leave, TextBoxRefactionQlte.Leave, TextBoxSacDecharges.Leave, TextBoxSacDeclares.Leave, TextBoxSacRejetes.Leave, TextBoxTarePal.Leave, TextBoxContA.Leave, TextBoxContB.Leave
        ' Leave runs Calcul once on the final value. This also covers boxes such as the declared
        ' weight, the declared bags and the container numbers, which have no TextChanged handler
        ' here.
        Calcul()
    End Sub

    ''' <summary>
    ''' Reconditioned and sound bag counts enter the packaging tare.
    ''' </summary>
    Private Sub TextBoxSacRecond_TextChanged(sender As Object, e As EventArgs) Handles TextBoxSacRecond.TextChanged, TextBoxSacSains.TextChanged
        ' This runs on every keystroke, so Calcul also sees partly typed numbers. Its conversions
        ' fail silently until the boxes hold numbers.
        Calcul()
    End Sub

    ''' <summary>
    ''' The export lot number fills the brousse lot, which can still be edited: Enregistrement
    ''' writes the brousse lot to Pesee.N_Lot and EnregistrementEmpotage writes NumeroLot from
    ''' TextBoxNumLot.
    ''' </summary>
    Private Sub TextBoxNumLot_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNumLot.TextChanged
        ' Every change to the export lot overwrites the brousse lot, so an edit to the brousse lot
        ' lasts only until the export lot changes again.
        TextBoxLotBrousse.Text = TextBoxNumLot.Text
    End Sub

    Private Sub TxtBoxGrainsNoirs_TextChanged(sender As Object, e As EventArgs) Handles TxtBoxGrainsScolytes.TextChanged, TxtBoxGrainsSpongieux.TextChanged, TxtBoxGrainsSombres.TextChanged, TxtBoxDemiSombres.TextChanged, TxtBoxGrainsIndesirables.TextChanged, TxtBoxGrainsImmatures.TextChanged, TxtBoxBrisures.TextChanged
        Try
            ' The total covers the eight defect boxes. One empty or non-numeric box stops the sum
            ' and keeps the previous total.
            TxtBoxTotalHorsNormes.Text = CDec(TxtBoxGrainsNoirs.Text) + CDec(TxtBoxDemiSombres.Text) + CDec(TxtBoxGrainsSombres.Text) + CDec(TxtBoxGrainsIndesirables.Text) + CDec(TxtBoxGrainsSpongieux.Text) + CDec(TxtBoxGrainsImmatures.Text) + CDec(TxtBoxGrainsScolytes.Text) + CDec(TxtBoxBrisures.Text)
        Catch ex As Exception

        End Try
    End Sub

End Class
