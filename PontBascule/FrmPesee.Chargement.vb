' Fills the weighing form from the database behind TELLATOR_Cnx and keeps the fetched rows in
' MonDataSet, a cache of named DataTables that every loader here shares. Form load sets the order:
' open the connection, show the user lines from User.ini, build the tree of pending weighings,
' cache the lookup tables, bind them to the combos, set first-weighing defaults, start Timer1,
' then read the user's profile flags. The per-record loaders all refill the single "PeseeN2"
' table, so loading a weighing and then its analysis leaves only the analysis row there. Most
' loaders read Rows(0) directly, so they need at least one matching row.
Imports System.Data.OleDb

Partial Public Class FrmPesee
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every table this form loads lives here under its own name. A lookup such as
    ''' Tables("provenance") finds "Provenance" because DataSet table names match without regard to
    ''' case when only one table has that name.
    ''' </summary>
    Dim MonDataSet As New DataSet
    Dim MondataSet2 As New DataSet
    Dim CheminApp As String = Application.StartupPath
    Dim CheminConfg2 As String = ""
    Dim CalculEncour As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitGrid()


    End Sub

    ''' <summary>
    ''' Reads the profile name from the first line of User.ini and copies that profile's permission
    ''' columns from Profils into the A_ variables. If the file is empty, ReadLine returns Nothing
    ''' and the If below swaps in an empty string, so the query still runs. If no Profils row
    ''' matches, Rows(0) throws and no flag is set.
    ''' </summary>
    Private Sub ActivationCommande()
        Dim UserLine As String

        Using objReader As New System.IO.StreamReader(Application.StartupPath & "\User.ini")
            UserLine = objReader.ReadLine
        End Using

        ' OleDb binds "?" placeholders by position, so the "@profil" name below is only a label.
        ' The profile value goes in as a parameter, not as text spliced into the SQL.
        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Profils where profil=? ", TELLATOR_Cnx)
        MonDA.SelectCommand.Parameters.AddWithValue("@profil", If(UserLine, String.Empty))
        ' Clear throws on the first call because Tables("hkf") is Nothing until it has been
        ' filled, and the empty Catch swallows that. Fill in Finally runs either way: it creates
        ' the table the first time and refills the cleared one afterwards, so rows never pile up.
        Try
            MonDataSet.Tables("hkf").Clear()
        Catch ex As Exception

        Finally
            MonDA.Fill(MonDataSet, "hkf")
        End Try
        With MonDataSet.Tables("hkf")

            A_Pesee = .Rows(0).Item("Pesee")
            A_reediter = .Rows(0).Item("Reediter")
            A_Stat = .Rows(0).Item("stat")
            A_Param = .Rows(0).Item("param")
            A_Acces = .Rows(0).Item("acces")
            A_Ports = .Rows(0).Item("Ports")
            A_Analyses = .Rows(0).Item("Analyses")
            A_Reglement = .Rows(0).Item("Reglement")
            A_Correction = .Rows(0).Item("Correction")
            A_Supprimer = .Rows(0).Item("SupprimerPesee")
            A_CreerFour = .Rows(0).Item("CreerFournisseur")
            A_CreerCli = .Rows(0).Item("CreerClient")
            A_CreerExp = .Rows(0).Item("CreerExp")
            A_InfoUsine = .Rows(0).Item("InfoUsine")
        End With
    End Sub
    ''' <summary>
    ''' Re-enables the menu entry that Form1_Load disabled, then kills the process whose id is held
    ''' in ProcId.
    ''' </summary>
    Private Sub FrmPesee_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        MDIPesee.BarButtonItemPesee.Enabled = True
        ' GetProcessById throws when no process has that id, for example once it has already
        ' ended, and the empty Catch ignores it. When ProcId is 0, Exit Sub leaves the handler at
        ' once, so the two timer lines below do not run in that case.
        Try
            If ProcId = 0 Then Exit Sub
            Process.GetProcessById(ProcId).Kill()
        Catch ex As Exception

        End Try

        Timer1.Dispose()
        Timer1.Enabled = False
    End Sub

    Public Sub FermerExcel()

    End Sub
    ''' <summary>
    ''' Runs the whole start-up sequence, and the order matters. The combos can only be bound after
    ''' spvchargerDonnee has filled their tables, and the defaults set further down are applied to
    ''' those bound combos.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        AutoScaleMode = Windows.Forms.AutoScaleMode.Font

        ' Stays disabled while this form is open; FormClosing enables it again.
        MDIPesee.BarButtonItemPesee.Enabled = False
        Call main()
        'Connexion
        Try
            ' Errors from Open are swallowed, for instance when the connection is already open.
            ' OleDbDataAdapter.Fill opens a closed connection itself and closes it again
            ' afterwards.
            TELLATOR_Cnx.Open()
        Catch ex As Exception

        End Try


        Dim i As Integer = 0
        Dim line As String
        Using objReader As New System.IO.StreamReader(Application.StartupPath & "\User.ini")
            Do While objReader.Peek() <> -1
                i = i + 1
                line = objReader.ReadLine()
                If i = 1 Then ToolStripLabel1.Text = line
                If i = 2 Then ToolStripLabel2.Text = line
            Loop
        End Using

        spvChargerListeAttente()
        ' Key lookup in a TreeNodeCollection ignores case, so "Attente" finds the root node named
        ' "ATTENTE". Its child count is the number of pending weighings.
        TextBox1.Text = TreeView1.Nodes.Item("Attente").Nodes.Count
        'indiquer que c'est une ouverture normale
        intTypeOuverture = 0


        'charger les commandes 
        spvInitialiserCommandes()
        spvchargerDonnee()
        spvchargerInterfaces()
        'commutation du contexte N1=>N2. Pour voir  l'etat de pesee
        Label3.Text = "1ere Pesee"
        Btn_Enregistrer.Text = "ENREGISTRER"
        Btn_Enregistrer.Enabled = False
        ComboProduit.Text = "HEVEA"
        ComboCodeProduit.SelectedValue = "06"
        ComboMvt.Text = "RECEPTION"
        ' Records movement type "01" in config2.ini, matching the RECEPTION default chosen in
        ' ComboMvt just above.
        Call EcritDansFichierIni("MOUVEMENT", "Type", "01", MdlTellator.cheminAPP & "\config2.ini")
        rdBtnPE.Checked = True
        ComboEmball.Text = "VRAC"
        GroupBox3.Enabled = True
        Label3.BackColor = Color.GreenYellow
        TabAnalyse.Enabled = False
        ' The campaign turns over in October. From month 10 of year Y the text is "Y/Y+1", and in
        ' months 1 to 9 it is "Y-1/Y", so month 11 of Y and month 3 of Y+1 both give "Y/Y+1".
        ' Arithmetic binds tighter than &, so annee - 1 is computed before the strings are joined.
        Dim Mois As Integer = Date.Now.Month
        Dim annee As Integer = Date.Now.Year
        If Mois >= 10 Then
            ComboCampagne.Text = annee & "/" & annee + 1
        Else
            ComboCampagne.Text = annee - 1 & "/" & annee
        End If

        TreeView1.Visible = True
        Panel2.Visible = True
        Call Calcul()

        ' Ticks every 1000 ms. FormClosing disposes the timer unless it has already left early
        ' because ProcId is 0.
        Timer1.Enabled = True
        Timer1.Interval = 1000
        Timer1.Start()

        ' Runs last. If no profile row matches, the exception raised here ends the load handler
        ' after everything above has already been set.
        Call ActivationCommande()
    End Sub


    'Chargement de donnees-----------------------------------------------------------------------------------
    Private Sub spvChargerListeAttente()
        ' A pending weighing is one with a first weight above zero that has not yet been printed.
        ' The result replaces the "Attente" table, and the tree is rebuilt from scratch on every
        ' call.
        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Pesee WHERE  poids1>0 and Imprime= false", TELLATOR_Cnx)
        Try
            MonDataSet.Tables("Attente").Clear()
        Catch ex As Exception

        Finally
            MonDA.Fill(MonDataSet, "Attente")
        End Try

        '--Charger l'arbre---------------
        Me.TreeView1.Nodes.Clear()
        Me.TreeView1.Nodes.Add(fpvChargerArbreAttente())
    End Sub

    ''' <summary>
    ''' Builds a root node keyed "ATTENTE" with one child per row of "Attente". Each child's key is
    ''' CodePesee and its text is the plate and the first weight: Immatriculation "AB123" with
    ''' Poids1 12500 gives "AB123 (12500 Kg)". An empty table yields a root with no children.
    ''' </summary>
    Private Function fpvChargerArbreAttente() As TreeNode
        Dim MynodeN As New TreeNode


        Dim i As Integer


        'le repertoire---------

        MynodeN.Name = "ATTENTE"
        MynodeN.Text = "ATTENTE"

        '-----Charger arbre----
        With MonDataSet.Tables("Attente")
            If Not .Rows.Count = 0 Then
                For i = 0 To .Rows.Count - 1
                    MynodeN.Nodes.Add(.Rows(i).Item("CodePesee").ToString, .Rows(i).Item("Immatriculation").ToString & " (" & .Rows(i).Item("Poids1").ToString & " Kg" & ")")
                Next

            End If
        End With

        MynodeN.Expand()

        Return MynodeN
    End Function

    ''' <summary>
    ''' Adds one child under brfNode showing the first weight of row bvlIdx of "Attente", for
    ''' example "12500 Kg". It then expands brfNode and returns that same node. bvlIdx must be a
    ''' valid row index.
    ''' </summary>
    Private Function fpvChargerElts(ByRef brfNode As TreeNode, ByVal bvlIdx As Integer) As TreeNode

        With MonDataSet.Tables("Attente")
            brfNode.Nodes.Add(.Rows(bvlIdx).Item("Poids1").ToString & " Kg")

        End With

        brfNode.Expand()

        Return brfNode
    End Function

    'COMBOS----------------
    Private Sub spvchargerDonnee()
        'Chargement des Vehicules
        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Vehicules order by Immatriculation", TELLATOR_Cnx)
        ' Caches every lookup table used by the combos. Nothing is cleared first, so each call
        ' appends another copy of the rows; Form1_Load calls it once.
        MonDA.Fill(MonDataSet, "Vehicule")

        'Chargement des Remorques
        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Vehicules order by Immatriculation", TELLATOR_Cnx)
        ' Same query as above but into a separate table, so the vehicle combo and the trailer
        ' combo each get their own copy of the rows.
        MonDA.Fill(MonDataSet, "Remorque")

        'Chargement des Chauffeurs
        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Chauffeurs order by [n°]", TELLATOR_Cnx)
        MonDA.Fill(MonDataSet, "Chauffeurs")


        'chargement de la table des localités pour la Provenance
        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM localites order by Localité ", TELLATOR_Cnx)
        MonDA.Fill(MonDataSet, "Provenance")

        'chargement de la table des localités pour la Destination
        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM localites order by Localité ", TELLATOR_Cnx)
        ' Localities are likewise loaded twice, once for each combo.
        MonDA.Fill(MonDataSet, "Destination")

        'chargement de la table des Fournisseurs
        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Fournisseurs   Order by codefournisseur", TELLATOR_Cnx)
        MonDA.Fill(MonDataSet, "Fournisseurs")


        'chargement de la table des Exportateurs
        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Exportateurs   Order by id_Exportateur", TELLATOR_Cnx)
        MonDA.Fill(MonDataSet, "Exportateurs")


        'chargement de la table des Clients
        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Clients   Order by nomclient", TELLATOR_Cnx)
        MonDA.Fill(MonDataSet, "Clients")

        'chargement de la table des Ids Transporteurs
        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Transporteurs   Order by idTransporteur", TELLATOR_Cnx)
        MonDA.Fill(MonDataSet, "idTransporteur")
        'chargement de la table des Produits
        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Produits Order by codeproduit", TELLATOR_Cnx)
        MonDA.Fill(MonDataSet, "Produit")
        'chargement de la table des Emballages


        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Emballages Order by emballage", TELLATOR_Cnx)
        MonDA.Fill(MonDataSet, "emballages")

        'chargement de la table des Transporteurs
        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Transporteurs Order by idtransporteur", TELLATOR_Cnx)
        ' Transporteurs was already loaded as "idTransporteur" above. This second copy, under
        ' "Transporteur", is the one ComboTransporteur uses.
        MonDA.Fill(MonDataSet, "Transporteur")

        'chargement de la table des Compagnies Maritimes
        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM CieMaritime Order by ID", TELLATOR_Cnx)
        MonDA.Fill(MonDataSet, "CieMaritime")
    End Sub


    'Chargement des combos
    Private Sub spvchargerInterfaces()
        ' Each combo gets its table, a value column and a display column. Tag is then emptied and
        ' SelectedItem set to Nothing, so no row starts selected. "provenance", "exportateurs" and
        ' "Emballages" find the cached tables only because table lookup ignores case.
        spbChargerDropDownList(MonDataSet.Tables("Vehicule"), ComboVehicule, "Immatriculation", "Immatriculation")
        ComboVehicule.Tag = ""
        ComboVehicule.SelectedItem = Nothing

        spbChargerDropDownList(MonDataSet.Tables("Remorque"), ComboRemorque, "Immatriculation", "Immatriculation")
        ComboRemorque.Tag = ""
        ComboRemorque.SelectedItem = Nothing

        spbChargerDropDownList(MonDataSet.Tables("provenance"), ComboProvenance, "Localité", UCase("Localité"))
        ComboProvenance.Tag = ""
        ComboProvenance.SelectedItem = Nothing

        spbChargerDropDownList(MonDataSet.Tables("Destination"), ComboDestination, "Codelocalité", "Localité")
        ComboDestination.Tag = ""
        ComboDestination.SelectedItem = Nothing

        spbChargerDropDownList(MonDataSet.Tables("Transporteur"), ComboTransporteur, "idTransporteur", "idTransporteur")
        ComboTransporteur.Tag = ""
        ComboTransporteur.SelectedItem = Nothing

        ' ComboExportateur and ComboCodeExp use the same table with CodeExp as their value column,
        ' so spvChargerPesee can set both from the one Exportateur value.
        spbChargerDropDownList(MonDataSet.Tables("exportateurs"), ComboExportateur, "CodeExp", "id_exportateur")
        ComboExportateur.Tag = ""
        ComboExportateur.SelectedItem = Nothing

        spbChargerDropDownList(MonDataSet.Tables("exportateurs"), ComboCodeExp, "CodeExp", "CodeExp")
        ComboCodeExp.Tag = ""
        ComboCodeExp.SelectedItem = Nothing

        spbChargerDropDownList(MonDataSet.Tables("Chauffeurs"), ComboChauffeur, "N°", "chauffeur")
        ComboChauffeur.Tag = ""
        ComboChauffeur.SelectedItem = Nothing

        ' The client name and code combos, the supplier and product pairs below, and both
        ' packaging combos also share one table and one value column per pair. That is why
        ' spvChargerPesee gives both combos of a pair the same stored value.
        spbChargerDropDownList(MonDataSet.Tables("Clients"), ComboClient, "code_Client", "nomclient")
        ComboClient.Tag = ""
        ComboClient.SelectedItem = Nothing

        spbChargerDropDownList(MonDataSet.Tables("Clients"), ComboCodeCli, "Code_Client", "CodeClient")
        ComboCodeCli.Tag = ""
        ComboCodeCli.SelectedItem = Nothing


        spbChargerDropDownList(MonDataSet.Tables("Fournisseurs"), ComboFournisseur, "CodeFournisseur", "idFournisseur")
        ComboFournisseur.Tag = ""
        ComboFournisseur.SelectedItem = Nothing

        spbChargerDropDownList(MonDataSet.Tables("Fournisseurs"), ComboCodeF, "CodeFournisseur", "CodeFournisseur")
        ComboCodeF.Tag = ""
        ComboCodeF.SelectedItem = Nothing

        spbChargerDropDownList(MonDataSet.Tables("Produit"), ComboProduit, "CodeProduit", "label")
        ComboProduit.Tag = ""
        ComboProduit.SelectedItem = Nothing


        spbChargerDropDownList(MonDataSet.Tables("Produit"), ComboCodeProduit, "CodeProduit", "CodeProduit")
        ComboCodeProduit.Tag = ""
        ComboCodeProduit.SelectedItem = Nothing

        spbChargerDropDownList(MonDataSet.Tables("Emballages"), ComboEmball, "Emballage_ID", "Emballage")
        ComboEmball.Tag = ""
        ComboEmball.SelectedItem = Nothing

        spbChargerDropDownList(MonDataSet.Tables("Emballages"), ComboPem, "Emballage_ID", "pem")
        ComboPem.Tag = ""
        ComboPem.SelectedItem = Nothing

        spbChargerDropDownList(MonDataSet.Tables("CieMaritime"), cmbCodeCieMaritime, "Id", "Id")
        cmbCodeCieMaritime.Tag = ""
        cmbCodeCieMaritime.SelectedItem = Nothing

        spbChargerDropDownList(MonDataSet.Tables("CieMaritime"), cmbLibelleCieMaritime, "CieMaritime", "CieMaritime")
        cmbLibelleCieMaritime.Tag = ""
        cmbLibelleCieMaritime.SelectedItem = Nothing
    End Sub
    'CHARGEMENT DES VARIABLES D'ANALYSES-----------

    Private Sub spvChargerPeseeAnalyseCacao(ByVal bvlCode As Integer)
        ' Loads the cocoa analysis for weighing bvlCode into "PeseeN2", replacing whatever was
        ' there, and copies it into the analysis boxes and combos. bvlCode is an Integer, so it
        ' enters the SQL as a number. If that weighing has no analysis row, Rows(0) throws after
        ' the table has already been refilled.
        TextBoxPesee.Text = bvlCode
        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM PeseeAnalyseCacao WHERE CodePesee=" & bvlCode, TELLATOR_Cnx)
        Try
            MonDataSet.Tables("PeseeN2").Clear()
        Catch ex As Exception

        Finally
            MonDA.Fill(MonDataSet, "PeseeN2")
        End Try

        With MonDataSet.Tables("PeseeN2")
            TextBoxNumeroAnalyse.Text = .Rows(0).Item("NumeroAnalyse").ToString
            TextBoxEchantillon.Text = .Rows(0).Item("codeEchantillon").ToString
            TextBoxHumidite.Text = .Rows(0).Item("humidite").ToString
            TextBoxGrainnage.Text = .Rows(0).Item("grainnage").ToString
            TextBoxMatEtrang.Text = .Rows(0).Item("Mat_Etrangeres").ToString
            TextBoxMitees.Text = .Rows(0).Item("Mitees").ToString
            TextBoxMoisies.Text = .Rows(0).Item("Moisies").ToString

            TextBoxBrisures.Text = .Rows(0).Item("Brisures").ToString
            TextBoxArdoises.Text = .Rows(0).Item("Ardoises").ToString

            TextBoxGermees.Text = .Rows(0).Item("Germees").ToString
            TextBoxPlates.Text = .Rows(0).Item("Plates").ToString
            TextBoxDefectueux.Text = .Rows(0).Item("Defectueux").ToString
            TextBoxViolettes.Text = .Rows(0).Item("Violettes").ToString
            TextBoxNumeroAnalyse.Text = .Rows(0).Item("NumeroAnalyse").ToString
            TextBoxControle.Text = .Rows(0).Item("CCQ").ToString
            TextBoxDateAnalyse.Text = .Rows(0).Item("DateAnalyse").ToString
            TextBoxRefaction.Text = .Rows(0).Item("Refaction").ToString
            ComboGrade.Text = .Rows(0).Item("Grade").ToString
            ComboConformite.Text = .Rows(0).Item("Conformite").ToString
            ComboAcceptation.Text = .Rows(0).Item("Acceptation").ToString
        End With
    End Sub
    Private Sub spvChargerPeseeAnalyseCafe(ByVal bvlCode As Integer)
        ' Works like the cocoa loader but reads PeseeAnalyseCafe into the Txt/txt boxes and
        ' ComboGradeCafe. ComboConformite and ComboAcceptation are shared with the cocoa loader,
        ' so whichever loader runs last sets them.
        TextBoxPesee.Text = bvlCode
        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM PeseeAnalyseCafe WHERE CodePesee=" & bvlCode, TELLATOR_Cnx)
        Try
            MonDataSet.Tables("PeseeN2").Clear()
        Catch ex As Exception

        Finally
            MonDA.Fill(MonDataSet, "PeseeN2")
        End Try

        With MonDataSet.Tables("PeseeN2")
            TxtBoxNumeroAnalyse.Text = .Rows(0).Item("NumeroAnalyse").ToString
            TxtBoxDateAnalyse.Text = .Rows(0).Item("DateAnalyse").ToString
            TxtBoxEchantillon.Text = .Rows(0).Item("CodeEchantillon").ToString
            TxtBoxControle.Text = .Rows(0).Item("ccq").ToString
            TxtBoxHumidite.Text = .Rows(0).Item("Humidite").ToString
            TxtBoxGrainsNoirs.Text = .Rows(0).Item("GrainsNoirs").ToString
            TxtBoxDemiSombres.Text = .Rows(0).Item("GrainsDemiSombres").ToString
            TxtBoxGrainsSombres.Text = .Rows(0).Item("GrainsSombres").ToString
            TxtBoxGrainsIndesirables.Text = .Rows(0).Item("GrainsIndesirables").ToString
            TxtBoxGrainsSpongieux.Text = .Rows(0).Item("GrainsSpongieux").ToString
            TxtBoxGrainsImmatures.Text = .Rows(0).Item("GrainsImmatures").ToString
            TxtBoxGrainsScolytes.Text = .Rows(0).Item("GrainsScolytes").ToString
            TxtBoxBrisures.Text = .Rows(0).Item("Brisures").ToString
            TxtBoxTotalHorsNormes.Text = .Rows(0).Item("TotalHorsNormes").ToString
            txtMicroBrisures.Text = .Rows(0).Item("MicroBrisures").ToString
            txtParches.Text = .Rows(0).Item("Parches").ToString
            txtCerise.Text = .Rows(0).Item("Cerises").ToString
            txtDemiCerise.Text = .Rows(0).Item("DemiCerises").ToString
            txtCoque.Text = .Rows(0).Item("Coques").ToString
            txtPeaux.Text = .Rows(0).Item("Peaux").ToString
            txtMatieresEtrangeres.Text = .Rows(0).Item("MatieresEtrangeres").ToString
            txtDechets.Text = .Rows(0).Item("TotalDechet").ToString
            txtCafeVert.Text = .Rows(0).Item("CafeVert").ToString
            txtTamis10.Text = .Rows(0).Item("Tamis10").ToString
            txtTamis12.Text = .Rows(0).Item("Tamis12").ToString
            txtTamis14.Text = .Rows(0).Item("Tamis14").ToString
            txtTamis16.Text = .Rows(0).Item("Tamis16").ToString
            txtTamis18.Text = .Rows(0).Item("Tamis18").ToString
            txtTamisBase.Text = .Rows(0).Item("TamisBase").ToString
            txtG0.Text = .Rows(0).Item("G0").ToString
            txtG1.Text = .Rows(0).Item("G1").ToString
            txtG2.Text = .Rows(0).Item("G2").ToString
            txtG3.Text = .Rows(0).Item("G3").ToString
            txtG4.Text = .Rows(0).Item("G4").ToString

            ComboConformite.Text = .Rows(0).Item("Conformite").ToString
            ComboAcceptation.Text = .Rows(0).Item("Acceptation").ToString
            ComboGradeCafe.Text = .Rows(0).Item("Grade").ToString
        End With
    End Sub
    'CHARGEMENT DES VARIABLES DE TRANSACTIONS------------------------------------
    Private Sub spvChargerPesee(ByVal bvlCode As Integer)

        ' Loads weighing bvlCode from Pesee into "PeseeN2" and fills the whole entry form. Combos
        ' bound to a value column get SelectedValue, while free-text fields get Text. Each paired
        ' combo (supplier, client, exporter, product) receives the same column, so both show the
        ' same record.
        TextBoxPesee.Text = bvlCode


        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Pesee WHERE CodePesee=" & bvlCode, TELLATOR_Cnx)
        Try
            MonDataSet.Tables("PeseeN2").Clear()
        Catch ex As Exception
        Finally
            MonDA.Fill(MonDataSet, "PeseeN2")
        End Try

        With MonDataSet.Tables("PeseeN2")
            ComboCampagne.Text = .Rows(0).Item("campagne").ToString
            ComboVehicule.SelectedValue = (.Rows(0).Item("Immatriculation").ToString)
            ComboRemorque.SelectedValue = (.Rows(0).Item("Remorque").ToString)
            ComboChauffeur.Text = (.Rows(0).Item("Chauffeur").ToString)
            ComboMvt.Text = .Rows(0).Item("Mouvement").ToString
            ComboProvenance.Text = .Rows(0).Item("Provenance").ToString
            ComboDestination.Text = .Rows(0).Item("Destination").ToString
            TextBoxMarque.Text = .Rows(0).Item("NatureProduit").ToString
            ComboFournisseur.SelectedValue = .Rows(0).Item("Fournisseur").ToString
            ComboCodeF.SelectedValue = .Rows(0).Item("Fournisseur").ToString
            ' client and Transporteur are assigned without ToString, so the raw column value is
            ' matched against the combo's value column.
            ComboClient.SelectedValue = .Rows(0).Item("client")
            ComboCodeCli.SelectedValue = .Rows(0).Item("client")
            ComboCodeExp.SelectedValue = .Rows(0).Item("Exportateur").ToString
            ComboExportateur.SelectedValue = .Rows(0).Item("Exportateur").ToString
            ComboTransporteur.SelectedValue = .Rows(0).Item("Transporteur")
            ComboEmball.Text = .Rows(0).Item("emballage").ToString
            ' If PoidsEmb is null, assigning DBNull to Text throws, and the combo falls back to
            ' "0.67".
            Try
                ComboPem.Text = .Rows(0).Item("PoidsEmb")
            Catch ex As Exception
                ComboPem.Text = "0.67"
            End Try

            ComboProduit.SelectedValue = .Rows(0).Item("Produit").ToString
            ComboCodeProduit.SelectedValue = .Rows(0).Item("Produit").ToString
            TextBoxPeseur.Text = .Rows(0).Item("Peseur").ToString
            TextBoxPeseur2.Text = .Rows(0).Item("Peseur2").ToString
            ' refac1 and refac2 are assigned without ToString, so these two lines need non-null
            ' values. The same holds for EUDR below, which must also convert to Boolean.
            TextBoxRefactionHum.Text = .Rows(0).Item("refac1")
            TextBoxRefactionQlte.Text = .Rows(0).Item("refac2")
            TextBoxCnssement.Text = .Rows(0).Item("cnsment").ToString
            TextBoxPiece.Text = .Rows(0).Item("Ref_Piece").ToString
            TextBoxDateP1.Text = .Rows(0).Item("DateP1").ToString
            TextBoxPoids1.Text = .Rows(0).Item("Poids1").ToString
            TextBoxDateP2.Text = .Rows(0).Item("DateP2").ToString
            TextBoxPoids2.Text = .Rows(0).Item("Poids2").ToString
            TextBoxPoidsDecl.Text = .Rows(0).Item("P_declare").ToString
            TextBoxSacDeclares.Text = .Rows(0).Item("nsd2").ToString
            TextBoxSacDecharges.Text = .Rows(0).Item("nsc2").ToString
            TextBoxSacRejetes.Text = .Rows(0).Item("nsr2").ToString
            TextBoxTarePal.Text = .Rows(0).Item("tarepal").ToString
            TextBoxPeseur2.Text = .Rows(0).Item("Peseur2").ToString
            TextBoxTicket.Text = .Rows(0).Item("n_ticket").ToString
            TextBoxLotBrousse.Text = .Rows(0).Item("N_Lot").ToString
            TextBoxSacDechires.Text = .Rows(0).Item("NbSacsDechires").ToString
            TextBoxSacRecond.Text = .Rows(0).Item("NbSacsRecond").ToString
            TextBoxSacSains.Text = .Rows(0).Item("NbSacsSains").ToString
            RadioButton1.Checked = .Rows(0).Item("EUDR")

        End With

        ' Refreshes the pending count using the same case-insensitive key lookup as Form1_Load.
        TextBox1.Text = TreeView1.Nodes.Item("Attente").Nodes.Count
    End Sub

End Class
