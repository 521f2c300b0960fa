' Takes scale readings into a first or second weighing, derives gross, tare, net and accepted net
' weights from the form's boxes, and stores the stuffing details of a weighing in the database. A
' timer copies the weight from an INI file into Monitor, and the capture button copies Monitor
' into the weight box for the current weighing before calling Calcul. The form's text boxes are
' the only shared state. Writing a derived box fires further TextChanged handlers, so several
' routines write the same boxes and the last writer wins. EnregistrementEmpotage sends each filled
' field as its own UPDATE, keyed on the weighing code in TextBoxPesee.
Imports System.Drawing.Drawing2D
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class FrmPesee
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs one UPDATE per non-empty control, and a blank control skips its column, so the stored
    ''' value stays as it was. Each statement executes at once and is not part of a transaction. A
    ''' non-numeric TextBoxPesee makes CDbl throw in the first active block before anything runs,
    ''' and that exception reaches the caller. If a later ExecuteNonQuery fails, the columns written
    ''' before it stay written.
    ''' </summary>
    Private Sub EnregistrementEmpotage()
        Dim sql As String = ""
        ' monDA only holds UpdateCommand here, with no Fill or Update call, and each block
        ' replaces that command with a new one.
        monDA = New OleDb.OleDbDataAdapter
        '================================================
        If Len(TextBoxPort.Text) <> 0 And TextBoxPesee.Text <> "" Then
            ' OleDb placeholders are positional and the names passed to AddWithValue are ignored.
            ' The column value must therefore be added before codepesee; swapping them would write
            ' the code into the column.
            sql = "UPDATE PeseeEmpotage SET Port=? WHERE codepesee = ?"
            monDA.UpdateCommand = New Data.OleDb.OleDbCommand(sql, TELLATOR_Cnx)
            monDA.UpdateCommand.Parameters.AddWithValue("@Port", TextBoxPort.Text)
            ' The weighing code is sent as a Double, so "1042" becomes 1042.0. Text that cannot
            ' convert throws InvalidCastException.
            monDA.UpdateCommand.Parameters.AddWithValue("@codepesee", CDbl(TextBoxPesee.Text))
            monDA.UpdateCommand.ExecuteNonQuery()
        End If
        '=========================================================
        If Len(TextBoxAconier.Text) <> 0 And TextBoxPesee.Text <> "" Then
            sql = "UPDATE PeseeEmpotage SET Acconier=? WHERE codepesee = ?"
            monDA.UpdateCommand = New Data.OleDb.OleDbCommand(sql, TELLATOR_Cnx)
            monDA.UpdateCommand.Parameters.AddWithValue("@Acconier", TextBoxAconier.Text)
            monDA.UpdateCommand.Parameters.AddWithValue("@codepesee", CDbl(TextBoxPesee.Text))
            monDA.UpdateCommand.ExecuteNonQuery()
        End If
        '========================================================
        If Len(TextBoxNavire.Text) <> 0 And TextBoxPesee.Text <> "" Then
            sql = "UPDATE PeseeEmpotage SET Navire=? WHERE codepesee = ?"
            monDA.UpdateCommand = New Data.OleDb.OleDbCommand(sql, TELLATOR_Cnx)
            monDA.UpdateCommand.Parameters.AddWithValue("@Navire", TextBoxNavire.Text)
            monDA.UpdateCommand.Parameters.AddWithValue("@codepesee", CDbl(TextBoxPesee.Text))
            monDA.UpdateCommand.ExecuteNonQuery()
        End If
        '=======================================================
        If Len(TextBoxDestNavire.Text) <> 0 And TextBoxPesee.Text <> "" Then
            sql = "UPDATE PeseeEmpotage SET Destination_Nav=? WHERE codepesee = ?"
            monDA.UpdateCommand = New Data.OleDb.OleDbCommand(sql, TELLATOR_Cnx)
            monDA.UpdateCommand.Parameters.AddWithValue("@Destination_Nav", TextBoxDestNavire.Text)
            monDA.UpdateCommand.Parameters.AddWithValue("@codepesee", CDbl(TextBoxPesee.Text))
            monDA.UpdateCommand.ExecuteNonQuery()
        End If
        '==============================================================
        If Len(TextBoxFo.Text) <> 0 And TextBoxPesee.Text <> "" Then
            sql = "UPDATE PeseeEmpotage SET NumeroFo=? WHERE codepesee = ?"
            monDA.UpdateCommand = New Data.OleDb.OleDbCommand(sql, TELLATOR_Cnx)
            monDA.UpdateCommand.Parameters.AddWithValue("@NumeroFo", TextBoxFo.Text)
            monDA.UpdateCommand.Parameters.AddWithValue("@codepesee", CDbl(TextBoxPesee.Text))
            monDA.UpdateCommand.ExecuteNonQuery()
        End If
        '==============================================================
        If Len(TextBoxLivraison.Text) <> 0 And TextBoxPesee.Text <> "" Then
            sql = "UPDATE PeseeEmpotage SET NumeroLiVraison=? WHERE codepesee = ?"
            monDA.UpdateCommand = New Data.OleDb.OleDbCommand(sql, TELLATOR_Cnx)
            monDA.UpdateCommand.Parameters.AddWithValue("@NumeroLiVraison", TextBoxLivraison.Text)
            monDA.UpdateCommand.Parameters.AddWithValue("@codepesee", CDbl(TextBoxPesee.Text))
            monDA.UpdateCommand.ExecuteNonQuery()
        End If
        '====================================================================
        If Len(TextBoxRecolte.Text) <> 0 And TextBoxPesee.Text <> "" Then
            sql = "UPDATE PeseeEmpotage SET AnneeRecolte=? WHERE codepesee = ?"
            monDA.UpdateCommand = New Data.OleDb.OleDbCommand(sql, TELLATOR_Cnx)
            monDA.UpdateCommand.Parameters.AddWithValue("@AnneeRecolte", TextBoxRecolte.Text)
            monDA.UpdateCommand.Parameters.AddWithValue("@codepesee", CDbl(TextBoxPesee.Text))
            monDA.UpdateCommand.ExecuteNonQuery()
        End If
        '===================================================================
        If Len(TextBoxBooking.Text) <> 0 And TextBoxPesee.Text <> "" Then
            sql = "UPDATE PeseeEmpotage SET NumeroBooking=? WHERE codepesee = ?"
            monDA.UpdateCommand = New Data.OleDb.OleDbCommand(sql, TELLATOR_Cnx)
            monDA.UpdateCommand.Parameters.AddWithValue("@NumeroBooking", TextBoxBooking.Text)
            monDA.UpdateCommand.Parameters.AddWithValue("@codepesee", CDbl(TextBoxPesee.Text))
            monDA.UpdateCommand.ExecuteNonQuery()
        End If
        '=========================================================================
        If Len(TextBoxDossier.Text) <> 0 And TextBoxPesee.Text <> "" Then
            sql = "UPDATE PeseeEmpotage SET NumeroDossier=? WHERE codepesee = ?"
            monDA.UpdateCommand = New Data.OleDb.OleDbCommand(sql, TELLATOR_Cnx)
            monDA.UpdateCommand.Parameters.AddWithValue("@NumeroDossier", TextBoxDossier.Text)
            monDA.UpdateCommand.Parameters.AddWithValue("@codepesee", CDbl(TextBoxPesee.Text))
            monDA.UpdateCommand.ExecuteNonQuery()
        End If
        '============================================================================
        If Len(TextBoxOt.Text) <> 0 And TextBoxPesee.Text <> "" Then
            sql = "UPDATE PeseeEmpotage SET NumeroOt=? WHERE codepesee = ?"
            monDA.UpdateCommand = New Data.OleDb.OleDbCommand(sql, TELLATOR_Cnx)
            monDA.UpdateCommand.Parameters.AddWithValue("@NumeroOt", TextBoxOt.Text)
            monDA.UpdateCommand.Parameters.AddWithValue("@codepesee", CDbl(TextBoxPesee.Text))
            monDA.UpdateCommand.ExecuteNonQuery()
        End If
        '==============================================================================
        If Len(TextBoxContA.Text) <> 0 And TextBoxPesee.Text <> "" Then
            sql = "UPDATE PeseeEmpotage SET ConteneurA_Nav=? WHERE codepesee = ?"
            monDA.UpdateCommand = New Data.OleDb.OleDbCommand(sql, TELLATOR_Cnx)
            monDA.UpdateCommand.Parameters.AddWithValue("@ConteneurA_Nav", TextBoxContA.Text)
            monDA.UpdateCommand.Parameters.AddWithValue("@codepesee", CDbl(TextBoxPesee.Text))
            monDA.UpdateCommand.ExecuteNonQuery()
        End If
        '==================================================================================
        If Len(TextBoxContB.Text) <> 0 And TextBoxPesee.Text <> "" Then
            sql = "UPDATE PeseeEmpotage SET ConteneurB_Nav=? WHERE codepesee = ?"
            monDA.UpdateCommand = New Data.OleDb.OleDbCommand(sql, TELLATOR_Cnx)
            monDA.UpdateCommand.Parameters.AddWithValue("@ConteneurB_Nav", TextBoxContB.Text)
            monDA.UpdateCommand.Parameters.AddWithValue("@codepesee", CDbl(TextBoxPesee.Text))
            monDA.UpdateCommand.ExecuteNonQuery()
        End If
        '==================================================================================
        If Len(TextBoxPlombA.Text) <> 0 And TextBoxPesee.Text <> "" Then
            sql = "UPDATE PeseeEmpotage SET NumeroPlombA=? WHERE codepesee = ?"
            monDA.UpdateCommand = New Data.OleDb.OleDbCommand(sql, TELLATOR_Cnx)
            monDA.UpdateCommand.Parameters.AddWithValue("@NumeroPlombA", TextBoxPlombA.Text)
            monDA.UpdateCommand.Parameters.AddWithValue("@codepesee", CDbl(TextBoxPesee.Text))
            monDA.UpdateCommand.ExecuteNonQuery()
        End If
        '==================================================================================
        If Len(TextBoxPlombB.Text) <> 0 And TextBoxPesee.Text <> "" Then
            sql = "UPDATE PeseeEmpotage SET NumeroPlombB=? WHERE codepesee = ?"
            monDA.UpdateCommand = New Data.OleDb.OleDbCommand(sql, TELLATOR_Cnx)
            monDA.UpdateCommand.Parameters.AddWithValue("@NumeroPlombB", TextBoxPlombB.Text)
            monDA.UpdateCommand.Parameters.AddWithValue("@codepesee", CDbl(TextBoxPesee.Text))
            monDA.UpdateCommand.ExecuteNonQuery()
        End If
        '=================================================================================
        If Len(TextBoxTareContA.Text) <> 0 And TextBoxPesee.Text <> "" Then
            sql = "UPDATE PeseeEmpotage SET TareContA=? WHERE codepesee = ?"
            monDA.UpdateCommand = New Data.OleDb.OleDbCommand(sql, TELLATOR_Cnx)
            ' Tare values go out as the raw typed string, so converting them to the column's type
            ' is left to the provider.
            monDA.UpdateCommand.Parameters.AddWithValue("@TareContA", TextBoxTareContA.Text)
            monDA.UpdateCommand.Parameters.AddWithValue("@codepesee", CDbl(TextBoxPesee.Text))
            monDA.UpdateCommand.ExecuteNonQuery()
        End If
        '==================================================================================
        If Len(TextBoxTareContB.Text) <> 0 And TextBoxPesee.Text <> "" Then
            sql = "UPDATE PeseeEmpotage SET TareContB=? WHERE codepesee = ?"
            monDA.UpdateCommand = New Data.OleDb.OleDbCommand(sql, TELLATOR_Cnx)
            monDA.UpdateCommand.Parameters.AddWithValue("@TareContB", TextBoxTareContB.Text)
            monDA.UpdateCommand.Parameters.AddWithValue("@codepesee", CDbl(TextBoxPesee.Text))
            monDA.UpdateCommand.ExecuteNonQuery()
        End If
        '=================================================================================
        If Len(TextBoxNumLot.Text) <> 0 And TextBoxPesee.Text <> "" Then
            sql = "UPDATE PeseeEmpotage SET NumeroLot=? WHERE codepesee = ?"
            monDA.UpdateCommand = New Data.OleDb.OleDbCommand(sql, TELLATOR_Cnx)
            monDA.UpdateCommand.Parameters.AddWithValue("@NumeroLot", TextBoxNumLot.Text)
            monDA.UpdateCommand.Parameters.AddWithValue("@codepesee", CDbl(TextBoxPesee.Text))
            monDA.UpdateCommand.ExecuteNonQuery()
        End If
        '====================================================================
        If Len(TextBoxNumLot.Text) <> 0 And TextBoxPesee.Text <> "" Then
            sql = "UPDATE PeseeEmpotage SET NumeroLot=? WHERE codepesee = ?"
            monDA.UpdateCommand = New Data.OleDb.OleDbCommand(sql, TELLATOR_Cnx)
            monDA.UpdateCommand.Parameters.AddWithValue("@NumeroLot", TextBoxNumLot.Text)
            monDA.UpdateCommand.Parameters.AddWithValue("@codepesee", CDbl(TextBoxPesee.Text))
            monDA.UpdateCommand.ExecuteNonQuery()
        End If
        '============================================================================
        If Len(cmbCodeCieMaritime.Text) <> 0 And TextBoxPesee.Text <> "" Then
            sql = "UPDATE PeseeEmpotage SET CieMaritime=? WHERE codepesee = ?"
            monDA.UpdateCommand = New Data.OleDb.OleDbCommand(sql, TELLATOR_Cnx)
            monDA.UpdateCommand.Parameters.AddWithValue("@CieMaritime", cmbCodeCieMaritime.Text)
            monDA.UpdateCommand.Parameters.AddWithValue("@codepesee", CDbl(TextBoxPesee.Text))
            monDA.UpdateCommand.ExecuteNonQuery()
        End If
        '============================================================================
        If Len(cmbLibelleCieMaritime.Text) <> 0 And TextBoxPesee.Text <> "" Then
            sql = "UPDATE PeseeEmpotage SET LibelleCieMaritime=? WHERE codepesee = ?"
            monDA.UpdateCommand = New Data.OleDb.OleDbCommand(sql, TELLATOR_Cnx)
            monDA.UpdateCommand.Parameters.AddWithValue("@LibelleCieMaritime", cmbLibelleCieMaritime.Text)
            monDA.UpdateCommand.Parameters.AddWithValue("@codepesee", CDbl(TextBoxPesee.Text))
            monDA.UpdateCommand.ExecuteNonQuery()
        End If
        '=================================================================================
        If Len(ComboExportateur.Text) <> 0 And TextBoxPesee.Text <> "" Then
            sql = "UPDATE PeseeEmpotage SET Exportateur=? WHERE codepesee = ?"
            monDA.UpdateCommand = New Data.OleDb.OleDbCommand(sql, TELLATOR_Cnx)
            monDA.UpdateCommand.Parameters.AddWithValue("@Exportateur", ComboExportateur.Text)
            monDA.UpdateCommand.Parameters.AddWithValue("@codepesee", CDbl(TextBoxPesee.Text))
            monDA.UpdateCommand.ExecuteNonQuery()
        End If
        '==================================================================================
        If Len(TextBoxPiece.Text) <> 0 And TextBoxPesee.Text <> "" Then
            ' The text of TextBoxPiece is stored in the NomAgent column.
            sql = "UPDATE PeseeEmpotage SET NomAgent=? WHERE codepesee = ?"
            monDA.UpdateCommand = New Data.OleDb.OleDbCommand(sql, TELLATOR_Cnx)
            monDA.UpdateCommand.Parameters.AddWithValue("@NomAgent", TextBoxPiece.Text)
            monDA.UpdateCommand.Parameters.AddWithValue("@codepesee", CDbl(TextBoxPesee.Text))
            monDA.UpdateCommand.ExecuteNonQuery()
        End If
        '=================================================================================

        If Len(TextBoxDateP2.Text) <> 0 And TextBoxPesee.Text <> "" Then
            sql = "UPDATE PeseeEmpotage SET DateEdition=? WHERE codepesee = ?"
            monDA.UpdateCommand = New Data.OleDb.OleDbCommand(sql, TELLATOR_Cnx)
            ' DateEdition receives the second-weighing time as the text that Btn_Capture_Click put
            ' in TextBoxDateP2.
            monDA.UpdateCommand.Parameters.AddWithValue("@DateEdition", TextBoxDateP2.Text)
            monDA.UpdateCommand.Parameters.AddWithValue("@codepesee", CDbl(TextBoxPesee.Text))
            monDA.UpdateCommand.ExecuteNonQuery()
        End If
        '========================================================================
        If Len(TextBoxTransitaire.Text) <> 0 And TextBoxPesee.Text <> "" Then
            sql = "UPDATE PeseeEmpotage SET Transitaire=? WHERE codepesee = ?"
            monDA.UpdateCommand = New Data.OleDb.OleDbCommand(sql, TELLATOR_Cnx)
            monDA.UpdateCommand.Parameters.AddWithValue("@Transitaire", TextBoxTransitaire.Text)
            monDA.UpdateCommand.Parameters.AddWithValue("@codepesee", CDbl(TextBoxPesee.Text))
            monDA.UpdateCommand.ExecuteNonQuery()
        End If
        '==============================================================================
        If Len(TextBoxMarque.Text) <> 0 And TextBoxPesee.Text <> "" Then
            ' This block writes to the Pesee table rather than PeseeEmpotage, using the same
            ' codepesee key.
            sql = "UPDATE Pesee SET NatureProduit=? WHERE codepesee = ?"
            monDA.UpdateCommand = New Data.OleDb.OleDbCommand(sql, TELLATOR_Cnx)
            monDA.UpdateCommand.Parameters.AddWithValue("@NatureProduit", TextBoxMarque.Text)
            monDA.UpdateCommand.Parameters.AddWithValue("@codepesee", CDbl(TextBoxPesee.Text))
            monDA.UpdateCommand.ExecuteNonQuery()
        End If
        '==============================================================================
        If Len(TextBoxTareHab.Text) <> 0 And TextBoxPesee.Text <> "" Then
            sql = "UPDATE PeseeEmpotage SET tra_habillage=? WHERE codepesee = ?"
            monDA.UpdateCommand = New Data.OleDb.OleDbCommand(sql, TELLATOR_Cnx)
            monDA.UpdateCommand.Parameters.AddWithValue("@tra_habillage", TextBoxTareHab.Text)
            monDA.UpdateCommand.Parameters.AddWithValue("@codepesee", CDbl(TextBoxPesee.Text))
            monDA.UpdateCommand.ExecuteNonQuery()
        End If
        '==============================================================================
    End Sub

    ''' <summary>
    ''' Fills the date, weight and operator of the current weighing from Monitor and the MDI
    ''' parent's label, then recomputes all weights.
    ''' </summary>
    Private Sub Btn_Capture_Click(sender As Object, e As EventArgs) Handles Btn_Capture.Click
        ' The match is on exact text: "1ere Pesee" has no accent and "2eme Pesée" has one. Any
        ' other label text skips both blocks, but Calcul still runs.
        If Label3.Text = "1ere Pesee" Then
            ' Now is converted implicitly to a string in the current culture's date format.
            TextBoxDateP1.Text = Now
            Try
                ' Val reads the leading number, skipping spaces and stopping at the first other
                ' character, so "18 450 kg" gives 18450. Text with no leading digits gives 0.
                TextBoxPoids1.Text = Val(Monitor.Text)
            Catch ex As Exception

            End Try
            TextBoxPeseur.Text = UCase(MDIPesee.ToolStripLabel2.Text)
            ' Only the first weighing enables saving.
            Btn_Enregistrer.Enabled = True
        End If
        If Label3.Text = "2eme Pesée" Then
            TextBoxDateP2.Text = Now
            Try
                TextBoxPoids2.Text = Val(Monitor.Text)
            Catch ex As Exception

            End Try
            TextBoxPeseur2.Text = UCase(MDIPesee.ToolStripLabel2.Text)
        End If
        ' Runs whichever branch matched, including when neither did.
        Calcul()
    End Sub

    ''' <summary>
    ''' Each tick rereads the weight. A capture made between a change to the file and the next tick
    ''' takes the older value shown in Monitor.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Reads key Poids in section Affichage of poids.ini, located in the cheminAPP folder.
        Monitor.Text = FichierINI.LitDansFichierIni("Affichage", "Poids", cheminAPP & "\poids.ini", 100)
    End Sub

    ''' <summary>
    ''' Recomputes every derived box in order: refaction total, bag difference, accepted bags, gross
    ''' weight, packaging tare, net, then accepted net. Gross is the absolute difference of the two
    ''' weighings, so 32000 and 12000 give 20000 whichever was taken first.
    ''' </summary>
    Private Sub Calcul()
        ' One Try covers the whole body. The first failed conversion, for example CDec on an empty
        ' TextBoxRefactionHum, exits at once, and every box after that point keeps its previous
        ' value.
        Try
            '=====================================================================
            TextBoxRefacTotal.Text = Math.Round(CDec(TextBoxRefactionHum.Text) + CDec(TextBoxRefactionQlte.Text))
            '=====================================================================
            TextBoxDiffSac.Text = CDbl(TextBoxSacDeclares.Text) - CDbl(TextBoxSacDecharges.Text)

            '=====================================================================
            TextBoxSacAcceptes.Text = CDbl(TextBoxSacDecharges.Text) - CDbl(TextBoxSacRejetes.Text)

            '=======================================================================
            '=====================================================================
            TextBoxPoidsBrut.Text = Math.Abs(CDec(TextBoxPoids1.Text) - CDec(TextBoxPoids2.Text))
            '=====================================================================
            If TextBoxCoefRecond.Text = "" Then
                ' Blank coefficient and reconditioned-bag boxes become 0 so the tare formula has
                ' operands.
                TextBoxCoefRecond.Text = 0
            End If

            If TextBoxSacRecond.Text = "" Then
                TextBoxSacRecond.Text = 0
            End If
            ' A failure here, such as an empty ComboPem, leaves TareEmb unchanged and still lets
            ' the net be computed.
            Try
                ' Worked example: ComboPem 0.6 × 300 accepted bags = 180, plus Round(0.2 × 10) =
                ' 2, gives 182; only the reconditioning product is rounded. Writing TareEmb fires
                ' TextBoxTareEmb_TextChanged, whose partial net is overwritten further down.
                TextBoxTareEmb.Text = (CDbl(ComboPem.Text) * CDbl(TextBoxSacAcceptes.Text) + Math.Round(CDec(Val(TextBoxCoefRecond.Text)) * CDec(Val(TextBoxSacRecond.Text)))).ToString
            Catch ex As Exception

            End Try

            '=====================================================================

            If TextBoxTareContA.Text = "" Then
                ' Blank container tares become 0. Setting TareContA fires
                ' TextBoxPoids1_TextChanged because it is in that handler's list; TareContB is not
                ' in the list.
                TextBoxTareContA.Text = 0
            End If
            If TextBoxTareContB.Text = "" Then
                TextBoxTareContB.Text = 0
            End If

            ' Val turns blank or non-numeric text into 0 and skips spaces, so formatted text such
            ' as "19 818" reads as 19818. Example: 20000 gross − 182 packaging with every other
            ' tare at 0 gives 19818.
            TextBoxPoidsNet.Text = (CDec(Val(TextBoxPoidsBrut.Text)) - CDec(Val(TextBoxTareContA.Text)) - CDec(Val(TextBoxTareContB.Text)) - CDec(Val(TextBoxTareEmb.Text)) - CDec(Val(TextBoxTarePal.Text)) - CDec(Val(TextBoxTareHab.Text))).ToString

            '=====================================================================
            TextBoxRefaction.Text = Math.Round(CDec(TextBoxRefactionHum.Text) + CDec(TextBoxRefactionQlte.Text))
            '=====================================================================
            TextBoxPoidsNetAccepte.Text = Math.Abs(Val(TextBoxPoidsNet.Text) - CDec(TextBoxRefactionHum.Text) - CDec(TextBoxRefactionQlte.Text))
            ' This assignment replaces the one above it, so the value kept is the signed net minus
            ' both refactions: 19818 − 120 − 62 = 19636.
            TextBoxPoidsNetAccepte.Text = Val(TextBoxPoidsNet.Text) - CDec(TextBoxRefactionHum.Text) - CDec(TextBoxRefactionQlte.Text)
            ' The text is converted to a number for the comparison. A non-zero value is formatted
            ' with a space before the last three digits, so 19636 shows as "19 636", and a
            ' negative value keeps its sign.
            If TextBoxPoidsNetAccepte.Text <> 0 Then
                TextBoxPoidsNetAccepte.Text = Format(Val(TextBoxPoidsNetAccepte.Text), "## ##0")

            Else
                ' A result of exactly zero shows as "0".
                TextBoxPoidsNetAccepte.Text = 0

            End If

        Catch ex As Exception
            ' Leaves without any message, so a bad input only shows up as boxes that have not been
            ' updated.
            Exit Sub

        End Try
        '=======================================================================

    End Sub

    ''' <summary>
    ''' Recomputes gross, packaging tare, net, refaction and accepted net whenever one of the listed
    ''' boxes changes. The tare here is only bags × ComboPem, rounded, with no reconditioning part:
    ''' 300 × 0.6 gives 180 here against 182 in Calcul. The displayed tare therefore depends on
    ''' which path ran last. Edits to TareContB alone do not rerun this handler.
    ''' </summary>
    Private Sub TextBoxPoids1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxPoids1.TextChanged, TextBoxRefactionHum.TextChanged, TextBoxRefactionQlte.TextChanged, TextBoxTarePal.TextChanged, TextBoxPoids2.TextChanged, TextBoxSacAcceptes.TextChanged, ComboPem.TextChanged, ComboEmball.TextChanged, TextBoxTareContA.TextChanged, TextBoxTareHab.TextChanged
        Try
            '=====================================================================
            TextBoxPoidsBrut.Text = Math.Abs(CDec(TextBoxPoids1.Text) - CDec(TextBoxPoids2.Text))
            ' Writing TareEmb fires TextBoxTareEmb_TextChanged, which sets a partial net. The next
            ' line then overwrites it with the full net, including habillage and both container
            ' tares.
            TextBoxTareEmb.Text = Math.Round(CDec(TextBoxSacAcceptes.Text) * CDec(ComboPem.Text))
            ' Math.Round on a Decimal rounds halves to even, so 19817.5 becomes 19818 and 19818.5
            ' also becomes 19818.
            TextBoxPoidsNet.Text = Math.Round(CDec(TextBoxPoidsBrut.Text) - CDec(TextBoxTareEmb.Text) - CDec(TextBoxTareHab.Text) - CDec(TextBoxTarePal.Text) - CDec(TextBoxTareContA.Text) - CDec(TextBoxTareContB.Text))
            TextBoxRefaction.Text = Math.Round(CDec(TextBoxRefactionHum.Text) + CDec(TextBoxRefactionQlte.Text))
            TextBoxPoidsNetAccepte.Text = Format(Math.Round(CDec(TextBoxPoidsNet.Text) - CDec(TextBoxRefaction.Text)), "## ##0")
            ' The texts are converted to numbers for the comparisons. A refaction of zero, or an
            ' accepted net that is not positive, clears both combos instead of setting them.
            If TextBoxRefaction.Text > 0 And TextBoxPoidsNetAccepte.Text > 0 Then
                ComboConformite.Text = "Conforme+Refaction"
                ComboAcceptation.Text = "Accepte"
            Else
                ComboConformite.Text = ""
                ComboAcceptation.Text = ""

            End If
            '=====================================================================
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Sets the net to gross − packaging − pallet only. When another handler triggered this one,
    ''' its result is overwritten afterwards; when the user edits TareEmb directly, the result
    ''' stays. The "## ###" format shows a zero result as an empty box, where Calcul shows "0".
    ''' </summary>
    Private Sub TextBoxTareEmb_TextChanged(sender As Object, e As EventArgs) Handles TextBoxTareEmb.TextChanged
        Try
            '=====================================================================
            TextBoxPoidsNet.Text = Math.Round(CDec(TextBoxPoidsBrut.Text) - CDec(TextBoxTareEmb.Text) - CDec(TextBoxTarePal.Text))
            TextBoxPoidsNetAccepte.Text = Format(Math.Round(CDec(TextBoxPoidsNet.Text) - CDec(TextBoxRefactionHum.Text) - CDec(TextBoxRefactionQlte.Text)), "## ###")
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Example: 320 declared, 310 discharged and 10 rejected give a difference of 10 and 300
    ''' accepted bags. Editing the declared count does not trigger this handler. Writing SacAcceptes
    ''' fires TextBoxPoids1_TextChanged, which recomputes the tare and weights.
    ''' </summary>
    Private Sub TextBoxSacDecharges_TextChanged(sender As Object, e As EventArgs) Handles TextBoxSacRejetes.TextChanged, TextBoxSacDecharges.TextChanged
        Try
            '=====================================================================
            TextBoxDiffSac.Text = Math.Round(CDec(TextBoxSacDeclares.Text) - CDec(TextBoxSacDecharges.Text))
            '=====================================================================
            TextBoxSacAcceptes.Text = Math.Round(CDec(TextBoxSacDecharges.Text) - CDec(TextBoxSacRejetes.Text))
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Computes the same partial result as TextBoxTareEmb_TextChanged. Writing TareEmb first fires
    ''' that handler, and the next two lines then repeat its net and accepted-net computation with
    ''' the same inputs.
    ''' </summary>
    Private Sub ComboPem_SelectedIndexChanged(sender As Object, e As EventArgs)
        Try
            '=====================================================================
            TextBoxTareEmb.Text = Math.Round(CDec(TextBoxSacAcceptes.Text) * CDec(ComboPem.Text))
            '=====================================================================
            TextBoxPoidsNet.Text = Math.Round(CDec(TextBoxPoidsBrut.Text) - CDec(TextBoxTareEmb.Text) - CDec(TextBoxTarePal.Text))
            '=====================================================================
            TextBoxPoidsNetAccepte.Text = Format(Math.Round(CDec(TextBoxPoidsNet.Text) - CDec(TextBoxRefactionHum.Text) - CDec(TextBoxRefactionQlte.Text)), "## ###")
        Catch ex As Exception

        End Try

    End Sub
End Class
