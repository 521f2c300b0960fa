' Handles the data-entry side of the weighing form. Picking a product switches the analysis tab,
' the visible panels, the packaging choice and a picture. Sieve and waste boxes recompute derived
' fields as their text changes. Leaving the driver, place, trailer or carrier combo stores a typed
' value that is not yet in its lookup table, then refills that table in MonDataSet. All database
' calls go through TELLATOR_Cnx, which must already be open because ExecuteReader and
' ExecuteNonQuery are called on it directly. They also reuse the MonDA field, so each handler
' replaces whatever adapter it held before.
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.IO
Imports System.Drawing.Imaging


Partial Public Class FrmPesee
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Branches on the displayed product text, not on the selected value. Any text other than the
    ''' four names, including the empty text left when the selection is cleared, falls through to
    ''' the final branch and tab page 3.
    ''' </summary>
    Private Sub ComboProduit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboProduit.SelectedIndexChanged
        If ComboProduit.Text = "CACAO BROUSSE" Then
            TabAnalyse.SelectedIndex = 0
            ' TabIndex only sets this control's place in the keyboard tab order. The page shown is
            ' chosen by SelectedIndex on the line above.
            TabAnalyse.TabIndex = 2
            Panel11.Visible = False
            Panel12.Visible = False
            Panel13.Visible = True
            Panel14.Visible = False
            Panel16.Visible = False
            Label20.Text = ComboProduit.Text

            Call spvInitialiseCalculateur()
            ' Selects the packaging row whose value member equals 8. Both bush products use the
            ' same value.
            Me.ComboEmball.SelectedValue = 8
            Try
                ' The picture is copied into a fresh Bitmap so the file stream and source bitmap
                ' can be disposed; a GDI+ bitmap built from a stream needs that stream kept open.
                ' A missing or unreadable file is swallowed, and the previous picture stays.
                Using image As Stream = File.OpenRead(Application.StartupPath + "\Cabosse4.jpg")
                    Using src As Bitmap = New Bitmap(image)
                        Me.PicRetour.Image = New Bitmap(src)
                    End Using
                End Using

            Catch ex As Exception

            End Try


        Else
            ' The coffee branch shows panels 11, 12 and 14 and hides 13 and 16, the reverse of the
            ' cocoa layout above.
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

                ' Both export products share tab page 2 and panel 16. Only the packaging value
                ' differs: 3 for cocoa and 6 for coffee.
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
                    ' Any other product keeps the export panel layout but leaves the packaging
                    ' selection and picture unchanged.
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
        Btn_Enregistrer.Enabled = False
        Label3.BackColor = Color.GreenYellow
        TextBoxPesee.Text = ""
        TextBoxCnssement.Text = ""
        TextBoxPiece.Text = ""
        TextBoxTicket.Text = ""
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
        ComboProduit.SelectedIndex = -1
        ComboCodeProduit.SelectedIndex = -1
        ' Assigning a Date to Text converts it with the current culture's date and time format.
        ' TxtBoxDateAnalyse below gets Now.Date instead, so it shows midnight.
        TextBoxDateP1.Text = Now()
        ' The integer 0 is converted implicitly to the text "0", which CDec and Double.TryParse
        ' can read.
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
        ' These grade boxes are overwritten again as soon as the sieve boxes below change, because
        ' the sieve handler copies every sieve into its grade box. Both groups end at "0".
        txtG0.Text = 0
        txtG1.Text = 0
        txtG2.Text = 0
        txtG3.Text = 0
        txtG4.Text = 0
        txtHN.Text = 0
        txtTamis10.Text = 0
        txtTamis12.Text = 0
        txtTamis14.Text = 0
        txtTamis16.Text = 0
        txtTamis18.Text = 0
        txtTamisBase.Text = 0
        ' Each reset here raises the waste handler, so txtDechets passes through partial sums of
        ' old and new values. Once all six waste boxes hold "0", it ends at 0.
        txtCafeVert.Text = 0
        txtCerise.Text = 0
        txtCoque.Text = 0
        txtParches.Text = 0
        txtPeaux.Text = 0
        txtMicroBrisures.Text = 0
        ' Setting this box also raises CalculTauxRefactionConformite, as do the humidity boxes
        ' reset above.
        txtMatieresEtrangeres.Text = 0
        txtDemiCerise.Text = 0
        RadioButton1.Checked = False
        RadioButton2.Checked = True
    End Sub
    ''' <summary>
    ''' On a change to any one sieve box, all six are copied as raw text, with no parsing: 18 to G0,
    ''' 16 to G1, 14 to G2, 12 to G3, 10 to G4, and base to HN. Typing "5" in txtTamis14 sets txtG2
    ''' to "5" and rewrites the other five grade boxes with their current sieve text.
    ''' </summary>
    Private Sub txtTamis18_TextChanged(sender As Object, e As EventArgs) Handles txtTamis18.TextChanged, txtTamis16.TextChanged, txtTamis14.TextChanged, txtTamis12.TextChanged, txtTamis10.TextChanged, txtTamisBase.TextChanged
        txtG0.Text = txtTamis18.Text
        txtG1.Text = txtTamis16.Text
        txtG2.Text = txtTamis14.Text
        txtG3.Text = txtTamis12.Text
        txtG4.Text = txtTamis10.Text
        txtHN.Text = txtTamisBase.Text
    End Sub


    ''' <summary>
    ''' Forwards the event to TxtBoxGrainsNoirs_TextChanged, always passing the text box itself as
    ''' sender.
    ''' </summary>
    Private Sub TxtBoxGrainsNoirs_TextChanged_1(sender As Object, e As EventArgs) Handles TxtBoxGrainsNoirs.TextChanged
        TxtBoxGrainsNoirs_TextChanged(TxtBoxGrainsNoirs, e)
    End Sub

    ''' <summary>
    ''' Sums the six waste boxes as Decimal into txtDechets. For example, 1.5, 2, 0, 0, 0.5 and 0
    ''' give 4.0. CDec uses the current culture's decimal separator. Empty or non-numeric text in
    ''' any box throws, the exception is swallowed, and txtDechets keeps its previous total.
    ''' </summary>
    Private Sub txtMicroBrisures_TextChanged(sender As Object, e As EventArgs) Handles txtCoque.TextChanged, txtParches.TextChanged, txtCerise.TextChanged, txtDemiCerise.TextChanged, txtPeaux.TextChanged, txtMicroBrisures.TextChanged
        Try
            txtDechets.Text = CDec(txtMicroBrisures.Text) + CDec(txtParches.Text) + CDec(txtPeaux.Text) + CDec(txtCoque.Text) + CDec(txtCerise.Text) + CDec(txtDemiCerise.Text)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ComboChauffeur_Leave(sender As Object, e As EventArgs) Handles ComboChauffeur.Leave
        Dim NBChauffeur As Integer

        ' OleDb binds "?" placeholders by position, so the parameter name passed to AddWithValue
        ' is ignored; only the order of Add calls matters.
        Dim TELLATOR_Cnx_OleDbCommand5 As New OleDbCommand("SELECT COUNT(*) AS Nombre FROM Chauffeurs where chauffeur=?", TELLATOR_Cnx)
        TELLATOR_Cnx_OleDbCommand5.Parameters.AddWithValue("?", ComboChauffeur.Text)
        Dim TELLATOR_Cnx_OleDbDataReader5 As OleDbDataReader
        Dim Chaine5 As String = ""
        Dim ComboSaved As String = ComboChauffeur.Text
        TELLATOR_Cnx_OleDbDataReader5 = TELLATOR_Cnx_OleDbCommand5.ExecuteReader
        ' COUNT(*) always returns exactly one row, so a single Read followed by Item(0) gets the
        ' count without checking the Read result.
        TELLATOR_Cnx_OleDbDataReader5.Read()
        NBChauffeur = TELLATOR_Cnx_OleDbDataReader5.Item(0)
        ' The reader is closed before the insert runs, which frees the connection for the next
        ' command.
        TELLATOR_Cnx_OleDbDataReader5.Close()

        ' Empty text still runs the count query but never inserts. A name already present, with a
        ' count of 1 or more, is left as it is.
        If NBChauffeur = 0 And ComboChauffeur.Text <> vbNullString Then
            MonDA = New OleDbDataAdapter
            Chaine5 = "INSERT INTO Chauffeurs (chauffeur) VALUES (?)"
            MonDA.InsertCommand = New OleDb.OleDbCommand(Chaine5, TELLATOR_Cnx)
            MonDA.InsertCommand.Parameters.AddWithValue("?", ComboChauffeur.Text)
            MonDA.InsertCommand.ExecuteNonQuery()
            ' MonDA is replaced by a select adapter, so the reload uses a fresh query sorted by
            ' name.
            MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Chauffeurs order by chauffeur ASC", TELLATOR_Cnx)
            ' The inner Try swallows the failure when the "Chauffeurs" table does not exist yet in
            ' MonDataSet. Finally makes sure Fill still runs, and Fill creates the table if it is
            ' missing.
            Try
                Try
                    MonDataSet.Tables("Chauffeurs").Clear()
                Catch
                End Try
            Finally
                MonDA.Fill(MonDataSet, "Chauffeurs")
            End Try
            ' Refilling a table the combo may be bound to can change its text, so the typed value
            ' saved before the queries is put back.
            ComboChauffeur.Text = ComboSaved
        End If
    End Sub
    ''' <summary>
    ''' Same check-insert-refill pattern as the driver combo, applied to the Localites table.
    ''' </summary>
    Private Sub ComboProvenance_Leave(sender As Object, e As EventArgs) Handles ComboProvenance.Leave
        Dim Nombre As Integer

        Dim TELLATOR_Cnx_OleDbCommand5 As New OleDbCommand("SELECT COUNT(*) AS Nombre FROM Localites where Localité=?", TELLATOR_Cnx)
        TELLATOR_Cnx_OleDbCommand5.Parameters.AddWithValue("?", ComboProvenance.Text)
        Dim TELLATOR_Cnx_OleDbDataReader5 As OleDbDataReader
        Dim Chaine5 As String = ""
        Dim ComboSaved As String = ComboProvenance.Text
        TELLATOR_Cnx_OleDbDataReader5 = TELLATOR_Cnx_OleDbCommand5.ExecuteReader
        TELLATOR_Cnx_OleDbDataReader5.Read()
        Nombre = TELLATOR_Cnx_OleDbDataReader5.Item(0)
        TELLATOR_Cnx_OleDbDataReader5.Close()

        If Nombre = 0 And ComboProvenance.Text <> vbNullString Then
            MonDA = New OleDbDataAdapter
            Chaine5 = "INSERT INTO Localites (Localité) VALUES (?)"
            MonDA.InsertCommand = New OleDb.OleDbCommand(Chaine5, TELLATOR_Cnx)
            MonDA.InsertCommand.Parameters.AddWithValue("?", ComboProvenance.Text)
            MonDA.InsertCommand.ExecuteNonQuery()
            MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Localites order by Localité ASC", TELLATOR_Cnx)
            Try
                Try
                    MonDataSet.Tables("Localites").Clear()
                Catch
                End Try
            Finally
                MonDA.Fill(MonDataSet, "Localites")
            End Try

            ComboProvenance.Text = ComboSaved
        End If
    End Sub
    Private Sub ComboProvenance_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboProvenance.SelectedIndexChanged


    End Sub

    ''' <summary>
    ''' Writes to the same Localites table and the same "Localites" DataSet table as the origin
    ''' combo. A place typed in either combo is stored once and reloaded for both.
    ''' </summary>
    Private Sub ComboDestination_Leave(sender As Object, e As EventArgs) Handles ComboDestination.Leave
        Dim Nombre As Integer

        Dim TELLATOR_Cnx_OleDbCommand5 As New OleDbCommand("SELECT COUNT(*) AS Nombre FROM Localites where Localité=?", TELLATOR_Cnx)
        TELLATOR_Cnx_OleDbCommand5.Parameters.AddWithValue("?", ComboDestination.Text)
        Dim TELLATOR_Cnx_OleDbDataReader5 As OleDbDataReader
        Dim Chaine5 As String = ""
        Dim ComboSaved As String = ComboDestination.Text
        TELLATOR_Cnx_OleDbDataReader5 = TELLATOR_Cnx_OleDbCommand5.ExecuteReader
        TELLATOR_Cnx_OleDbDataReader5.Read()
        Nombre = TELLATOR_Cnx_OleDbDataReader5.Item(0)
        TELLATOR_Cnx_OleDbDataReader5.Close()

        If Nombre = 0 And ComboDestination.Text <> vbNullString Then
            MonDA = New OleDbDataAdapter
            Chaine5 = "INSERT INTO Localites (Localité) VALUES (?)"
            MonDA.InsertCommand = New OleDb.OleDbCommand(Chaine5, TELLATOR_Cnx)
            MonDA.InsertCommand.Parameters.AddWithValue("?", ComboDestination.Text)
            MonDA.InsertCommand.ExecuteNonQuery()
            MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Localites order by Localité ASC", TELLATOR_Cnx)
            Try
                Try
                    MonDataSet.Tables("Localites").Clear()
                Catch
                End Try
            Finally
                MonDA.Fill(MonDataSet, "Localites")
            End Try
            ComboDestination.Text = ComboSaved
        End If
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick

    End Sub

    ''' <summary>
    ''' A user gets the supplier dialog only when both A_Param and A_CreerFour convert to True with
    ''' CBool. If either is False, a message is shown instead and nothing is reloaded.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Not CBool(A_Param) Or Not CBool(A_CreerFour) Then
            XtraMessageBox.Show("VOUS N'AVEZ PAS LE PROFIL POUR CREER OU MODIFER UN FOURNISSEUR", "DalveNix", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else

            Dim f As New FrmFournisseurListe(FrmFournisseurListe.lstTypeOuverture.AjouterModifier, 0)
            ' ShowDialog blocks until the supplier dialog closes, so the reload below sees any
            ' suppliers added or changed there.
            f.ShowDialog()

            MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Fournisseurs  Order by codefournisseur", TELLATOR_Cnx)
            Try
                Try
                    MonDataSet.Tables("Fournisseurs").Clear()
                Catch
                End Try
            Finally
                MonDA.Fill(MonDataSet, "Fournisseurs")
            End Try


            ' Tag holds "OQP" only while the binding properties are being changed, and it is
            ' cleared again before the selection is reset.
            ComboFournisseur.Tag = "OQP"
            ComboFournisseur.DataSource = MonDataSet.Tables("Fournisseurs")
            ComboFournisseur.ValueMember = "CodeFournisseur"
            ComboFournisseur.DisplayMember = "idFournisseur"
            ComboFournisseur.Tag = ""
            ' Clearing the selection leaves no supplier chosen after the refresh, so the user must
            ' pick one again. Tag is already empty at this point.
            ComboFournisseur.SelectedItem = Nothing
            ComboFournisseur.Tag = ""

            ' ComboCodeF is bound to the same DataTable but shows the code column. Both combos
            ' share the form's binding position for that table, so choosing a row in one moves the
            ' other to the same supplier.
            ComboCodeF.Tag = "OQP"
            ComboCodeF.DataSource = MonDataSet.Tables("Fournisseurs")
            ComboCodeF.ValueMember = "CodeFournisseur"
            ComboCodeF.DisplayMember = "CodeFournisseur"
            ComboCodeF.Tag = ""
            ComboCodeF.SelectedItem = Nothing
            ComboCodeF.Tag = ""

        End If

    End Sub


    ''' <summary>
    ''' Checks the required entries in a fixed order and stops at the first gap, leaving the error
    ''' icon and focus on that control. Being a Sub, it reports only through ErrorProvider1 and the
    ''' focus change.
    ''' </summary>
    Private Sub VerifieSaisie()

        ' Empty or non-numeric text counts as no weight. A first weight of 0 means no capture
        ' was made, so the error is attached to the capture button.
        Dim poids As Double
        If Not Double.TryParse(TextBoxPoids1.Text, poids) OrElse poids = 0 Then
            ErrorProvider1.SetError(Btn_Capture, "Rien à valider, faites une capture")
            Btn_Capture.Focus()
            Exit Sub
        Else
            ErrorProvider1.Clear()
        End If

        ' ErrorProvider1.Clear removes every error on the provider, so each passed check also
        ' wipes any icon left from an earlier call.
        If ComboVehicule.Text = "" Then
            ErrorProvider1.SetError(ComboVehicule, "Veuillez selectionner le Vehicule.")
            ComboVehicule.Focus()
            Exit Sub
        Else
            ErrorProvider1.Clear()
        End If

        If ComboMvt.Text = "" Then
            ErrorProvider1.SetError(ComboMvt, "Veuillez selectionner le Mouvement.")
            ComboMvt.Focus()
            Exit Sub
        Else
            ErrorProvider1.Clear()
        End If
        If ComboCodeCli.Text = "" Then
            ErrorProvider1.SetError(ComboCodeCli, "Veuillez selectionner le code Client.")
            ComboCodeCli.Focus()
            Exit Sub
        Else
            ErrorProvider1.Clear()
        End If
        If ComboClient.Text = "" Then
            ErrorProvider1.SetError(ComboClient, "Veuillez selectionner le Client.")
            ComboClient.Focus()
            Exit Sub
        Else
            ErrorProvider1.Clear()
        End If
        If ComboChauffeur.Text = "" Then
            ErrorProvider1.SetError(ComboChauffeur, "Veuillez selectionner le Chauffeur.")
            ComboChauffeur.Focus()
            Exit Sub
        End If


        If ComboFournisseur.Text = "" Then
            ErrorProvider1.SetError(ComboFournisseur, "Veuillez selectionner le Fournisseur.")
            ComboFournisseur.Focus()
            Exit Sub
        Else
            ErrorProvider1.Clear()
        End If

        If ComboCodeF.Text = "" Then
            ErrorProvider1.SetError(ComboCodeF, "Veuillez selectionner le code Fournisseur.")
            ComboCodeF.Focus()
            Exit Sub
        Else
            ErrorProvider1.Clear()
        End If

        If ComboProduit.Text = "" Then
            ErrorProvider1.SetError(ComboProduit, "Veuillez selectionner le Produit.")
            ComboProduit.Focus()
            Exit Sub
        Else
            ErrorProvider1.Clear()
        End If
        ' The exporter is the last check. When every check passes, the provider is left with no
        ' errors and focus is not moved.
        If ComboExportateur.Text = "" Then
            ErrorProvider1.SetError(ComboExportateur, "Veuillez selectionner l'Exportateur.")
            ComboExportateur.Focus()
            Exit Sub
        Else
            ErrorProvider1.Clear()
        End If



    End Sub
    ''' <summary>
    ''' Same pattern for the trailer combo. It looks the value up in the vehicules table, so
    ''' trailers and vehicles share one database table.
    ''' </summary>
    Private Sub ComboRemorque_Leave(sender As Object, e As EventArgs) Handles ComboRemorque.Leave
        Dim Nombre As Integer

        Dim TELLATOR_Cnx_OleDbCommand5 As New OleDbCommand("SELECT COUNT(*) AS Nombre FROM vehicules where immatriculation=?", TELLATOR_Cnx)
        TELLATOR_Cnx_OleDbCommand5.Parameters.AddWithValue("?", ComboRemorque.Text)
        Dim TELLATOR_Cnx_OleDbDataReader5 As OleDbDataReader
        Dim Chaine5 As String = ""
        ' The saved text is upper-cased with UCase, so after a refresh the combo shows the
        ' upper-case form. The count query and the insert both use the text as typed.
        Dim ComboSaved As String = UCase(ComboRemorque.Text)
        TELLATOR_Cnx_OleDbDataReader5 = TELLATOR_Cnx_OleDbCommand5.ExecuteReader
        TELLATOR_Cnx_OleDbDataReader5.Read()
        Nombre = TELLATOR_Cnx_OleDbDataReader5.Item(0)
        TELLATOR_Cnx_OleDbDataReader5.Close()

        If Nombre = 0 And ComboRemorque.Text <> vbNullString Then
            MonDA = New OleDbDataAdapter
            Chaine5 = "INSERT INTO vehicules (Immatriculation) VALUES (?)"
            MonDA.InsertCommand = New OleDb.OleDbCommand(Chaine5, TELLATOR_Cnx)
            MonDA.InsertCommand.Parameters.AddWithValue("?", ComboRemorque.Text)
            MonDA.InsertCommand.ExecuteNonQuery()
            MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Vehicules order by Immatriculation", TELLATOR_Cnx)
            Try
                Try
                    MonDataSet.Tables("Remorque").Clear()
                Catch
                End Try
            Finally
                ' All vehicle rows are reloaded into the DataSet table named "Remorque", separate
                ' from any other DataSet table holding vehicles.
                MonDA.Fill(MonDataSet, "Remorque")
            End Try
            ComboRemorque.Text = ComboSaved
        End If
    End Sub
    ''' <summary>
    ''' Same pattern for carriers. It checks and inserts on idTransporteur and shows the upper-case
    ''' text afterwards.
    ''' </summary>
    Private Sub ComboTransporteur_Leave(sender As Object, e As EventArgs) Handles ComboTransporteur.Leave
        Dim Nombre As Integer

        Dim TELLATOR_Cnx_OleDbCommand5 As New OleDbCommand("SELECT COUNT(*) AS Nombre FROM Transporteurs where idTransporteur=?", TELLATOR_Cnx)
        TELLATOR_Cnx_OleDbCommand5.Parameters.AddWithValue("?", ComboTransporteur.Text)
        Dim TELLATOR_Cnx_OleDbDataReader5 As OleDbDataReader
        Dim Chaine5 As String = ""
        Dim ComboSaved As String = UCase(ComboTransporteur.Text)
        TELLATOR_Cnx_OleDbDataReader5 = TELLATOR_Cnx_OleDbCommand5.ExecuteReader
        TELLATOR_Cnx_OleDbDataReader5.Read()
        Nombre = TELLATOR_Cnx_OleDbDataReader5.Item(0)
        TELLATOR_Cnx_OleDbDataReader5.Close()

        If Nombre = 0 And ComboTransporteur.Text <> vbNullString Then
            MonDA = New OleDbDataAdapter
            Chaine5 = "INSERT INTO Transporteurs (idTransporteur) VALUES (?)"
            MonDA.InsertCommand = New OleDb.OleDbCommand(Chaine5, TELLATOR_Cnx)
            MonDA.InsertCommand.Parameters.AddWithValue("?", ComboTransporteur.Text)
            MonDA.InsertCommand.ExecuteNonQuery()
            ' Only the idTransporteur column is reloaded, so the "Transporteur" DataSet table
            ' holds carrier identifiers alone, sorted ascending.
            MonDA = New OleDb.OleDbDataAdapter("SELECT idTransporteur FROM Transporteurs order by idTransporteur ASC", TELLATOR_Cnx)
            Try
                Try
                    MonDataSet.Tables("Transporteur").Clear()
                Catch
                End Try
            Finally
                MonDA.Fill(MonDataSet, "Transporteur")
            End Try
            ComboTransporteur.Text = ComboSaved
        End If
    End Sub
    Private Sub ComboTransporteur_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboTransporteur.SelectedIndexChanged

    End Sub

End Class
