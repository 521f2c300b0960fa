' Saves the coffee quality analysis typed on the weighing form into table PeseeAnalyseCafe, one
' column per input control. The single routine reads 38 controls (35 text boxes and 3 combo
' boxes). For each one holding text, it sends a separate parameterised UPDATE to the row or rows
' whose codepesee equals TextBoxPesee. It relies on two form-level members declared elsewhere in
' the partial class: the adapter field MonDA, used only to hold the current command, and the
' connection SAIGIC_Cnx, which must already be open. Nothing here inserts a row, so a
' PeseeAnalyseCafe row for the weighing must exist before the call for any value to be stored.
Partial Class FrmPesee
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the analysis fields of the weighing shown on screen and returns nothing. The blocks
    ''' below all follow the same shape: a guard, a one-column UPDATE, then execution. They run from
    ''' top to bottom in a fixed order, ending with the grade. Adding a new analysis field means
    ''' adding one more block of this shape with its own column and control. Reusing an earlier
    ''' block's statement text with a different column would be a mistake.
    ''' </summary>
    Private Sub EnregistrementAnalyseCafe()

        '**********************Enregistrer les Analyses liées a chaque  pesée *********************************

        Dim Saisie As String = ""

        ' A fresh adapter is created on each call, but nothing is ever filled from it, and its own
        ' Update method is never called. Its UpdateCommand property only serves as the slot for
        ' the command of the current block. Each later block overwrites that slot.
        MonDA = New OleDb.OleDbDataAdapter
        ' Both tests are evaluated because And does not short-circuit; both are only reads of
        ' Text, so this has no side effect. An empty control skips its column entirely, leaving
        ' whatever the table already holds, so clearing a box on screen does not blank the stored
        ' value. A box holding only spaces has a non-zero length and is written as those spaces.
        ' An empty TextBoxPesee skips every block, so the whole call changes nothing.
        If Len(Me.TxtBoxDateAnalyse.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement date Analyse  **************************
            Saisie = "UPDATE PeseeAnalyseCafe SET DateAnalyse=? " &
               "WHERE codepesee = ?"
            ' The command is tied to SAIGIC_Cnx. If that connection is not open when
            ' ExecuteNonQuery runs, OLE DB throws InvalidOperationException instead of opening it.
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            ' OLE DB binds the question-mark placeholders by position and ignores the parameter
            ' names. The value must therefore be added first and the key second, matching SET ...
            ' = ? before WHERE codepesee = ?. Swapping the two lines would write the weighing code
            ' into the analysis column and match rows by the analysis value.
            MonDA.UpdateCommand.Parameters.AddWithValue("@DateAnalyse", Me.TxtBoxDateAnalyse.Text)
            ' AddWithValue is given a String, so the parameter is sent as text, and converting it
            ' to the column's real type is left to the provider. If the text cannot be converted,
            ' for example letters in a date column, ExecuteNonQuery throws.
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            ' The number of affected rows is discarded. If no row has this codepesee, the
            ' statement changes nothing and no error is raised. If several rows share it, all of
            ' them are updated. Any exception leaves this routine at once: statements already
            ' executed above stay executed, and none of the blocks below run.
            MonDA.UpdateCommand.ExecuteNonQuery()
            '*************************************************************************
        End If

        ' Independent of the date block: a number can be saved without a date, and the reverse is
        ' also possible, because each guard checks only its own control and the weighing code.
        If Len(Me.TxtBoxNumeroAnalyse.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement N°Analyse *****************************
            Saisie = "UPDATE PeseeAnalyseCafe SET NumeroAnalyse=? " &
                               "WHERE codepesee = ?"
            ' A new command object is built rather than changing the parameters of the previous
            ' one. The earlier command is simply replaced in MonDA.UpdateCommand, so no parameter
            ' from another block can leak into this statement.
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@NumeroAnalyse", Me.TxtBoxNumeroAnalyse.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '*************************************************************************
        End If

        ' The sample code from TxtBoxEchantillon is stored as typed into CodeEchantillon. No
        ' lookup or check against a sample list is made here.
        If Len(Me.TxtBoxEchantillon.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement getion echantillon**********************
            Saisie = "UPDATE PeseeAnalyseCafe SET CodeEchantillon=? " &
                               "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@CodeEchantillon", Me.TxtBoxEchantillon.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '*************************************************************************
        End If


        ' The control is named TxtBoxControle, but the column is CCQ. A search for the control
        ' name in the SQL will not find where its value is stored.
        If Len(Me.TxtBoxControle.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement Controle**********************
            Saisie = "UPDATE PeseeAnalyseCafe SET CCQ=? " &
                               "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@CCQ", Me.TxtBoxControle.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '*************************************************************************
        End If

        ' Worked example: with TextBoxPesee holding "1520", TxtBoxHumidite holding "11.8" and
        ' every other control empty, this is the only block that runs. The database receives a
        ' single statement setting Humidite to the provider's conversion of "11.8" on rows where
        ' codepesee is "1520".
        If Len(Me.TxtBoxHumidite.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement Humidite**********************
            Saisie = "UPDATE PeseeAnalyseCafe SET Humidite=? " &
                               "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@Humidite", Me.TxtBoxHumidite.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '*************************************************************************
        End If

        ' The total out-of-standard value is taken straight from its own box. It is not computed
        ' from, or checked against, the individual grain defect fields saved in the blocks that
        ' follow.
        If Len(Me.TxtBoxTotalHorsNormes.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement Total Hors Norme**********************
            Saisie = "UPDATE PeseeAnalyseCafe SET TotalHorsNormes=? " &
                               "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@TotalHorsNormes", Me.TxtBoxTotalHorsNormes.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '*************************************************************************
        End If

        ' From here through the grain defect fields, each filled box costs one separate round
        ' trip. For example, five filled grain boxes produce five UPDATE statements against the
        ' same row.
        If Len(Me.TxtBoxGrainsNoirs.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement Grains Noires**********************
            Saisie = "UPDATE PeseeAnalyseCafe SET GrainsNoirs=? " &
                               "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@GrainsNoirs", Me.TxtBoxGrainsNoirs.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '*************************************************************************
        End If

        ' The control is TxtBoxDemiSombres, and the column has the longer name GrainsDemiSombres.
        If Len(Me.TxtBoxDemiSombres.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement Grains Demi Sombres ***************************
            Saisie = "UPDATE PeseeAnalyseCafe SET GrainsDemiSombres=? " &
                  "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@GrainsDemiSombres", Me.TxtBoxDemiSombres.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '***********************************************************************
        End If

        ' The dark grains are kept in a column separate from the half-dark grains above, so the
        ' two values are never combined here.
        If Len(Me.TxtBoxGrainsSombres.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement Grains Sombres  ***************************
            Saisie = "UPDATE PeseeAnalyseCafe SET GrainsSombres=? " &
               "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@GrainsSombres", Me.TxtBoxGrainsSombres.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '***********************************************************************
        End If

        ' Follows the same guard as the other blocks, so an empty box leaves any earlier stored
        ' count of undesirable grains in place.
        If Len(Me.TxtBoxGrainsIndesirables.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement Grains Indesirables ****************************
            Saisie = "UPDATE PeseeAnalyseCafe SET GrainsIndesirables=? " &
               "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@GrainsIndesirables", Me.TxtBoxGrainsIndesirables.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '***********************************************************************
        End If

        ' Runs regardless of whether the blocks above succeeded only in the sense that they did
        ' not throw. An exception in any earlier block means this column is not written at all.
        If Len(Me.TxtBoxGrainsSpongieux.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement Grains spongieux   ***************************
            Saisie = "UPDATE PeseeAnalyseCafe SET GrainsSpongieux=? " &
           "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@GrainsSpongieux", Me.TxtBoxGrainsSpongieux.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '***********************************************************************
        End If

        ' The text is sent unchanged. Any range check on the immature grain value would have to
        ' happen before this routine is called, since none is made here.
        If Len(Me.TxtBoxGrainsImmatures.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement Grains immatures**********************
            Saisie = "UPDATE PeseeAnalyseCafe SET GrainsImmatures=? " &
                                "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@GrainsImmatures", Me.TxtBoxGrainsImmatures.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '***********************************************************************
        End If

        ' Like every block, it repeats the TextBoxPesee test instead of relying on an earlier one.
        ' Each statement therefore stands alone if blocks are reordered or removed.
        If Len(Me.TxtBoxGrainsScolytes.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement Grains scolytes**********************
            Saisie = "UPDATE PeseeAnalyseCafe SET GrainsScolytes=? " &
                     "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@GrainsScolytes", Me.TxtBoxGrainsScolytes.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '***********************************************************************
        End If

        ' Broken beans are stored in Brisures, and micro-breaks go in the separate MicroBrisures
        ' column written next.
        If Len(Me.TxtBoxBrisures.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement brisures **********************
            Saisie = "UPDATE PeseeAnalyseCafe SET Brisures=? " &
                                 "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@Brisures", Me.TxtBoxBrisures.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '***********************************************************************
        End If

        ' The controls from here on use the txt prefix instead of TxtBox. The column names still
        ' follow the same pattern.
        If Len(Me.txtMicroBrisures.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement Micro Brisures **********************
            Saisie = "UPDATE PeseeAnalyseCafe SET MicroBrisures=? " &
                    "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@MicroBrisures", Me.txtMicroBrisures.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '***********************************************************************
        End If

        ' The value from txtParches is stored in Parches exactly as shown on screen.
        If Len(Me.txtParches.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement Parches **********************
            Saisie = "UPDATE PeseeAnalyseCafe SET Parches=? " &
               "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@Parches", Me.txtParches.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '***********************************************************************
        End If

        ' The control txtCerise is singular, while its column Cerises is plural.
        If Len(Me.txtCerise.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement Cerises **********************
            Saisie = "UPDATE PeseeAnalyseCafe SET Cerises=? " &
                "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@Cerises", Me.txtCerise.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '***********************************************************************
        End If

        ' In the same way, txtDemiCerise writes the plural column DemiCerises.
        If Len(Me.txtDemiCerise.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement Demi Cerises **********************
            Saisie = "UPDATE PeseeAnalyseCafe SET DemiCerises=? " &
                  "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@DemiCerises", Me.txtDemiCerise.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '***********************************************************************
        End If

        ' The control txtCoque writes the plural column Coques.
        If Len(Me.txtCoque.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement Coques  **********************
            Saisie = "UPDATE PeseeAnalyseCafe SET Coques=? " &
               "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@Coques", Me.txtCoque.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '***********************************************************************
        End If

        ' The peel value goes to Peaux, with the text sent unchanged.
        If Len(Me.txtPeaux.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement Peaux   **********************
            Saisie = "UPDATE PeseeAnalyseCafe SET Peaux=? " &
             "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@Peaux", Me.txtPeaux.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '***********************************************************************
        End If

        ' Foreign matter is stored in MatieresEtrangeres, with the text sent unchanged.
        If Len(Me.txtMatieresEtrangeres.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement Matieres Etrangeres **********************
            Saisie = "UPDATE PeseeAnalyseCafe SET MatieresEtrangeres=? " &
               "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@MatieresEtrangeres", Me.txtMatieresEtrangeres.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '***********************************************************************
        End If

        ' The control txtDechets writes column TotalDechet. The total is taken as typed and is not
        ' summed here from the cherry, husk, skin and foreign matter values saved just above.
        If Len(Me.txtDechets.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement Total Déchets  **********************
            Saisie = "UPDATE PeseeAnalyseCafe SET TotalDechet=? " &
               "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@TotalDechet", Me.txtDechets.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '***********************************************************************
        End If

        ' The green coffee figure is stored as entered. Nothing here relates it to the waste total
        ' or to the weighing itself.
        If Len(Me.txtCafeVert.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement Cafe Vert  **********************
            Saisie = "UPDATE PeseeAnalyseCafe SET CafeVert=? " &
               "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@CafeVert", Me.txtCafeVert.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '***********************************************************************
        End If

        ' The sieve fields are written from Tamis18 down to TamisBase in descending order. No
        ' check is made that their values add up to any total; each is saved independently of the
        ' others.
        If Len(Me.txtTamis18.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement Tamis18 **********************
            Saisie = "UPDATE PeseeAnalyseCafe SET Tamis18=? " &
               "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@Tamis18", Me.txtTamis18.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '***********************************************************************
        End If

        ' If only some sieve boxes are filled, only those columns change. For example, with only
        ' 18 and 16 filled, two statements run, and Tamis14 through TamisBase keep their previous
        ' values.
        If Len(Me.txtTamis16.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement Tamis16 **********************
            Saisie = "UPDATE PeseeAnalyseCafe SET Tamis16=? " &
               "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@Tamis16", Me.txtTamis16.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '***********************************************************************
        End If

        ' Like the sieve fields around it, this block sends the raw text of txtTamis14 to its own
        ' column.
        If Len(Me.txtTamis14.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement Tamis14 **********************
            Saisie = "UPDATE PeseeAnalyseCafe SET Tamis14=? " &
              "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@Tamis14", Me.txtTamis14.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '***********************************************************************
        End If

        ' Skipped when txtTamis12 is empty, leaving any value already stored for that sieve.
        If Len(Me.txtTamis12.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement Tamis12 **********************
            Saisie = "UPDATE PeseeAnalyseCafe SET Tamis12=? " &
             "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@Tamis12", Me.txtTamis12.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '***********************************************************************
        End If

        ' The last numbered sieve. The next block stores the base sieve residue.
        If Len(Me.txtTamis10.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement Tamis10 **********************
            Saisie = "UPDATE PeseeAnalyseCafe SET Tamis10=? " &
                         "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@Tamis10", Me.txtTamis10.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '***********************************************************************
        End If

        ' Closes the sieve series. After this the grade fields G0 to G4 follow, in the same
        ' one-statement-per-box pattern.
        If Len(Me.txtTamisBase.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement TamisBase **********************
            Saisie = "UPDATE PeseeAnalyseCafe SET TamisBase=? " &
                "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@TamisBase", Me.txtTamisBase.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '***********************************************************************
        End If

        ' G0 to G4 map one-to-one onto columns of the same names, so the control suffix and the
        ' column suffix always agree in these five blocks.
        If Len(Me.txtG0.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement G0 **********************
            Saisie = "UPDATE PeseeAnalyseCafe SET G0=? " &
               "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@G0", Me.txtG0.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '***********************************************************************
        End If

        ' The value of txtG1 is sent as text and converted by the provider.
        If Len(Me.txtG1.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement G1 **********************
            Saisie = "UPDATE PeseeAnalyseCafe SET G1=? " &
               "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@G1", Me.txtG1.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '***********************************************************************
        End If

        ' As with the other grade boxes, an empty txtG2 leaves column G2 unchanged.
        If Len(Me.txtG2.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement G2 **********************
            Saisie = "UPDATE PeseeAnalyseCafe SET G2=? " &
              "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@G2", Me.txtG2.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '***********************************************************************
        End If

        ' The value of txtG3 goes to column G3 only for rows matching the weighing code.
        If Len(Me.txtG3.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement G3 **********************
            Saisie = "UPDATE PeseeAnalyseCafe SET G3=? " &
             "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@G3", Me.txtG3.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '***********************************************************************
        End If

        ' The last of the numbered grade fields.
        If Len(Me.txtG4.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement G4 **********************
            Saisie = "UPDATE PeseeAnalyseCafe SET G4=? " &
                         "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@G4", Me.txtG4.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '***********************************************************************
        End If

        ' The value of txtHN is stored in column HN as typed.
        If Len(Me.txtHN.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement HN **********************
            Saisie = "UPDATE PeseeAnalyseCafe SET HN=? " &
                "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@HN", Me.txtHN.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '***********************************************************************
        End If

        ' The value is taken from the combo box's Text, the string shown in its edit area, and not
        ' from a selected index or value. With nothing shown, the length is zero and the column is
        ' left untouched.
        If Len(Me.ComboConformite.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement ComboConformite **********************
            Saisie = "UPDATE PeseeAnalyseCafe SET Conformite=? " &
                "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@Conformite", Me.ComboConformite.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '***********************************************************************
        End If

        ' Acceptation is saved independently of Conformite. No rule here requires or forbids a
        ' particular pairing of the two.
        If Len(Me.ComboAcceptation.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement ComboAcceptation **********************
            Saisie = "UPDATE PeseeAnalyseCafe SET Acceptation=? " &
                "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@Acceptation", Me.ComboAcceptation.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '***********************************************************************
        End If

        ' Runs last. The grade is therefore written only if every earlier statement that ran
        ' completed without throwing.
        If Len(Me.ComboGradeCafe.Text) <> 0 And Me.TextBoxPesee.Text <> "" Then
            '******************Enregistrement Grade Cafe **********************
            Saisie = "UPDATE PeseeAnalyseCafe SET Grade=? " &
                "WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(Saisie, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@Grade", Me.ComboGradeCafe.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
            '***********************************************************************
        End If

    End Sub

End Class
