Partial Public Class FrmPeseeAdmin
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Saves the coffee analysis for the weighing shown in TextBoxPesee, with one UPDATE per
    ''' filled-in field. An empty box issues no statement, so its stored value stays as it was, and
    ''' this screen cannot blank a column. With only the date, moisture and grade filled in, exactly
    ''' three statements run. SAIGIC_Cnx must already be open, because ExecuteNonQuery needs an open
    ''' connection and this method never opens one.
    ''' </summary>
    Private Sub EnregistrementAnalyseCafe()
        ' saisieAnalyse only carries the SQL text of the block being run. Each block assigns it
        ' before building its command, so the initial empty string is never sent to the database.
        Dim saisieAnalyse As String = ""
        ' The adapter is only a holder for UpdateCommand. Fill and Update are never called on it,
        ' and each statement runs through ExecuteNonQuery directly. Assigning MonDA here replaces
        ' the adapter that earlier code on this form, such as the load of printed tickets, left in
        ' the same field.
        MonDA = New OleDb.OleDbDataAdapter

        ' When TextBoxPesee is empty, every test in this method fails and nothing is written. A
        ' box holding only spaces has a non-zero length, so it passes the test and its spaces are
        ' written. VB's And evaluates both sides, but both are plain Text reads, so that makes no
        ' difference here.
        If Len(TxtBoxDateAnalyse.Text) <> 0 And TextBoxPesee.Text <> "" Then
            ' The column name is written into the SQL text rather than passed as a parameter,
            ' because a ? placeholder can carry only a value, never a column name. Table and key
            ' stay the same in all 38 blocks, and only the column changes.
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET DateAnalyse=? WHERE codepesee = ?"
            ' A new command is built in every block, so each one starts with an empty parameter
            ' list. Reusing one command and calling AddWithValue again would leave four values for
            ' two placeholders.
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            ' OleDb binds parameters by position, not by name. The first value added fills the
            ' first ? (the column value) and the second fills the WHERE key. "@valeur" and
            ' "@codepesee" are never matched against the SQL, so swapping the two AddWithValue
            ' calls in any block would write the weighing code into the column and look up the
            ' field value as the key. The date goes in as the masked box's text, not as a Date.
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TxtBoxDateAnalyse.Text)
            ' The key is bound as the text of TextBoxPesee. Creer_Pesee fills that box with the
            ' CodePesee it reads back after inserting the weighing, so it holds the code's digits,
            ' for example "57". The row matched is the PeseeAnalyseCafe row that Creer_Pesee
            ' inserted with only CodePesee set.
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            ' Only UPDATE is issued here, never INSERT. If PeseeAnalyseCafe has no row for this
            ' codepesee, the statement affects zero rows and the value is not stored by this
            ' method. The row count returned by ExecuteNonQuery is not read. If several rows share
            ' the code, all of them receive the value.
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        ' Each block touches one column and reads no other box, so the blocks could be reordered.
        ' Their order only decides which values are already written when a later statement fails.
        If Len(TxtBoxNumeroAnalyse.Text) <> 0 And TextBoxPesee.Text <> "" Then
            ' The analysis number is passed exactly as typed, with no trimming or padding here, so
            ' " 12" and "12" are sent as different strings.
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET NumeroAnalyse=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TxtBoxNumeroAnalyse.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            ' Each block reads TextBoxPesee again, but nothing in this method writes that box, so
            ' every statement targets the same weighing.
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        ' Len returns 0 for Nothing as well as for an empty string, so the test skips either case
        ' without throwing.
        If Len(TxtBoxEchantillon.Text) <> 0 And TextBoxPesee.Text <> "" Then
            ' The box TxtBoxEchantillon feeds the CodeEchantillon column. Box names and column
            ' names differ in several blocks, so trace a column by its SQL text, not by the name
            ' of the box.
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET CodeEchantillon=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TxtBoxEchantillon.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If


        ' TxtBoxControle is stored in the column CCQ. Nothing but this block links the two, so
        ' renaming either side means changing the SQL string and the AddWithValue line here
        ' together.
        If Len(TxtBoxControle.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET CCQ=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TxtBoxControle.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If


        ' Every value is sent as a string, and any conversion to the column's type happens in the
        ' database. If one value is rejected, ExecuteNonQuery throws and the remaining blocks do
        ' not run, but the statements before it stay applied. For example, a rejected moisture
        ' value leaves the date, number, sample and CCQ already written and nothing after them.
        If Len(TxtBoxHumidite.Text) <> 0 And TextBoxPesee.Text <> "" Then
            ' No range is checked before sending, so a moisture of 150 or -3 reaches the database
            ' unchanged and is stored if the column type accepts it.
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET Humidite=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TxtBoxHumidite.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        ' The total is stored as typed. It is not computed from the grain counts written below, so
        ' it can differ from their sum, and filling only the grain boxes leaves the stored total
        ' unchanged.
        If Len(TxtBoxTotalHorsNormes.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET TotalHorsNormes=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TxtBoxTotalHorsNormes.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If


        ' The defect counts from here to MatieresEtrangeres follow one pattern: one box, one
        ' column, one statement, with no value depending on another box.
        If Len(TxtBoxGrainsNoirs.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET GrainsNoirs=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TxtBoxGrainsNoirs.Text)
            ' AddWithValue infers the parameter type from the .NET value, and a String gives a
            ' text parameter. Every column, numeric or not, therefore receives text from this
            ' method.
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        ' TxtBoxDemiSombres feeds the column GrainsDemiSombres, not a column named DemiSombres.
        If Len(TxtBoxDemiSombres.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET GrainsDemiSombres=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TxtBoxDemiSombres.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If


        If Len(TxtBoxGrainsSombres.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET GrainsSombres=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TxtBoxGrainsSombres.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        ' Only whether the box is empty decides if this column is written. A value of "0" has
        ' length 1, so it is written as zero, not skipped.
        If Len(TxtBoxGrainsIndesirables.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET GrainsIndesirables=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TxtBoxGrainsIndesirables.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If


        If Len(TxtBoxGrainsSpongieux.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET GrainsSpongieux=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TxtBoxGrainsSpongieux.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If


        If Len(TxtBoxGrainsImmatures.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET GrainsImmatures=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TxtBoxGrainsImmatures.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If


        If Len(TxtBoxGrainsScolytes.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET GrainsScolytes=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TxtBoxGrainsScolytes.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        ' Brisures and MicroBrisures are separate columns. Filling only one of the two boxes
        ' writes only that column.
        If Len(TxtBoxBrisures.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET Brisures=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TxtBoxBrisures.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If


        ' From here on the boxes use the txt prefix instead of TxtBox. The test and the binding
        ' work the same way.
        If Len(txtMicroBrisures.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET MicroBrisures=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", txtMicroBrisures.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            ' The names "@valeur" and "@codepesee" recur in every block without clashing, because
            ' each new command has its own parameter collection.
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If


        If Len(txtParches.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET Parches=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", txtParches.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If


        ' txtCerise writes the plural column Cerises, and txtDemiCerise below writes DemiCerises.
        If Len(txtCerise.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET Cerises=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", txtCerise.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        If Len(txtDemiCerise.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET DemiCerises=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", txtDemiCerise.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        If Len(txtCoque.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET Coques=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", txtCoque.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        If Len(txtPeaux.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET Peaux=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", txtPeaux.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        If Len(txtMatieresEtrangeres.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET MatieresEtrangeres=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", txtMatieresEtrangeres.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        ' txtDechets feeds TotalDechet. Like TotalHorsNormes, it is stored as typed and is not
        ' summed here from Cerises, DemiCerises, Coques, Peaux or MatieresEtrangeres.
        If Len(txtDechets.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET TotalDechet=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", txtDechets.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        ' CafeVert is written on its own terms too. Leaving it empty keeps whatever value the row
        ' already holds, which after Creer_Pesee is whatever the column's default gives.
        If Len(txtCafeVert.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET CafeVert=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", txtCafeVert.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        ' Each screen size has its own column, and nothing checks that the sizes add up to any
        ' total. For example, Tamis18 = 40, Tamis16 = 35 and Tamis14 = 25 with the other screen
        ' boxes empty run three statements and leave Tamis12, Tamis10 and TamisBase as stored.
        If Len(txtTamis18.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET Tamis18=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", txtTamis18.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        If Len(txtTamis16.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET Tamis16=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", txtTamis16.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        If Len(txtTamis14.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET Tamis14=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", txtTamis14.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        If Len(txtTamis12.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET Tamis12=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", txtTamis12.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If


        If Len(txtTamis10.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET Tamis10=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", txtTamis10.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If


        ' TamisBase is the last screen column. The G0 to G4 and HN values that follow are likewise
        ' independent of one another and of the screens.
        If Len(txtTamisBase.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET TamisBase=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", txtTamisBase.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        ' G0 to G4 are written one at a time. An empty G2 box with G1 and G3 filled leaves the
        ' stored G2 as it was rather than clearing it.
        If Len(txtG0.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET G0=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", txtG0.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        If Len(txtG1.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET G1=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", txtG1.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        If Len(txtG2.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET G2=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", txtG2.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        ' No blank line separates this block from the previous one, but it runs on its own
        ' condition like every other block.
        If Len(txtG3.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET G3=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", txtG3.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        If Len(txtG4.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET G4=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", txtG4.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If


        ' HN is the last text box before the three combo boxes, which are tested by their
        ' displayed Text in the same way.
        If Len(txtHN.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET HN=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", txtHN.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        ' The combo's displayed Text is stored, not its SelectedIndex or SelectedValue. A combo
        ' showing no text is skipped like an empty box, leaving the stored conformity unchanged.
        If Len(ComboConformite.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET Conformite=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", ComboConformite.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If


        ' Acceptation is written on the same terms as Conformite above. Whatever text the combo
        ' shows is stored, whether it was picked from the list or typed into a combo that accepts
        ' typing.
        If Len(ComboAcceptation.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET Acceptation=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", ComboAcceptation.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

        ' Grade is the last statement, so it is written only if every earlier filled-in field was
        ' accepted. In the summary's example of date, moisture and grade, the blocks for
        ' DateAnalyse, Humidite and Grade are the three that run.
        If Len(ComboGradeCafe.Text) <> 0 And TextBoxPesee.Text <> "" Then
            saisieAnalyse = "UPDATE PeseeAnalyseCafe SET Grade=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(saisieAnalyse, MdlSaigic.SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", ComboGradeCafe.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
            ' With all 38 fields filled, this is the 38th ExecuteNonQuery, each a separate round
            ' trip on the same open connection.
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

    End Sub
End Class
