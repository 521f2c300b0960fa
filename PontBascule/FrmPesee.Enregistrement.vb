' Saves the weighing form's fields through the shared OleDb connection TELLATOR_Cnx.
' Enregistrement updates the existing Pesee row keyed by the weighing code box, one column at a
' time. EnrgEntreePB appends a row to EntreePB built from several of the same boxes. Both methods
' only park their commands on the MonDA adapter field and run them directly with ExecuteNonQuery;
' the adapter's Fill and Update are never called here. Neither method opens, closes or wraps the
' connection in a transaction, so the caller owns the connection state.
Imports System.Data.OleDb
Partial Public Class FrmPesee
    Inherits Form

    ''' <summary>
    ''' Writes the form to the Pesee row whose codepesee equals TextBoxPesee.Text, one UPDATE per
    ''' column. A blank box or a combo with no selected value skips its column, so a save never
    ''' clears a value stored earlier; only EUDR is always written. Each statement commits on its
    ''' own. If one throws, the exception leaves this method, the columns already written stay
    ''' changed and the later ones are not saved. TELLATOR_Cnx must be open before the call, since
    ''' ExecuteNonQuery throws on a closed connection.
    ''' </summary>
    Private Sub Enregistrement()
        ' SQL is rebuilt before every statement, so its starting empty value is never executed.
        Dim SQL As String = ""
        ' A fresh adapter replaces whatever MonDA held, so a command left on it by an earlier
        ' call, including an InsertCommand from EnrgEntreePB, is dropped here. EnrgEntreePB
        ' creates no adapter of its own and depends on MonDA being set, which this line does.
        MonDA = New OleDbDataAdapter

        'immatriculation
        If Len(ComboVehicule.SelectedValue) <> 0 And TextBoxPesee.Text <> "" Then
            ' Every guard below ends with the same TextBoxPesee check, so a blank weighing code
            ' writes nothing except EUDR. SelectedValue is an Object, and Len returns 0 when it is
            ' Nothing, so a combo with no selection skips its column. The guards use And rather
            ' than AndAlso, so both sides are always evaluated.
            SQL = "UPDATE Pesee SET Immatriculation=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            ' OleDb binds the ? marks by position, not by name: the first parameter added fills
            ' SET and the second fills WHERE. Swapping these two lines would write the weighing
            ' code into Immatriculation and match rows on the other value. The @ names are only
            ' labels.
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", ComboVehicule.SelectedValue)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            ' The row count that ExecuteNonQuery returns is discarded. A code that matches no
            ' Pesee row raises no error and simply saves nothing, and a code that matches several
            ' rows updates each of them.
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'remorque
        If Len(ComboRemorque.SelectedValue) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET Remorque=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            ' The stored value is the combo's bound SelectedValue, not the text the user sees, so
            ' the column receives whatever the data binding supplies for the chosen entry.
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", ComboRemorque.SelectedValue)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If


        'chauffeur
        If Len(ComboChauffeur.Text) <> 0 And TextBoxPesee.Text <> "" Then
            ' Unlike Immatriculation and Remorque, this column is guarded and written by Text. A
            ' name typed into the box that matches no list item is therefore still saved exactly
            ' as typed.
            SQL = "UPDATE Pesee SET chauffeur=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", ComboChauffeur.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If


        'exportateur
        If ComboExportateur.SelectedIndex <> -1 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET Exportateur=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            ' The guard tests ComboExportateur's selection (SelectedIndex -1 means no item
            ' chosen), but the value comes from ComboCodeExp.SelectedValue. The saved code
            ' therefore depends on what ComboCodeExp holds at that moment, and CStr turns it to
            ' text before binding.
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", CStr(ComboCodeExp.SelectedValue))
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If


        'datep1
        If Len(TextBoxDateP1.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET datep1=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            ' Dates are sent as the raw box text, and turning that text into the column's type is
            ' left to the database. If the database rejects the text, ExecuteNonQuery throws and
            ' none of the later columns are written.
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxDateP1.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'datep2
        If Len(TextBoxDateP2.Text) <> 0 And TextBoxPesee.Text <> "" Then
            ' datep2 has its own guard, separate from datep1, so a record can keep its first date
            ' while the second box is still empty.
            SQL = "UPDATE Pesee SET datep2=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxDateP2.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'heurep1
        If Len(TextBoxDateP1.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET heureP1=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            ' heureP1 receives the same TextBoxDateP1 text as datep1 under the same guard, so the
            ' two columns change together or not at all.
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxDateP1.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'heure2
        If Len(TextBoxDateP2.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET heureP2=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            ' In the same way, heureP2 receives TextBoxDateP2's text under the datep2 guard.
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxDateP2.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'ticket
        If Len(TextBoxTicket.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET N_Ticket=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            ' N_Ticket is written only when the ticket box has text. EnrgEntreePB sends the same
            ' text as LeBe even when the box is blank.
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxTicket.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'provenance
        If Len(ComboProvenance.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET provenance=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            ' Provenance, destination and mouvement store the combo's Text. A value typed outside
            ' the list is kept, and an entry whose text is empty is skipped.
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
            ' CStr turns the bound value into a string before binding, so the parameter is always
            ' sent as text. For example, a SelectedValue of 42 is bound as "42", whatever type the
            ' combo's data source uses.
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", CStr(ComboFournisseur.SelectedValue))
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If


        'client
        If Len(ComboClient.SelectedValue) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET client=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            ' Client and fournisseur each need a selected value. Choosing none leaves the code
            ' already stored in the row unchanged rather than clearing it.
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
            ' The SQL names the column cnsment, which differs from the box name. When editing,
            ' follow the column in the SQL text rather than the control name.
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
            SQL = "UPDATE Pesee SET emballage=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            ' Emballage and PoidsEmb take the combos' typed or selected Text, unconverted.
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", ComboEmball.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'poidsemb
        If Len(ComboPem.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET PoidsEmb=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", ComboPem.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'transporteur
        If Len(ComboTransporteur.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET transporteur=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            ' Transporteur is also written from Text, so free entry is allowed.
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
            ' Peseur and Peseur2 are separate columns with separate guards, so one can be filled
            ' while the other keeps its earlier value.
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
            SQL = "UPDATE Pesee SET poids1=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            ' All weights are sent as the text shown in their boxes. Nothing here computes or
            ' checks one weight from another, so poids1, poids2, PB2, PNet and PNA2 store whatever
            ' the boxes hold at save time.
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
            SQL = "UPDATE Pesee SET PB2=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxPoidsBrut.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'sacsdeclare
        If Len(TextBoxSacDeclares.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET NSD2=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            ' The declared, unloaded, rejected and accepted sack counts go to NSD2, NSC2, NSR2 and
            ' NSA. Only an empty box is skipped, so a count typed as "0" is saved as zero.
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

        'NbSacsSains
        If Len(TextBoxSacSains.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET NbSacsSains=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            ' The sound, torn and reconditioned counts follow the same rule: a value is written
            ' only when its box has text, and an empty box never clears a stored count.
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxSacSains.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'NbSacsDechires
        If Len(TextBoxSacDechires.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET NbSacsDechires=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxSacDechires.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'NbSacsRecond
        If Len(TextBoxSacRecond.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET NbSacsRecond=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxSacRecond.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'PNet
        If Len(TextBoxPoidsNet.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET PNet=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            ' PNet is written before the refaction and PNA2 columns. If one of those later
            ' statements throws, the row holds the new net weight next to the older refaction
            ' values.
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxPoidsNet.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'refactionhum
        If Len(TextBoxRefactionHum.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET Refac1=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            ' Refac1 and Refac2 take the humidity and quality refaction boxes as text, each with
            ' its own guard.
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
            ' PNA2 takes the accepted net weight box, which is the same text EnrgEntreePB inserts
            ' as LePoids.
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

        'Lot Brousse
        If Len(TextBoxLotBrousse.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET N_Lot=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            ' N_Lot and NatureProduit are filled from TextBoxLotBrousse and TextBoxMarque. The
            ' column names differ from the box names, so any change must follow the SQL.
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxLotBrousse.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'Nature Produit
        If Len(TextBoxMarque.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET NatureProduit=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxMarque.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        'Conformite
        If Len(ComboConformite.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET Conformite=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            ' Conformite and Acceptation store the combos' Text, so the stored words are the ones
            ' displayed.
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

        'Observations
        If Len(TextBox15.Text) <> 0 And TextBoxPesee.Text <> "" Then
            SQL = "UPDATE Pesee SET Observations=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            ' Clearing this box and saving leaves the earlier observation in the row, because an
            ' empty box skips the update.
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBox15.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        'EUDR
        SQL = "UPDATE Pesee SET EUDR=? WHERE codepesee = ?"
        ' EUDR has no guard, so this statement runs even when TextBoxPesee is blank. With
        ' RadioButton1 unchecked it writes False, which overwrites a True stored earlier.
        MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
        ' Checked is a Boolean, so AddWithValue binds a boolean parameter here rather than text as
        ' the other columns do.
        MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", RadioButton1.Checked)
        MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
        MonDA.UpdateCommand.ExecuteNonQuery()
        'Conteneur A
        If Len(TextBoxContA.Text) <> 0 And TextBoxPesee.Text <> "" Then
            ' ConteneurA is written last, after EUDR. If the unguarded EUDR statement throws, the
            ' container value is not saved.
            SQL = "UPDATE Pesee SET ConteneurA=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxContA.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

    End Sub
    ''' <summary>
    ''' Adds one EntreePB row for the weighing, with the accepted net weight as LePoids and the
    ''' second weighing date as LaDate. It checks nothing, so each call inserts another row and
    ''' calling it twice for one ticket logs the entry twice. Blank boxes are sent as empty text
    ''' rather than skipped. Like Enregistrement, it needs TELLATOR_Cnx already open.
    ''' </summary>
    Private Sub EnrgEntreePB()
        Dim SQL As String = ""
        ' The INSERT lists seven columns and seven ? marks. The AddWithValue calls below must stay
        ' in this column order, because OleDb binds parameters by position.
        SQL = "INSERT INTO EntreePB (LeBe,LePoids,PoidsSacs,NbreSacs,LaDate,Produit,Camion) VALUES (?, ?, ?, ?, ?, ?, ?)"
        ' No adapter is created here. MonDA must already refer to one, as Enregistrement sets it,
        ' or this line throws a NullReferenceException.
        MonDA.InsertCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
        MonDA.InsertCommand.Parameters.AddWithValue("@LeBe", TextBoxTicket.Text)
        ' LePoids is the accepted net weight text, the same value Enregistrement stores in PNA2.
        ' An empty box is sent as an empty string.
        MonDA.InsertCommand.Parameters.AddWithValue("@LePoids", TextBoxPoidsNetAccepte.Text)
        ' A space is appended to the tare text, so "12" is sent as "12 " and an empty box as a
        ' single space instead of an empty string.
        MonDA.InsertCommand.Parameters.AddWithValue("@PoidsSacs", TextBoxTareEmb.Text & " ")
        ' NbreSacs repeats the accepted sack count that Enregistrement writes to NSA.
        MonDA.InsertCommand.Parameters.AddWithValue("@NbreSacs", TextBoxSacAcceptes.Text)
        MonDA.InsertCommand.Parameters.AddWithValue("@LaDate", TextBoxDateP2.Text)
        ' Produit and Camion use the combos' displayed Text, while Enregistrement stores
        ' SelectedValue for produit and Immatriculation. The two tables can therefore hold
        ' different forms of the same choice.
        MonDA.InsertCommand.Parameters.AddWithValue("@Produit", ComboProduit.Text)
        MonDA.InsertCommand.Parameters.AddWithValue("@Camion", ComboVehicule.Text)
        ' The insert commits on its own. If it throws, no EntreePB row is added, but any Pesee
        ' updates already made by Enregistrement stay in place.
        MonDA.InsertCommand.ExecuteNonQuery()
    End Sub
End Class
