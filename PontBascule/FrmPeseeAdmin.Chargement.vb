' Loads the lookup tables into MonDataSet and binds them to the combos, builds the tree of waiting
' weighings, fills the form from one Pesee row and its cacao or café analysis, writes the form
' back to Pesee, resets the entry fields, switches the analysis panels by product and adds new
' driver names as they are typed. Every method that queries reassigns the shared MonDA, and every
' table lives in the shared MonDataSet. The table "PeseeN2" is reused by spvChargerPesee and both
' analysis loaders. spvchargerDonnee has to run before spvchargerInterfaces, because the combos
' bind to the tables it fills. spvChargerListeAttente has to run before spvChargerPesee, which
' reads the tree's count. TELLATOR_Cnx has to be open for the commands that run without an adapter
' opening it.
Imports System.Data.OleDb
Imports System.IO

' Loading, saving and entry members, written as in the twin FrmPesee.
Partial Public Class FrmPeseeAdmin
    Inherits System.Windows.Forms.Form

    'Chargement de donnees-----------------------------------------------------------------------------------
    Private Sub spvChargerListeAttente()
        ' A weighing is waiting when its first weight is above zero and Imprime is still false.
        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Pesee WHERE  poids1>0 and Imprime= false", TELLATOR_Cnx)
        Try
            ' On the first call the "Attente" table does not exist yet, so Tables returns Nothing
            ' and Clear throws. The Catch drops that error and Finally fills in every case, so
            ' each call replaces the rows instead of adding to them.
            MonDataSet.Tables("Attente").Clear()
        Catch ex As Exception

        Finally
            MonDA.Fill(MonDataSet, "Attente")
        End Try

        '--Charger l'arbre---------------
        Me.TreeView1.Nodes.Clear()
        ' The tree is emptied and gets one root, built fresh from the table that has just been
        ' filled.
        Me.TreeView1.Nodes.Add(fpvChargerArbreAttente())
    End Sub

    Private Function fpvChargerArbreAttente() As TreeNode
        Dim MynodeN As New TreeNode


        Dim i As Integer


        'le repertoire---------

        MynodeN.Name = "ATTENTE"
        ' TreeNodeCollection finds keys without regard to case, so the lookup Item("Attente") in
        ' spvChargerPesee finds this root named "ATTENTE".
        MynodeN.Text = "ATTENTE"

        '-----Charger arbre----
        With MonDataSet.Tables("Attente")
            ' An empty table gives a root with no children, so the count shown by spvChargerPesee
            ' is 0.
            If Not .Rows.Count = 0 Then
                For i = 0 To .Rows.Count - 1
                    ' Each child is keyed by the CodePesee text and labelled with plate and first
                    ' weight. For example, Immatriculation "AB 123" with Poids1 18450 gives the
                    ' label "AB 123 (18450 Kg)". Null columns become empty text through ToString.
                    MynodeN.Nodes.Add(.Rows(i).Item("CodePesee").ToString, .Rows(i).Item("Immatriculation").ToString & " (" & .Rows(i).Item("Poids1").ToString & " Kg" & ")")
                Next

            End If
        End With

        ' The root is expanded so the waiting vehicles show without a click.
        MynodeN.Expand()

        Return MynodeN
    End Function

    'COMBOS----------------
    Private Sub spvchargerDonnee()
        'Chargement des Vehicules
        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Vehicules order by Immatriculation", TELLATOR_Cnx)
        ' Nothing clears these tables first, so a second call would add its rows to the tables
        ' already filled.
        MonDA.Fill(MonDataSet, "Vehicule")

        'Chargement des Remorques
        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Vehicules order by Immatriculation", TELLATOR_Cnx)
        ' Same query as the Vehicule table, filled into a table of its own so ComboRemorque gets
        ' its own set of rows apart from ComboVehicule.
        MonDA.Fill(MonDataSet, "Remorque")

        'Chargement des Chauffeurs
        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Chauffeurs order by [n°]", TELLATOR_Cnx)
        ' The brackets quote the column name because it holds the degree sign.
        ' ComboChauffeur_Leave later refills this table ordered by chauffeur instead.
        MonDA.Fill(MonDataSet, "Chauffeurs")


        'chargement de la table des localités pour la Provenance
        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM localites order by Localité ", TELLATOR_Cnx)
        ' Provenance and Destination come from the same localites query, each into its own table
        ' for its own combo.
        MonDA.Fill(MonDataSet, "Provenance")

        'chargement de la table des localités pour la Destination
        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM localites order by Localité ", TELLATOR_Cnx)
        MonDA.Fill(MonDataSet, "Destination")

        'chargement de la table des Fournisseurs
        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Fournisseurs   Order by codefournisseur", TELLATOR_Cnx)
        ' This one Fournisseurs table feeds both ComboFournisseur and ComboCodeF.
        MonDA.Fill(MonDataSet, "Fournisseurs")


        'chargement de la table des Exportateurs
        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Exportateurs   Order by id_Exportateur", TELLATOR_Cnx)
        ' Both exporter combos read this table as "exportateurs". DataSet table lookup ignores
        ' case as long as no two tables differ only in case.
        MonDA.Fill(MonDataSet, "Exportateurs")


        'chargement de la table des Clients
        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Clients   Order by nomclient", TELLATOR_Cnx)
        MonDA.Fill(MonDataSet, "Clients")

        'chargement de la table des Ids Transporteurs
        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Transporteurs   Order by idTransporteur", TELLATOR_Cnx)
        ' Transporteurs is read here and again into "Transporteur" below. ComboTransporteur binds
        ' to the second of the two tables.
        MonDA.Fill(MonDataSet, "idTransporteur")
        'chargement de la table des Produits
        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Produits Order by codeproduit", TELLATOR_Cnx)
        MonDA.Fill(MonDataSet, "Produit")
        'chargement de la table des Emballages


        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Emballages Order by emballage", TELLATOR_Cnx)
        ' Filled as "emballages" and read back as "Emballages" in spvchargerInterfaces, which
        ' works through the case-blind lookup.
        MonDA.Fill(MonDataSet, "emballages")

        'chargement de la table des Transporteurs
        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Transporteurs Order by idtransporteur", TELLATOR_Cnx)
        MonDA.Fill(MonDataSet, "Transporteur")

    End Sub


    'Chargement des combos
    Private Sub spvchargerInterfaces()
        ' Every combo follows the same three steps: bind it to its table, set Tag to empty text
        ' and clear SelectedItem, so the form opens with no choice made.
        spbChargerDropDownList(MonDataSet.Tables("Vehicule"), ComboVehicule, "Immatriculation", "Immatriculation")
        ComboVehicule.Tag = ""
        ComboVehicule.SelectedItem = Nothing

        spbChargerDropDownList(MonDataSet.Tables("Remorque"), ComboRemorque, "Immatriculation", "Immatriculation")
        ComboRemorque.Tag = ""
        ComboRemorque.SelectedItem = Nothing

        ' UCase("Localité") gives "LOCALITÉ". DataTable finds a column by name without regard to
        ' case when no two columns differ only in case, so this names the same Localité column.
        spbChargerDropDownList(MonDataSet.Tables("provenance"), ComboProvenance, "Localité", UCase("Localité"))
        ComboProvenance.Tag = ""
        ComboProvenance.SelectedItem = Nothing

        ' Enregistrement saves both Provenance and Destination by their Text, and spvChargerPesee
        ' restores both by Text.
        spbChargerDropDownList(MonDataSet.Tables("Destination"), ComboDestination, "Codelocalité", "Localité")
        ComboDestination.Tag = ""
        ComboDestination.SelectedItem = Nothing

        ' The same column is given for both arguments, so this combo's Text and its value are the
        ' same idTransporteur.
        spbChargerDropDownList(MonDataSet.Tables("Transporteur"), ComboTransporteur, "idTransporteur", "idTransporteur")
        ComboTransporteur.Tag = ""
        ComboTransporteur.SelectedItem = Nothing

        ' Both exporter combos bind CodeExp from the same table. spvChargerPesee sets both from
        ' the Exportateur column, and Enregistrement stores CodeExp.
        spbChargerDropDownList(MonDataSet.Tables("exportateurs"), ComboExportateur, "CodeExp", "id_exportateur")
        ComboExportateur.Tag = ""
        ComboExportateur.SelectedItem = Nothing

        spbChargerDropDownList(MonDataSet.Tables("exportateurs"), ComboCodeExp, "CodeExp", "CodeExp")
        ComboCodeExp.Tag = ""
        ComboCodeExp.SelectedItem = Nothing

        ' Enregistrement saves the driver by this combo's Text, not by its N° column.
        spbChargerDropDownList(MonDataSet.Tables("Chauffeurs"), ComboChauffeur, "N°", "chauffeur")
        ComboChauffeur.Tag = ""
        ComboChauffeur.SelectedItem = Nothing

        ' "code_Client" and "Code_Client" resolve to the same column through the case-blind
        ' lookup, so both client combos carry the same code.
        spbChargerDropDownList(MonDataSet.Tables("Clients"), ComboClient, "code_Client", "nomclient")
        ComboClient.Tag = ""
        ComboClient.SelectedItem = Nothing

        spbChargerDropDownList(MonDataSet.Tables("Clients"), ComboCodeCli, "Code_Client", "CodeClient")
        ComboCodeCli.Tag = ""
        ComboCodeCli.SelectedItem = Nothing


        ' Both supplier combos take CodeFournisseur, the code that Enregistrement writes to
        ' Pesee.fournisseur.
        spbChargerDropDownList(MonDataSet.Tables("Fournisseurs"), ComboFournisseur, "CodeFournisseur", "idFournisseur")
        ComboFournisseur.Tag = ""
        ComboFournisseur.SelectedItem = Nothing

        spbChargerDropDownList(MonDataSet.Tables("Fournisseurs"), ComboCodeF, "CodeFournisseur", "CodeFournisseur")
        ComboCodeF.Tag = ""
        ComboCodeF.SelectedItem = Nothing

        ' Both product combos take CodeProduit. ComboProduit_SelectedIndexChanged chooses the
        ' analysis panels from this combo's Text.
        spbChargerDropDownList(MonDataSet.Tables("Produit"), ComboProduit, "CodeProduit", "label")
        ComboProduit.Tag = ""
        ComboProduit.SelectedItem = Nothing


        spbChargerDropDownList(MonDataSet.Tables("Produit"), ComboCodeProduit, "CodeProduit", "CodeProduit")
        ComboCodeProduit.Tag = ""
        ComboCodeProduit.SelectedItem = Nothing

        ' Both packaging combos take Emballage_ID. ComboProduit_SelectedIndexChanged selects a row
        ' by that ID, while Enregistrement saves the Text of each combo.
        spbChargerDropDownList(MonDataSet.Tables("Emballages"), ComboEmball, "Emballage_ID", "Emballage")
        ComboEmball.Tag = ""
        ComboEmball.SelectedItem = Nothing

        spbChargerDropDownList(MonDataSet.Tables("Emballages"), ComboPem, "Emballage_ID", "pem")
        ComboPem.Tag = ""
        ComboPem.SelectedItem = Nothing
    End Sub
    'CHARGEMENT DES VARIABLES D'ANALYSES-----------

    Private Sub spvChargerPeseeAnalyseCacao(ByVal bvlCode As Integer)
        ' TextBoxPesee holds the code that every UPDATE in Enregistrement uses as its key.
        TextBoxPesee.Text = bvlCode
        ' bvlCode is an Integer, so the concatenation always gives a plain number in the WHERE
        ' clause.
        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM PeseeAnalyseCacao WHERE CodePesee=" & bvlCode, TELLATOR_Cnx)
        Try
            ' "PeseeN2" is shared with spvChargerPesee and the café loader. Clear removes only the
            ' rows, and Fill adds any columns the table lacks, so the table can carry the columns
            ' of every query that has used it.
            MonDataSet.Tables("PeseeN2").Clear()
        Catch ex As Exception

        Finally
            MonDA.Fill(MonDataSet, "PeseeN2")
        End Try

        With MonDataSet.Tables("PeseeN2")
            ' Rows(0) needs an analysis row for this code. With none, the lookup throws and no box
            ' is filled. ToString turns a null column into empty text.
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
            ' The three combos are set by Text, from the values stored as text.
            ComboGrade.Text = .Rows(0).Item("Grade").ToString
            ComboConformite.Text = .Rows(0).Item("Conformite").ToString
            ComboAcceptation.Text = .Rows(0).Item("Acceptation").ToString
        End With
    End Sub
    ''' <summary>
    ''' Has the same shape as the cacao loader, reading from PeseeAnalyseCafe into the café boxes,
    ''' and it throws the same way when no row exists.
    ''' </summary>
    Private Sub spvChargerPeseeAnalyseCafe(ByVal bvlCode As Integer)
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
            ' Each tamis assignment fires txtTamis18_TextChanged, which copies the tamis values
            ' into txtG0 to txtG4 and txtHN.
            txtTamis10.Text = .Rows(0).Item("Tamis10").ToString
            txtTamis12.Text = .Rows(0).Item("Tamis12").ToString
            txtTamis14.Text = .Rows(0).Item("Tamis14").ToString
            txtTamis16.Text = .Rows(0).Item("Tamis16").ToString
            txtTamis18.Text = .Rows(0).Item("Tamis18").ToString
            txtTamisBase.Text = .Rows(0).Item("TamisBase").ToString
            ' These lines run after the tamis boxes, so the stored G0 to G4 values replace the
            ' copies just made. txtHN keeps the TamisBase copy, since no stored value is read for
            ' it.
            txtG0.Text = .Rows(0).Item("G0").ToString
            txtG1.Text = .Rows(0).Item("G1").ToString
            txtG2.Text = .Rows(0).Item("G2").ToString
            txtG3.Text = .Rows(0).Item("G3").ToString
            txtG4.Text = .Rows(0).Item("G4").ToString

            ' Cacao and café share these two combos, so whichever loader ran last decides what
            ' they show.
            ComboConformite.Text = .Rows(0).Item("Conformite").ToString
            ComboAcceptation.Text = .Rows(0).Item("Acceptation").ToString
            ComboGradeCafe.Text = .Rows(0).Item("Grade").ToString
        End With
    End Sub
    'CHARGEMENT DES VARIABLES DE TRANSACTIONS------------------------------------
    Private Sub spvChargerPesee(ByVal bvlCode As Integer)

        ' From here on the form's key is this code, for Enregistrement and for the analysis
        ' loaders alike.
        TextBoxPesee.Text = bvlCode


        ' Same pattern as the analysis loaders: clear the shared table, fill it, then read
        ' Rows(0), which throws if no Pesee row has this code.
        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Pesee WHERE CodePesee=" & bvlCode, TELLATOR_Cnx)
        Try
            MonDataSet.Tables("PeseeN2").Clear()
        Catch ex As Exception
        Finally
            MonDA.Fill(MonDataSet, "PeseeN2")
        End Try

        With MonDataSet.Tables("PeseeN2")
            ComboCampagne.Text = .Rows(0).Item("campagne").ToString
            ' The vehicle and trailer combos hold plates both as value and as text, so the plate
            ' is matched as a value.
            ComboVehicule.SelectedValue = (.Rows(0).Item("Immatriculation").ToString)
            ComboRemorque.SelectedValue = (.Rows(0).Item("Remorque").ToString)
            ' The driver is matched by name, the same form Enregistrement saves.
            ComboChauffeur.Text = (.Rows(0).Item("Chauffeur").ToString)
            ComboMvt.Text = .Rows(0).Item("Mouvement").ToString
            ComboProvenance.Text = .Rows(0).Item("Provenance").ToString
            ComboDestination.Text = .Rows(0).Item("Destination").ToString
            ' Both supplier combos are set from the one stored code, so they show the same
            ' supplier. Client, exporter and product below follow the same rule.
            ComboFournisseur.SelectedValue = .Rows(0).Item("Fournisseur").ToString
            ComboCodeF.SelectedValue = .Rows(0).Item("Fournisseur").ToString
            ' The client code is passed as the stored object, without ToString.
            ComboClient.SelectedValue = .Rows(0).Item("client")
            ComboCodeCli.SelectedValue = .Rows(0).Item("client")
            ComboCodeExp.SelectedValue = .Rows(0).Item("Exportateur").ToString
            ComboExportateur.SelectedValue = .Rows(0).Item("Exportateur").ToString
            ComboTransporteur.SelectedValue = .Rows(0).Item("Transporteur")
            ComboEmball.Text = .Rows(0).Item("emballage").ToString
            ' If PoidsEmb is null or cannot become text, the assignment throws and the combo shows
            ' "0.67" instead.
            Try
                ComboPem.Text = .Rows(0).Item("PoidsEmb")
            Catch ex As Exception
                ComboPem.Text = "0.67"
            End Try

            ComboProduit.SelectedValue = .Rows(0).Item("Produit").ToString
            ComboCodeProduit.SelectedValue = .Rows(0).Item("Produit").ToString
            TextBoxPeseur.Text = .Rows(0).Item("Peseur").ToString
            TextBoxPeseur2.Text = .Rows(0).Item("Peseur2").ToString
            ' These two columns are assigned without ToString. A null value throws, which ends the
            ' method and leaves the boxes after this point as they were.
            TextBoxRefactionHum.Text = .Rows(0).Item("refac1")
            TextBoxRefactionQlte.Text = .Rows(0).Item("refac2")
            TextBoxCnssement.Text = .Rows(0).Item("cnsment").ToString
            TextBoxPiece.Text = .Rows(0).Item("Ref_Piece").ToString
            ' Dates come back as text in the current culture's format, and Enregistrement sends
            ' that text back as it stands.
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

        End With

        ' Refreshes the count of waiting vehicles, read the same way as in FrmPeseeAdmin_Load.
        TextBox1.Text = TreeView1.Nodes.Item("Attente").Nodes.Count
    End Sub

    ''' <summary>
    ''' Writes the form to the Pesee row whose codepesee equals TextBoxPesee.Text, one UPDATE per
    ''' column. A blank box or a combo with no selected value skips its column, so a save never
    ''' clears a value stored earlier. Each statement commits on its
    ''' own. If one throws, the exception leaves this method, the columns already written stay
    ''' changed and the later ones are not saved. TELLATOR_Cnx must be open before the call, since
    ''' ExecuteNonQuery throws on a closed connection.
    ''' </summary>
    Private Sub Enregistrement()
        ' SQL is rebuilt for each column. MonDA serves only to hold the current UpdateCommand.
        Dim SQL As String = ""
        MonDA = New OleDbDataAdapter

        'immatriculation
        If Len(ComboVehicule.SelectedValue) <> 0 And TextBoxPesee.Text <> "" Then
            ' The value is added before the code because OLE DB binds each ? by its position. The
            ' "@valeur" and "@codepesee" names play no part in that binding.
            SQL = "UPDATE Pesee SET Immatriculation=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            ' The bound value is the plate. Len of Nothing is 0, so a combo with no choice skips
            ' this column.
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", ComboVehicule.SelectedValue)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'remorque
        If Len(ComboRemorque.SelectedValue) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET Remorque=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", ComboRemorque.SelectedValue)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If


        'chauffeur
        If Len(ComboChauffeur.Text) <> 0 And TextBoxPesee.Text <> "" Then
            ' The driver is stored by name. ComboChauffeur_Leave has already added a new name to
            ' Chauffeurs when the combo lost focus.
            SQL = "UPDATE Pesee SET chauffeur=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", ComboChauffeur.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If


        'exportateur
        If ComboExportateur.SelectedIndex <> -1 And TextBoxPesee.Text <> "" Then
            ' The test reads ComboExportateur, and the stored value is ComboCodeExp's CodeExp.
            ' Both combos are bound to the same CodeExp column.
            SQL = "UPDATE Pesee SET Exportateur=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", CStr(ComboCodeExp.SelectedValue))
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If


        'datep1
        If Len(TextBoxDateP1.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET datep1=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            ' Values go in as text, and the database converts them to the column's type. Text it
            ' cannot convert makes ExecuteNonQuery throw, which stops the save at this column.
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxDateP1.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'datep2
        If Len(TextBoxDateP2.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET datep2=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxDateP2.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'heurep1
        If Len(TextBoxDateP1.Text) <> 0 And TextBoxPesee.Text <> "" Then
            ' heureP1 gets the same full date-and-time text as datep1. After InitialiseSaisie2
            ' that text comes from Now(), so it holds the time as well.
            SQL = "UPDATE Pesee SET heureP1=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxDateP1.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'heure2
        If Len(TextBoxDateP2.Text) <> 0 And TextBoxPesee.Text <> "" Then
            ' heureP2 mirrors heureP1 and takes the whole TextBoxDateP2 text.
            SQL = "UPDATE Pesee SET heureP2=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxDateP2.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'ticket
        If Len(TextBoxTicket.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET N_Ticket=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxTicket.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'provenance
        If Len(ComboProvenance.Text) <> 0 And TextBoxPesee.Text <> "" Then
            ' Provenance and destination are saved as their shown text.
            SQL = "UPDATE Pesee SET provenance=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", ComboProvenance.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'destination
        If Len(ComboDestination.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET destination=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", ComboDestination.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'mouvement
        If Len(ComboMvt.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET mouvement=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", ComboMvt.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'fournisseur
        If Len(ComboFournisseur.SelectedValue) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET fournisseur=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            ' CStr turns the bound CodeFournisseur into text. Client and product below do the same
            ' with their codes.
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", CStr(ComboFournisseur.SelectedValue))
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If


        'client
        If Len(ComboClient.SelectedValue) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET client=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", CStr(ComboClient.SelectedValue))
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If


        'produit
        If Len(ComboProduit.SelectedValue) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET produit=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", CStr(ComboProduit.SelectedValue))
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'cnssement
        If Len(TextBoxCnssement.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET cnsment=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxCnssement.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'piece
        If Len(TextBoxPiece.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET Ref_Piece=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxPiece.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'emballage
        If Len(ComboEmball.Text) <> 0 And TextBoxPesee.Text <> "" Then
            ' The packaging is saved by its name, the combo's Text, and not by Emballage_ID.
            ' spvChargerPesee restores it by Text too.
            SQL = "UPDATE Pesee SET emballage=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", ComboEmball.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'poidsemb
        If Len(ComboPem.Text) <> 0 And TextBoxPesee.Text <> "" Then
            ' The tare per package is saved as the pem text the combo shows, which can be the
            ' "0.67" fallback from spvChargerPesee.
            SQL = "UPDATE Pesee SET PoidsEmb=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", ComboPem.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'transporteur
        If Len(ComboTransporteur.Text) <> 0 And TextBoxPesee.Text <> "" Then
            ' The Text here equals the combo's value, since both columns are idTransporteur.
            SQL = "UPDATE Pesee SET transporteur=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", ComboTransporteur.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'taretotale
        If Len(TextBoxTarePal.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET TarePal=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxTarePal.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'peseur
        If Len(TextBoxPeseur.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET Peseur=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxPeseur.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'peseur2
        If Len(TextBoxPeseur2.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET Peseur2=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxPeseur2.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'poids1
        If Len(TextBoxPoids1.Text) <> 0 And TextBoxPesee.Text <> "" Then
            ' InitialiseSaisie2 puts "0" in the weight boxes, and "0" is not blank, so an
            ' untouched weight is still written as 0.
            SQL = "UPDATE Pesee SET poids1=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxPoids1.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'poids2
        If Len(TextBoxPoids2.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET poids2=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxPoids2.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'PoidsBrut
        If Len(TextBoxPoidsBrut.Text) <> 0 And TextBoxPesee.Text <> "" Then
            ' PB2, and PNet and PNA2 below, take whatever the boxes show. Nothing in this method
            ' works them out.
            SQL = "UPDATE Pesee SET PB2=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxPoidsBrut.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'sacsdeclare
        If Len(TextBoxSacDeclares.Text) <> 0 And TextBoxPesee.Text <> "" Then
            ' The sack counts go to NSD2, NSC2, NSR2 and NSA, in the same order as the boxes.
            SQL = "UPDATE Pesee SET NSD2=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxSacDeclares.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'sacsdechargés
        If Len(TextBoxSacDecharges.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET NSC2=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxSacDecharges.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'sacsrejetés
        If Len(TextBoxSacRejetes.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET NSR2=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxSacRejetes.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'sacsacceptés
        If Len(TextBoxSacAcceptes.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET NSA=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxSacAcceptes.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'PNet
        If Len(TextBoxPoidsNet.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET PNet=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxPoidsNet.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'refactionhum
        If Len(TextBoxRefactionHum.Text) <> 0 And TextBoxPesee.Text <> "" Then
            ' The two refaction values are written to Refac1 and Refac2, the columns
            ' spvChargerPesee reads back into these boxes.
            SQL = "UPDATE Pesee SET Refac1=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxRefactionHum.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'refactionqlte
        If Len(TextBoxRefactionQlte.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET Refac2=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxRefactionQlte.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'PNA
        If Len(TextBoxPoidsNetAccepte.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET PNA2=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxPoidsNetAccepte.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'PdsDecla
        If Len(TextBoxPoidsDecl.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET P_declare=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxPoidsDecl.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'Conformite
        If Len(ComboConformite.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET Conformite=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", ComboConformite.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'ComboAcceptation
        If Len(ComboAcceptation.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET Acceptation=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", ComboAcceptation.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'Conteneur A
        If Len(TextBoxContA.Text) <> 0 And TextBoxPesee.Text <> "" Then
            ' The container number is written only when TextBoxContA is not blank.
            SQL = "UPDATE Pesee SET ConteneurA=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxContA.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

    End Sub

    ''' <summary>
    ''' The analysis tab, the panels shown, the default packaging and the picture are all chosen
    ''' from the product's shown text.
    ''' </summary>
    Private Sub ComboProduit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboProduit.SelectedIndexChanged
        ' The text must match exactly as written here for this branch to run.
        If ComboProduit.Text = "CACAO BROUSSE" Then
            TabAnalyse.SelectedIndex = 0
            ' TabIndex sets the control's place in the tab order. The page shown is set by
            ' SelectedIndex.
            TabAnalyse.TabIndex = 2
            Panel11.Visible = False
            Panel12.Visible = False
            Panel13.Visible = True
            Panel14.Visible = False
            Panel16.Visible = False
            Label20.Text = ComboProduit.Text

            Call spvInitialiseCalculateur()
            ' Selects the packaging row whose Emballage_ID is 8. The same ID is used for café
            ' brousse below.
            Me.ComboEmball.SelectedValue = 8
            Try
                ' The picture is copied into a new Bitmap, so the file and its stream can close
                ' without harm to the image shown. A missing or unreadable file is ignored and the
                ' previous picture stays.
                Using image As Stream = File.OpenRead(Application.StartupPath + "\Cabosse4.jpg")
                    Using src As Bitmap = New Bitmap(image)
                        Me.PicRetour.Image = New Bitmap(src)
                    End Using
                End Using

            Catch ex As Exception

            End Try


        Else
            If ComboProduit.Text = "CAFE BROUSSE" Then
                TabAnalyse.SelectedIndex = 1
                Panel13.Visible = False
                Panel14.Visible = True
                Panel11.Visible = True
                Panel12.Visible = True
                Panel16.Visible = False
                Label20.Text = ComboProduit.Text
                Call spvInitialiseCalculateur()
                Me.ComboEmball.SelectedValue = 8
                Try
                    Using image As Stream = File.OpenRead(Application.StartupPath + "\Graine3.jpg")
                        Using src As Bitmap = New Bitmap(image)
                            PicRetour.Image = New Bitmap(src)
                        End Using
                    End Using

                Catch ex As Exception

                End Try


            Else

                ' The two export products share tab 2 and panel 16 and differ only in the
                ' packaging ID they select.
                If ComboProduit.Text = "CACAO EXPORT" Or ComboProduit.Text = "CAFE EXPORT" Then
                    TabAnalyse.SelectedIndex = 2
                    Panel16.Visible = True
                    Panel14.Visible = False
                    Panel11.Visible = False
                    Panel12.Visible = False
                    Panel13.Visible = False
                    Panel14.Visible = False
                    If ComboProduit.Text = "CACAO EXPORT" Then Me.ComboEmball.SelectedValue = 3
                    If ComboProduit.Text = "CAFE EXPORT" Then Me.ComboEmball.SelectedValue = 6
                    Label20.Text = ComboProduit.Text
                Else
                    ' Any other text comes here, including the empty text when InitialiseSaisie2
                    ' clears the product.
                    TabAnalyse.SelectedIndex = 3
                    Label20.Text = ComboProduit.Text
                    Panel16.Visible = True
                    Panel14.Visible = False
                    Panel11.Visible = False
                    Panel12.Visible = False
                    Panel13.Visible = False
                    Panel14.Visible = False

                End If

            End If

        End If
    End Sub

    Private Sub CalculTauxRefactionConformite(sender As Object, e As EventArgs) Handles TextBoxHumidite.TextChanged, TxtBoxHumidite.TextChanged, txtMatieresEtrangeres.TextChanged, TextBoxMatEtrang.TextChanged

    End Sub
    Private Sub spvInitialiseCalculateur()


    End Sub
    ''' <summary>
    ''' Resets the form to the first-weighing state. Numeric boxes get 0 rather than empty text
    ''' because the waste sum reads its boxes with CDec, which throws on empty text.
    ''' </summary>
    Public Sub InitialiseSaisie2()
        Label3.Text = "1ere Pesee"
        Btn_Enregistrer.Text = "ENREGISTRER"
        ' After a reset the save button stays disabled, and nothing in this method turns it back
        ' on.
        Btn_Enregistrer.Enabled = False
        Label3.BackColor = Color.GreenYellow
        TextBoxPesee.Text = ""
        TextBoxCnssement.Text = ""
        TextBoxPiece.Text = ""
        TextBoxTicket.Text = ""
        ' Setting -1 clears each choice, and the bound value becomes Nothing, which Enregistrement
        ' treats as blank.
        ComboVehicule.SelectedIndex = -1
        ComboRemorque.SelectedIndex = -1
        ComboTransporteur.SelectedIndex = -1
        ComboProvenance.SelectedIndex = -1
        ComboDestination.SelectedIndex = -1
        ComboChauffeur.SelectedIndex = -1
        ComboClient.SelectedIndex = -1
        ComboCodeCli.SelectedIndex = -1
        ComboCodeF.SelectedIndex = -1
        ComboFournisseur.SelectedIndex = -1
        ComboCodeExp.SelectedIndex = -1
        ComboExportateur.SelectedIndex = -1
        ComboEmball.SelectedIndex = -1
        ComboPem.SelectedIndex = -1
        ' Clearing the product raises ComboProduit_SelectedIndexChanged if a product was chosen,
        ' and the empty text lands in its last branch, tab 3.
        ComboProduit.SelectedIndex = -1
        ComboCodeProduit.SelectedIndex = -1
        ' A Date assigned to Text is written in the current culture's format, date and time
        ' together.
        TextBoxDateP1.Text = Now()
        TextBoxPoids1.Text = 0
        TextBoxDateP2.Text = Now()
        TextBoxPoids2.Text = 0
        TextBoxPoidsBrut.Text = 0
        TextBoxPoidsDecl.Text = 0
        TextBoxPoidsNet.Text = 0
        TextBoxSacDeclares.Text = 0
        TextBoxSacDecharges.Text = 0
        TextBoxSacRejetes.Text = 0
        TextBoxPoidsDecl.Text = 0
        TextBoxTareEmb.Text = 0
        TextBoxTarePal.Text = 0
        TextBoxRefactionHum.Text = 0
        TextBoxRefactionQlte.Text = 0
        TextBoxRefacTotal.Text = 0
        TextBoxPoidsNetAccepte.Text = 0
        TextBoxPort.Text = ""
        TextBoxNavire.Text = ""
        TextBoxAconier.Text = ""
        TextBoxDestNavire.Text = ""
        TextBoxDossier.Text = ""
        TextBoxFo.Text = ""
        TextBoxLivraison.Text = ""
        TextBoxOt.Text = ""
        TextBoxPlombA.Text = ""
        TextBoxBooking.Text = ""
        TextBoxRecolte.Text = ""
        TextBoxTareContA.Text = 0
        TextBoxTareContB.Text = 0
        TextBoxContA.Text = ""
        TextBoxContB.Text = ""
        TextBoxPlombA.Text = ""
        TextBoxPlombB.Text = ""
        TextBoxHumidite.Text = 0
        TextBoxGrainnage.Text = 0
        TextBoxMatEtrang.Text = 0
        TextBoxBrisures.Text = 0
        TextBoxMoisies.Text = 0
        TextBoxArdoises.Text = 0
        TextBoxMitees.Text = 0
        TextBoxGermees.Text = 0
        TextBoxPlates.Text = 0
        TextBoxDefectueux.Text = 0
        TextBoxViolettes.Text = 0
        ComboConformite.SelectedIndex = -1
        ComboAcceptation.SelectedIndex = -1
        TextBoxNumeroAnalyse.Text = ""
        TextBoxEchantillon.Text = ""
        TextBoxRecolte.Text = ""
        TextBoxDateAnalyse.Text = Now()
        ComboGrade.SelectedIndex = -1
        TextBoxRefaction.Text = 0
        TxtBoxTauxRefactH.Text = 0
        TextBoxControle.Text = ""
        TxtBoxHumidite.Text = 0
        TxtBoxBrisures.Text = 0
        TxtBoxControle.Text = ""
        ' Now.Date is midnight, and VB's Date-to-text conversion omits a midnight time, so this
        ' box shows only the date.
        TxtBoxDateAnalyse.Text = Now.Date
        TxtBoxDemiSombres.Text = 0
        TxtBoxEchantillon.Text = ""
        TxtBoxGrainsImmatures.Text = 0
        TxtBoxGrainsIndesirables.Text = 0
        TxtBoxGrainsNoirs.Text = 0
        TxtBoxGrainsScolytes.Text = 0
        TxtBoxGrainsSombres.Text = 0
        ComboConformite.SelectedIndex = -1
        ComboAcceptation.SelectedIndex = -1
        ComboGradeCafe.SelectedIndex = -1
        TxtBoxNumeroAnalyse.Text = ""
        TxtBoxEchantillon.Text = ""
        TextBoxDateAnalyse.Text = Now()
        txtG0.Text = 0
        txtG1.Text = 0
        txtG2.Text = 0
        txtG3.Text = 0
        txtG4.Text = 0
        txtHN.Text = 0
        ' Each of these assignments fires txtTamis18_TextChanged, which copies the zeros into the
        ' G boxes and txtHN again.
        txtTamis10.Text = 0
        txtTamis12.Text = 0
        txtTamis14.Text = 0
        txtTamis16.Text = 0
        txtTamis18.Text = 0
        txtTamisBase.Text = 0
        txtCafeVert.Text = 0
        txtCerise.Text = 0
        txtCoque.Text = 0
        txtParches.Text = 0
        txtPeaux.Text = 0
        txtMicroBrisures.Text = 0
        txtMatieresEtrangeres.Text = 0
        txtDemiCerise.Text = 0
    End Sub
    ''' <summary>
    ''' Any of the six tamis boxes changing copies all six into the grade boxes, text for text with
    ''' no arithmetic.
    ''' </summary>
    Private Sub txtTamis18_TextChanged(sender As Object, e As EventArgs) Handles txtTamis18.TextChanged, txtTamis16.TextChanged, txtTamis14.TextChanged, txtTamis12.TextChanged, txtTamis10.TextChanged, txtTamisBase.TextChanged
        txtG0.Text = txtTamis18.Text
        ' For example, typing 35 in txtTamis16 puts "35" in txtG1, and the other five grade boxes
        ' are copied again unchanged.
        txtG1.Text = txtTamis16.Text
        txtG2.Text = txtTamis14.Text
        txtG3.Text = txtTamis12.Text
        txtG4.Text = txtTamis10.Text
        txtHN.Text = txtTamisBase.Text
    End Sub


    Private Sub ComboChauffeur_Leave(sender As Object, e As EventArgs) Handles ComboChauffeur.Leave
        Dim NBChauffeur As Integer

        ' Counts the drivers with exactly the typed name. The count runs even when the combo's
        ' text is empty.
        Dim TELLATOR_Cnx_OleDbCommand5 As New OleDbCommand("SELECT COUNT(*) AS Nombre FROM Chauffeurs where chauffeur=?", TELLATOR_Cnx)
        TELLATOR_Cnx_OleDbCommand5.Parameters.AddWithValue("?", ComboChauffeur.Text)
        Dim TELLATOR_Cnx_OleDbDataReader5 As OleDbDataReader
        Dim Chaine5 As String = ""
        Dim ComboSaved As String = ComboChauffeur.Text
        ' ExecuteReader throws if TELLATOR_Cnx is closed.
        TELLATOR_Cnx_OleDbDataReader5 = TELLATOR_Cnx_OleDbCommand5.ExecuteReader
        TELLATOR_Cnx_OleDbDataReader5.Read()
        ' COUNT always gives one row, so Read finds it and Item(0) holds the count.
        NBChauffeur = TELLATOR_Cnx_OleDbDataReader5.Item(0)
        ' The reader is closed before the INSERT runs on the same connection.
        TELLATOR_Cnx_OleDbDataReader5.Close()

        ' A name is added only when no driver has it yet and the text is not empty.
        If NBChauffeur = 0 And ComboChauffeur.Text <> vbNullString Then
            MonDA = New OleDbDataAdapter
            Chaine5 = "INSERT INTO Chauffeurs (chauffeur) VALUES (?)"
            MonDA.InsertCommand = New OleDb.OleDbCommand(Chaine5, TELLATOR_Cnx)
            MonDA.InsertCommand.Parameters.AddWithValue("?", ComboChauffeur.Text)
            MonDA.InsertCommand.ExecuteNonQuery()
            ' After an insert the list is ordered by name, unlike the N° order used in
            ' spvchargerDonnee.
            MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Chauffeurs order by chauffeur ASC", TELLATOR_Cnx)
            Try
                Try
                    ' The inner Catch covers the case where the table does not exist yet, and
                    ' Finally refills it either way.
                    MonDataSet.Tables("Chauffeurs").Clear()
                Catch
                End Try
            Finally
                MonDA.Fill(MonDataSet, "Chauffeurs")
            End Try
            ' Clearing and refilling the table the combo lists can change its text, so the name
            ' that was typed is put back.
            ComboChauffeur.Text = ComboSaved
        End If
    End Sub

End Class
