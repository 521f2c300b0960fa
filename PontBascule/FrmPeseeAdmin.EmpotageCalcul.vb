' Saves the container-loading details of a weighing to the PeseeEmpotage table, captures the scale
' reading into the first or second weighing, and recomputes sack counts, weights and grading
' totals as the user edits fields. The handlers are chained: setting TextBoxSacAcceptes or
' TextBoxTareEmb raises their own TextChanged handlers, so one keystroke can run several
' calculations in turn. The last handler to write a box decides what it shows. All database work
' goes through the shared SAIGIC_Cnx connection and the MonDA adapter field, which each routine
' replaces with a new adapter.
Imports System.Data.OleDb
Imports System.Threading
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing

Partial Public Class FrmPeseeAdmin
    Inherits Form

#Region "Enregistrement Empotage"
    ''' <summary>
    ''' Writes each filled-in field to the weighing row matching TextBoxPesee, one UPDATE per field,
    ''' so an empty box leaves its stored column untouched rather than blanking it. Nothing is
    ''' written when TextBoxPesee is empty. SAIGIC_Cnx must already be open, because ExecuteNonQuery
    ''' needs an open connection.
    ''' </summary>
    Private Sub EnregistrementEmpotage()
        Dim requete As String = ""
        '========PORT DESTINATION==========
        MonDA = New OleDbDataAdapter
        If Len(TextBoxPort.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            ' OleDb binds "?" markers by position, not by name, so the AddWithValue calls below
            ' must stay in the same order as the markers: value first, codepesee second. The same
            ' holds for every update in this routine.
            requete = "UPDATE PeseeEmpotage SET Port=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(requete, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@Port", TextBoxPort.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        '==========ACONIER=========
        If Len(TextBoxAconier.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            requete = "UPDATE PeseeEmpotage SET Acconier=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(requete, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@Acconier", TextBoxAconier.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        '==========NAVIRE=========
        If Len(TextBoxNavire.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            requete = "UPDATE PeseeEmpotage SET Navire=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(requete, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@Navire", TextBoxNavire.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        '==========DESTINATION NAVIRE=========
        If Len(TextBoxDestNavire.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            requete = "UPDATE PeseeEmpotage SET Destination_Nav=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(requete, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@Destination", TextBoxDestNavire.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        '==========FO=========
        If Len(TextBoxFo.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            requete = "UPDATE PeseeEmpotage SET NumeroFo=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(requete, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@NumeroFo", TextBoxFo.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        '==========LIVRAISON=========
        If Len(TextBoxLivraison.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            requete = "UPDATE PeseeEmpotage SET NumeroLiVraison=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(requete, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@NumeroLiVraison", TextBoxLivraison.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        '==========RECOLTE=========
        If Len(TextBoxRecolte.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            requete = "UPDATE PeseeEmpotage SET AnneeRecolte=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(requete, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@AnneeRecolte", TextBoxRecolte.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        '==========BOOKING=========
        If Len(TextBoxBooking.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            requete = "UPDATE PeseeEmpotage SET NumeroBooking=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(requete, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@NumeroBooking", TextBoxBooking.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        '==========DOSSIER=========
        If Len(TextBoxDossier.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            requete = "UPDATE PeseeEmpotage SET NumeroDossier=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(requete, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@NumeroDossier", TextBoxDossier.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        '==========OT=========
        If Len(TextBoxOt.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            requete = "UPDATE PeseeEmpotage SET NumeroOt=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(requete, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@NumeroOt", TextBoxOt.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        '==========CONTENEUR A=========
        If Len(TextBoxContA.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            requete = "UPDATE PeseeEmpotage SET ConteneurA_Nav=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(requete, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@ConteneurA", TextBoxContA.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        '==========CONTENEUR B=========
        If Len(TextBoxContB.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            requete = "UPDATE PeseeEmpotage SET ConteneurB_Nav=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(requete, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@ConteneurB", TextBoxContB.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        '==========PLOMB A=========
        If Len(TextBoxPlombA.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            requete = "UPDATE PeseeEmpotage SET NumeroPlombA=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(requete, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@NumeroPlombA", TextBoxPlombA.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        '==========PLOMB B=========
        If Len(TextBoxPlombB.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            requete = "UPDATE PeseeEmpotage SET NumeroPlombB=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(requete, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@NumeroPlombB", TextBoxPlombB.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        '==========TARE CONTENEUR A=========
        If Len(TextBoxTareContA.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            ' The tare is sent as the raw text of the box, and the provider converts it to the
            ' column type; non-numeric text fails here and stops the remaining updates.
            requete = "UPDATE PeseeEmpotage SET TareContA=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(requete, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@TareContA", TextBoxTareContA.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        '==========TARE CONTENEUR B=========
        If Len(TextBoxTareContB.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            requete = "UPDATE PeseeEmpotage SET TareContB=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(requete, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@TareContB", TextBoxTareContB.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        '==========NUMERO LOT=========
        If Len(TextBoxNumLot.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            requete = "UPDATE PeseeEmpotage SET NumeroLot=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(requete, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@NumeroLot", TextBoxNumLot.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

    End Sub
#End Region

#Region "ROUTINR DE CAPTURE DES POIDS"

    ''' <summary>
    ''' Copies the current Monitor reading, the time and the upper-cased operator name into the
    ''' first or second weighing, chosen by the exact text of Label3. Btn_Nouveau sets that text to
    ''' "1ere Pesee", which matches the first branch. Only the first weighing enables saving.
    ''' </summary>
    Private Sub Btn_Capture_Click(sender As Object, e As EventArgs) Handles Btn_Capture.Click
        If Label3.Text = "1ere Pesee" Then
            ' Assigning Now to a Text property stores it as a string formatted by the current
            ' culture.
            TextBoxDateP1.Text = Now
            TextBoxPoids1.Text = Monitor.Text
            TextBoxPeseur.Text = UCase(MDIPesee.ToolStripLabel2.Text)
            Btn_Enregistrer.Enabled = True
        End If
        If Label3.Text = "2eme Pesée" Then
            TextBoxDateP2.Text = Now
            TextBoxPoids2.Text = Monitor.Text
            TextBoxPeseur2.Text = UCase(MDIPesee.ToolStripLabel2.Text)
        End If
    End Sub
#End Region

#Region "ROUTINR D'AFFICHAGE DES POIDS"
    ''' <summary>
    ''' Every tick puts a random whole number from 0 to 49999 in Monitor, grouped with a space, for
    ''' example 12345 becomes "12 345". Btn_Capture copies that displayed text as the weight. The
    ''' interval is set back to 1000 ms on each tick.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Interval = 1000
        Monitor.Text = Format(Int(Rnd() * 50000), "## ###")
        ' Lets pending window messages run before the tick returns.
        Application.DoEvents()
    End Sub
#End Region

#Region "Calcul"
    ''' <summary>
    ''' Recomputes sacks, gross weight, packaging tare and accepted net weight with late-bound
    ''' string arithmetic and Val. Any conversion error is swallowed, leaving the fields that were
    ''' not yet reached at their previous values.
    ''' </summary>
    Private Sub Calcul()
        Try
            ''calcul nombre de sacs
            TextBoxDiffSac.Text = TextBoxSacDeclares.Text - TextBoxSacDecharges.Text
            TextBoxSacAcceptes.Text = TextBoxSacDecharges.Text - TextBoxSacRejetes.Text
            ''Calcul et affichage du poids brut
            TextBoxPoidsBrut.Text = Math.Abs(Val(TextBoxPoids1.Text) - Val(TextBoxPoids2.Text))
            ''Calcul et affichage du poids de la tare emballage
            TextBoxTareEmb.Text = ComboPem.Text * TextBoxSacAcceptes.Text

            ''cACUL poids net accepte
            TextBoxPoidsNetAccepte.Text = Math.Abs(Val(TextBoxPoidsBrut.Text) - Val(TextBoxTareEmb.Text) - Val(TextBoxTarePal.Text))
            ' The text is compared with zero as a number. A zero result is written as a plain 0
            ' rather than through the "## ###" pattern, whose "#" placeholders print no digits for
            ' zero.
            If TextBoxPoidsNetAccepte.Text = 0 Then
                TextBoxPoidsNetAccepte.Text = 0
            Else
                TextBoxPoidsNetAccepte.Text = Format(Math.Abs(Val(TextBoxPoidsBrut.Text) - Val(TextBoxTareEmb.Text) - Val(TextBoxTarePal.Text)), "## ###")
            End If
        Catch ex As Exception

        End Try

    End Sub
#End Region
    ''' <summary>
    ''' Main recalculation, wired to the weights, tares, refactions, accepted sacks and packaging
    ''' weight. Trace: 32000 and 12000 give a gross weight of 20000. Then 300 sacks × 0.5 gives 150
    ''' and a pallet tare of 100, with both container tares empty, so the net weight is 19750. A
    ''' humidity refaction of 50 plus a quality refaction of 30 gives 80, so the accepted weight is
    ''' 19670, shown as "19 670". Any blank or non-numeric required field makes CDec throw, and the
    ''' catch leaves the later fields unchanged.
    ''' </summary>
    Private Sub TextBoxPoids1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxPoids1.TextChanged, TextBoxPoids2.TextChanged, ComboEmball.TextChanged, TextBoxTarePal.TextChanged, TextBoxRefactionQlte.TextChanged, TextBoxRefactionHum.TextChanged, TextBoxSacAcceptes.TextChanged, ComboPem.TextChanged, TextBoxTareContA.TextChanged, TextBoxTareContB.TextChanged
        Try
            ''Calcul et affichage du poids brut
            TextBoxPoidsBrut.Text = Math.Abs(CDec(TextBoxPoids1.Text) - CDec(TextBoxPoids2.Text))
            ''Calcul et affichage du poids de la tare emballage
            TextBoxTareEmb.Text = Math.Round(CDec(TextBoxSacAcceptes.Text) * CDec(ComboPem.Text))
            ''calcul et affichage du Poids net
            TextBoxPoidsNet.Text = Math.Round(CDec(TextBoxPoidsBrut.Text) - CDec(TextBoxTareEmb.Text) - CDec(TextBoxTarePal.Text) - If(Len(TextBoxTareContA.Text) = 0, 0D, CDec(TextBoxTareContA.Text)) - If(Len(TextBoxTareContB.Text) = 0, 0D, CDec(TextBoxTareContB.Text)))
            ''calcul et affichage de la refaction
            TextBoxRefaction.Text = Math.Round(CDec(TextBoxRefactionHum.Text) + CDec(TextBoxRefactionQlte.Text))
            ''cACUL poids net accepte


            TextBoxPoidsNetAccepte.Text = Format(Math.Round(CDec(TextBoxPoidsNet.Text) - CDec(TextBoxRefaction.Text)), "## ##0")
            ''AFFECTATION de la conformité

            If TextBoxRefaction.Text > 0 And TextBoxPoidsNetAccepte.Text > 0 Then
                ComboConformite.Text = "Conforme+Refaction"
                ComboAcceptation.Text = "Accepte"
            Else
                ComboConformite.Text = ""
                ComboAcceptation.Text = ""
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs when the packaging tare changes. It recomputes the net weight from gross, packaging and
    ''' pallet tares only, and the accepted weight from the two refactions. When raised from
    ''' TextBoxPoids1_TextChanged, that handler's later lines replace both results.
    ''' </summary>
    Private Sub TextBoxTareEmb_TextChanged(sender As Object, e As EventArgs) Handles TextBoxTareEmb.TextChanged
        Try
            TextBoxPoidsNet.Text = Math.Round(CDec(TextBoxPoidsBrut.Text) - CDec(TextBoxTareEmb.Text) - CDec(TextBoxTarePal.Text))
            TextBoxPoidsNetAccepte.Text = Format(Math.Round(CDec(TextBoxPoidsNet.Text) - CDec(TextBoxRefactionHum.Text) - CDec(TextBoxRefactionQlte.Text)), "## ###")
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Difference = declared − unloaded and accepted = unloaded − rejected. For example, 310
    ''' declared, 300 unloaded and 5 rejected give 10 and 295. Writing TextBoxSacAcceptes then
    ''' raises the main weight recalculation.
    ''' </summary>
    Private Sub TextBoxSacDecharges_TextChanged(sender As Object, e As EventArgs) Handles TextBoxSacDecharges.TextChanged, TextBoxSacRejetes.TextChanged
        Try
            ''calcul nombre de sacs
            TextBoxDiffSac.Text = Math.Round(CDec(TextBoxSacDeclares.Text) - CDec(TextBoxSacDecharges.Text))
            TextBoxSacAcceptes.Text = Math.Round(CDec(TextBoxSacDecharges.Text) - CDec(TextBoxSacRejetes.Text))
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Recomputes the packaging tare, then the net weight without container tares, then the
    ''' accepted weight. Setting TextBoxTareEmb here also raises TextBoxTareEmb_TextChanged before
    ''' the two lines below run.
    ''' </summary>
    Private Sub ComboPem_SelectedIndexChanged(sender As Object, e As EventArgs)
        Try
            ''Calcul et affichage du poids de la tare emballage
            TextBoxTareEmb.Text = Math.Round(CDec(TextBoxSacAcceptes.Text) * CDec(ComboPem.Text))
            ''calcul et affichage du Poids net
            TextBoxPoidsNet.Text = Math.Round(CDec(TextBoxPoidsBrut.Text) - CDec(TextBoxTareEmb.Text) - CDec(TextBoxTarePal.Text))
            ''cACUL poids net accepte
            TextBoxPoidsNetAccepte.Text = Format(Math.Round(CDec(TextBoxPoidsNet.Text) - CDec(TextBoxRefactionHum.Text) - CDec(TextBoxRefactionQlte.Text)), "## ###")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Starts a new weighing. It sets the campaign, resets the entry form, returns Label3 to the
    ''' first-weighing state and disables saving and the analysis tab until a vehicle and a capture
    ''' are entered.
    ''' </summary>
    Private Sub Btn_Nouveau_Click(sender As Object, e As EventArgs) Handles Btn_Nouveau.Click

        ''CAMPAGNE
        Dim intmonthE As Integer = DateTime.Now.Month
        Dim intyearE As Integer = DateTime.Now.Year

        ' Campaigns run from October. In year Y, a month of 10 or later gives "Y/Y+1", and an
        ' earlier month gives "Y-1/Y".
        If intmonthE >= 10 Then
            ComboCampagne.Text = intyearE & "/" & intyearE + 1
        Else
            ComboCampagne.Text = intyearE - 1 & "/" & intyearE
        End If


        InitialiseSaisie2()

        intTypeOuverture = 0
        ' This exact text is what Btn_Capture_Click tests to fill the first weighing.
        Label3.Text = "1ere Pesee"
        Btn_Enregistrer.Text = "ENREGISTRER"
        Btn_Enregistrer.Enabled = False

        Label3.BackColor = Color.GreenYellow

        TabAnalyse.Enabled = False
        spvInitialiserCommandes()

    End Sub

    ''' <summary>
    ''' Leaving the vehicle box enables capture and analysis only when a plate is typed. It then
    ''' counts matching plates and inserts an unknown one into vehicules.
    ''' </summary>
    Private Sub ComboVehicule_Leave(sender As Object, e As EventArgs) Handles ComboVehicule.Leave
        'si la chaine de caractéristique n'existe pas dans la base, la créer
        If Len(ComboVehicule.Text) = 0 Then
            Btn_Capture.Enabled = False
            TabAnalyse.Enabled = False
        Else
            Btn_Capture.Enabled = True
            TabAnalyse.Enabled = True
        End If

        Dim cmdFind As New OleDbCommand("SELECT COUNT(*) AS Nombre FROM vehicules where immatriculation=?", SAIGIC_Cnx)
        cmdFind.Parameters.AddWithValue("@immatriculation", ComboVehicule.Text)
        Dim drFind As OleDbDataReader
        Dim insert As String = ""
        Dim ComboSaved As String = ComboVehicule.Text
        Dim count As Integer
        drFind = cmdFind.ExecuteReader
        drFind.Read()
        count = CInt(drFind(0))
        drFind.Close()
        ' An empty plate is never inserted even though the count query still runs. The count is 0
        ' only for a plate not yet stored, so a plate is never added twice.
        If count = 0 And ComboVehicule.Text <> vbNullString Then
            MonDA = New OleDbDataAdapter()
            insert = "INSERT INTO vehicules (Immatriculation) VALUES (?)"
            MonDA.InsertCommand = New OleDbCommand(insert, SAIGIC_Cnx)
            MonDA.InsertCommand.Parameters.AddWithValue("@Immatriculation", ComboVehicule.Text)
            MonDA.InsertCommand.ExecuteNonQuery()

            ' Reloads the Vehicule table of MonDataSet sorted by plate, so the new plate appears
            ' in the list.
            MonDA = New OleDbDataAdapter("SELECT * FROM Vehicules order by Immatriculation", SAIGIC_Cnx)
            Try
                ' If the table does not exist yet, Tables returns Nothing and Clear throws. The
                ' error is ignored, and Finally still fills the table.
                MonDataSet.Tables("Vehicule").Clear()
            Catch ERR As Exception
            Finally
                MonDA.Fill(MonDataSet, "Vehicule")
            End Try

            ' Puts back the text typed before the insert and reload.
            ComboVehicule.Text = ComboSaved
        End If

    End Sub

    Private Sub ComboVehicule_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboVehicule.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' The off-standard total is the sum of the eight grain-defect boxes. If any of them is blank
    ''' or non-numeric, CDec throws and the total keeps its previous value.
    ''' </summary>
    Private Sub TxtBoxGrainsNoirs_TextChanged(sender As Object, e As EventArgs) Handles TxtBoxGrainsScolytes.TextChanged, TxtBoxGrainsSpongieux.TextChanged, TxtBoxGrainsSombres.TextChanged, TxtBoxDemiSombres.TextChanged, TxtBoxGrainsNoirs.TextChanged, TxtBoxGrainsIndesirables.TextChanged, TxtBoxGrainsImmatures.TextChanged, TxtBoxBrisures.TextChanged
        Try
            TxtBoxTotalHorsNormes.Text = CDec(TxtBoxGrainsNoirs.Text) + CDec(TxtBoxDemiSombres.Text) + CDec(TxtBoxGrainsSombres.Text) + CDec(TxtBoxGrainsIndesirables.Text) + CDec(TxtBoxGrainsSpongieux.Text) + CDec(TxtBoxGrainsImmatures.Text) + CDec(TxtBoxGrainsScolytes.Text) + CDec(TxtBoxBrisures.Text)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The waste total is the sum of the seven foreign-matter boxes, for example 1 + 0.5 + 0 + 0 +
    ''' 0.2 + 0 + 0.3 gives 2. As with the grain total, one blank box leaves the total unchanged.
    ''' </summary>
    Private Sub txtMatieresEtrangeres_TextChanged(sender As Object, e As EventArgs) Handles txtMicroBrisures.TextChanged, txtParches.TextChanged, txtCerise.TextChanged, txtDemiCerise.TextChanged, txtCoque.TextChanged, txtPeaux.TextChanged, txtMatieresEtrangeres.TextChanged
        Try
            txtDechets.Text = CDec(txtMicroBrisures.Text) + CDec(txtParches.Text) + CDec(txtCerise.Text) + CDec(txtDemiCerise.Text) + CDec(txtCoque.Text) + CDec(txtPeaux.Text) + CDec(txtMatieresEtrangeres.Text)
        Catch ex As Exception

        End Try
    End Sub

End Class
