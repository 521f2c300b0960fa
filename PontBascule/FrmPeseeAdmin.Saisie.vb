' Event handlers for the weighing entry form, working through the shared connection TELLATOR_Cnx,
' the reused adapter MonDA and the form's MonDataSet. When the user leaves the locality, trailer
' or transporter combos, a COUNT query checks whether the typed text already exists. If it is new
' and non-empty, it is inserted, the matching DataSet table is refilled and the typed text is
' written back. The supplier and client buttons open a list dialog, then reload and rebind their
' combo. VerifieSaisie checks required fields in a fixed order, and picking a ticket number in
' ComboBox1 loads that weighing and its optional details.
Imports System.Data
Imports System.Data.OleDb

Partial Public Class FrmPeseeAdmin
    Inherits System.Windows.Forms.Form

#Region "Object methods"
    ''' <summary>
    ''' Adds a typed place of origin to Localites when no row has that exact name. The ? marker is
    ''' positional under OleDb, so the parameter name is only a label and the order of Add calls is
    ''' what binds it.
    ''' </summary>
    Private Sub ComboProvenance_Leave(sender As Object, e As System.EventArgs) Handles ComboProvenance.Leave
        Dim n As Integer
        Dim Rs As OleDbCommand
        Dim RsChr As OleDbDataReader
        Dim Sql As String = ""
        ' The typed text is kept here so it can be put back after the Localites table has been
        ' reloaded.
        Dim ComboSaved As String = ComboProvenance.Text
        Rs = New OleDbCommand("SELECT COUNT(*) AS Nombre FROM Localites where Localité=?", TELLATOR_Cnx)
        Rs.Parameters.AddWithValue("@Localite", ComboProvenance.Text)
        RsChr = Rs.ExecuteReader
        ' COUNT(*) always yields exactly one row, so a single Read followed by Item(0) gives the
        ' match count; 0 means the place is new.
        RsChr.Read()
        n = RsChr.Item(0)
        RsChr.Close()
        Rs.Dispose()
        ' And evaluates both sides, and an empty combo is never inserted. Example: typing a new
        ' name gives n = 0 with non-empty text, so the row is inserted and the table reloaded;
        ' typing an existing name gives n = 1 and nothing happens.
        If (n = 0) And (ComboProvenance.Text <> vbNullString) Then
            MonDA = New OleDbDataAdapter
            Sql = "INSERT INTO Localites (Localité) VALUES (?)"
            MonDA.InsertCommand = New OleDbCommand(Sql, TELLATOR_Cnx)
            MonDA.InsertCommand.Parameters.AddWithValue("@Localite", ComboProvenance.Text)
            MonDA.InsertCommand.ExecuteNonQuery()
            MonDA = New OleDbDataAdapter("SELECT * FROM Localites order by Localité ASC", TELLATOR_Cnx)
            ' Tables("Localites") is Nothing before the first fill, so Clear then throws; the
            ' exception is ignored and Finally still runs Fill, which creates the table on first
            ' use and repopulates it afterwards.
            Try
                MonDataSet.Tables("Localites").Clear()
            Catch ex As Exception
            Finally
                MonDA.Fill(MonDataSet, "Localites")
            End Try
            ComboProvenance.Text = ComboSaved
        End If
    End Sub

    Private Sub ComboProvenance_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboProvenance.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Same check-insert-reload steps as ComboProvenance_Leave, writing into the same Localites
    ''' table and the same Localites DataSet table, so a place added from either combo lands in one
    ''' shared list.
    ''' </summary>
    Private Sub ComboDestination_Leave(sender As Object, e As System.EventArgs) Handles ComboDestination.Leave
        Dim n As Integer
        Dim Rs As OleDbCommand
        Dim RsChr As OleDbDataReader
        Dim Sql As String = ""
        Dim ComboSaved As String = ComboDestination.Text
        Rs = New OleDbCommand("SELECT COUNT(*) AS Nombre FROM Localites where Localité=?", TELLATOR_Cnx)
        Rs.Parameters.AddWithValue("@Localite", ComboDestination.Text)
        RsChr = Rs.ExecuteReader
        RsChr.Read()
        n = RsChr.Item(0)
        RsChr.Close()
        If (n = 0) And (ComboDestination.Text <> vbNullString) Then
            MonDA = New OleDbDataAdapter
            Sql = "INSERT INTO Localites (Localité) VALUES (?)"
            MonDA.InsertCommand = New OleDbCommand(Sql, TELLATOR_Cnx)
            MonDA.InsertCommand.Parameters.AddWithValue("@Localite", ComboDestination.Text)
            MonDA.InsertCommand.ExecuteNonQuery()
            MonDA = New OleDbDataAdapter("SELECT * FROM Localites order by Localité ASC", TELLATOR_Cnx)
            Try
                MonDataSet.Tables("Localites").Clear()
            Catch ex As Exception
            Finally
                MonDA.Fill(MonDataSet, "Localites")
            End Try
            ComboDestination.Text = ComboSaved
        End If
    End Sub

    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick

    End Sub

    ''' <summary>
    ''' Opens the supplier list in add/modify mode as a modal dialog, then reloads Fournisseurs
    ''' ordered by code once it closes, so suppliers created in the dialog appear in
    ''' ComboFournisseur.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim Frm As FrmFournisseurListe
        Frm = New FrmFournisseurListe(FrmFournisseurListe.lstTypeOuverture.AjouterModifier, 0)
        Frm.ShowDialog()

        MonDA = New OleDbDataAdapter("SELECT * FROM Fournisseurs   Order by codefournisseur", TELLATOR_Cnx)
        Try
            MonDataSet.Tables("Fournisseurs").Clear()
        Catch ex As Exception

        Finally
            MonDA.Fill(MonDataSet, "Fournisseurs")
        End Try
        ' Tag holds "OQP" only while the data source and members are reassigned, and is emptied
        ' right after.
        ComboFournisseur.Tag = "OQP"
        ComboFournisseur.DataSource = MonDataSet.Tables("Fournisseurs")
        ComboFournisseur.ValueMember = "CodeFournisseur"
        ComboFournisseur.DisplayMember = "idFournisseur"
        ComboFournisseur.Tag = ""
        ' Leaves no supplier selected after rebinding, so the user must pick one again.
        ComboFournisseur.SelectedItem = Nothing
        ComboFournisseur.Tag = ""
    End Sub

    ''' <summary>
    ''' Checks the form in a fixed order: weight, vehicle, movement, client code, client, driver,
    ''' supplier, supplier code, product, exporter. The first failing check puts an error icon on
    ''' its control, moves focus there and stops. Nothing is returned, so the outcome shows only
    ''' through ErrorProvider1 and focus.
    ''' </summary>
    Private Sub VerifieSaisie()
        ' Text is read as a number, so "0" and "0,0" both count as zero, and empty or
        ' non-numeric text is treated as no weight.
        Dim poids As Double
        If Not Double.TryParse(Me.TextBoxPoids1.Text, poids) OrElse poids = 0 Then
            ' The error goes on the capture button, not the weight box, since the weight comes
            ' from a capture.
            Me.ErrorProvider1.SetError(Btn_Capture, "Rien à valider, faites une capture")
            Btn_Capture.Focus()

            Exit Sub
        End If
        ' Clear removes every error on the provider at once. Example: weight 1250 with an empty
        ' vehicle clears the capture error, then flags ComboVehicule and exits.
        Me.ErrorProvider1.Clear()
        If Me.ComboVehicule.Text = "" Then
            Me.ErrorProvider1.SetError(Me.ComboVehicule, "Veuillez selectionner le Vehicule.")
            Me.ComboVehicule.Focus()
            Exit Sub
        Else
            Me.ErrorProvider1.Clear()
        End If
        If Me.ComboMvt.Text = "" Then
            Me.ErrorProvider1.SetError(Me.ComboMvt, "Veuillez selectionner le Mouvement.")
            Me.ComboMvt.Focus()
            Exit Sub
        Else
            Me.ErrorProvider1.Clear()
        End If
        If Me.ComboCodeCli.Text = "" Then
            Me.ErrorProvider1.SetError(Me.ComboCodeCli, "Veuillez selectionner le code Client.")
            Me.ComboCodeCli.Focus()
            Exit Sub
        Else
            Me.ErrorProvider1.Clear()
        End If
        If Me.ComboClient.Text = "" Then
            Me.ErrorProvider1.SetError(Me.ComboClient, "Veuillez selectionner le Client.")
            Me.ComboClient.Focus()
            Exit Sub
        Else
            Me.ErrorProvider1.Clear()
        End If
        If Me.ComboChauffeur.Text = "" Then
            Me.ErrorProvider1.SetError(Me.ComboChauffeur, "Veuillez selectionner le Chauffeur.")
            Me.ComboChauffeur.Focus()
            Exit Sub
        End If
        If Me.ComboFournisseur.Text = "" Then
            Me.ErrorProvider1.SetError(Me.ComboFournisseur, "Veuillez selectionner le Fournisseur.")
            Me.ComboFournisseur.Focus()
            Exit Sub
        Else
            Me.ErrorProvider1.Clear()
        End If
        If Me.ComboCodeF.Text = "" Then
            Me.ErrorProvider1.SetError(Me.ComboCodeF, "Veuillez selectionner le code Fournisseur.")
            Me.ComboCodeF.Focus()
            Exit Sub
        Else
            Me.ErrorProvider1.Clear()
        End If
        If Me.ComboProduit.Text = "" Then
            Me.ErrorProvider1.SetError(Me.ComboProduit, "Veuillez selectionner le Produit.")
            Me.ComboProduit.Focus()
            Exit Sub
        Else
            Me.ErrorProvider1.Clear()
        End If
        If Me.ComboExportateur.Text = "" Then
            Me.ErrorProvider1.SetError(Me.ComboExportateur, "Veuillez selectionner l'Exportateur.")
            Me.ComboExportateur.Focus()
            Exit Sub
        Else
            Me.ErrorProvider1.Clear()
        End If

    End Sub

    ''' <summary>
    ''' Adds a typed trailer plate to vehicules when it is not already there, then reloads all
    ''' vehicles into the DataSet table named Remorque.
    ''' </summary>
    Private Sub ComboRemorque_Leave(sender As System.Object, e As System.EventArgs) Handles ComboRemorque.Leave
        Dim n As Integer
        Dim Rs As OleDbCommand
        Dim RsChr As OleDbDataReader
        Dim Sql As String = ""
        ' ComboSaved is uppercased while the lookup and insert use the text as typed, so after
        ' reloading the combo shows the uppercase form of what was entered.
        Dim ComboSaved As String = UCase(ComboRemorque.Text)
        Rs = New OleDbCommand("SELECT COUNT(*) AS Nombre FROM vehicules where immatriculation=?", TELLATOR_Cnx)
        Rs.Parameters.AddWithValue("@Immatriculation", ComboRemorque.Text)
        RsChr = Rs.ExecuteReader
        RsChr.Read()
        n = RsChr.Item(0)
        RsChr.Close()
        If (n = 0) And (ComboRemorque.Text <> vbNullString) Then
            MonDA = New OleDbDataAdapter
            Sql = "INSERT INTO vehicules (Immatriculation) VALUES (?)"
            MonDA.InsertCommand = New OleDbCommand(Sql, TELLATOR_Cnx)
            MonDA.InsertCommand.Parameters.AddWithValue("@Immatriculation", ComboRemorque.Text)

            MonDA.InsertCommand.ExecuteNonQuery()
            MonDA = New OleDbDataAdapter("SELECT * FROM Vehicules order by Immatriculation", TELLATOR_Cnx)
            Try
                MonDataSet.Tables("Remorque").Clear()
            Catch ex As Exception
            Finally
                MonDA.Fill(MonDataSet, "Remorque")
            End Try
            ComboRemorque.Text = ComboSaved
        End If
    End Sub

    ''' <summary>
    ''' Adds a typed transporter to Transporteurs when its idTransporteur is unknown; the reload
    ''' fetches only the idTransporteur column into the DataSet table Transporteur.
    ''' </summary>
    Private Sub ComboTransporteur_Leave(sender As Object, e As System.EventArgs) Handles ComboTransporteur.Leave
        Dim n As Integer
        Dim Rs As OleDbCommand
        Dim RsChr As OleDbDataReader
        Dim Sql As String = ""
        Dim ComboSaved As String = UCase(ComboTransporteur.Text)
        Rs = New OleDbCommand("SELECT COUNT(*) AS Nombre FROM Transporteurs where idTransporteur=?", TELLATOR_Cnx)
        Rs.Parameters.AddWithValue("@idTransporteur", ComboTransporteur.Text)
        RsChr = Rs.ExecuteReader
        RsChr.Read()
        n = RsChr.Item(0)
        RsChr.Close()
        If (n = 0) And (ComboTransporteur.Text <> vbNullString) Then
            MonDA = New OleDbDataAdapter
            Sql = "INSERT INTO Transporteurs (idTransporteur) VALUES (?)"
            MonDA.InsertCommand = New OleDbCommand(Sql, TELLATOR_Cnx)
            MonDA.InsertCommand.Parameters.AddWithValue("@idTransporteur", ComboTransporteur.Text)
            MonDA.InsertCommand.ExecuteNonQuery()
            MonDA = New OleDbDataAdapter("SELECT idTransporteur FROM Transporteurs order by idTransporteur ASC", TELLATOR_Cnx)
            Try
                MonDataSet.Tables("Transporteur").Clear()
            Catch ex As Exception
            Finally
                MonDA.Fill(MonDataSet, "Transporteur")
            End Try
            ComboTransporteur.Text = ComboSaved
        End If
    End Sub

    Private Sub ComboTransporteur_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboTransporteur.SelectedIndexChanged

    End Sub


    ''' <summary>
    ''' Same flow as Button2_Click for clients: modal client list in add/modify mode, then reload
    ''' Clients ordered by Code_Client and rebind ComboClient with no selection.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Dim Frm As FrmClientListe
        Frm = New FrmClientListe(FrmClientListe.lstTypeOuverture.AjouterModifier, 0)
        Frm.ShowDialog()

        MonDA = New OleDbDataAdapter("SELECT * FROM Clients   Order by Code_Client", TELLATOR_Cnx)
        Try
            MonDataSet.Tables("Clients").Clear()
        Catch ex As Exception

        Finally
            MonDA.Fill(MonDataSet, "Clients")
        End Try
        ComboClient.Tag = "OQP"
        ComboClient.DataSource = MonDataSet.Tables("Clients")
        ComboClient.ValueMember = "Code_Client"
        ComboClient.DisplayMember = "NomClient"
        ComboClient.Tag = ""
        ComboClient.SelectedItem = Nothing
        ComboClient.Tag = ""

    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click

    End Sub

    Private Sub ComboCodeProduit_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboCodeProduit.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Hands over directly to VersReglement, with no checks in this handler.
    ''' </summary>
    Private Sub btn_VersReglement_Click(sender As System.Object, e As System.EventArgs) Handles btn_VersReglement.Click
        VersReglement()
    End Sub
    Private Sub ComboFournisseur_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboFournisseur.SelectedIndexChanged

    End Sub

    Private Sub TreeView1_AfterSelect(sender As System.Object, e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect

    End Sub

    ''' <summary>
    ''' Looks up the weighing whose ticket number matches the chosen text and stores its rows in the
    ''' DataSet table PeseeN2, cleared first so only this lookup's rows remain.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        MonDA = New OleDbDataAdapter("SELECT codePesee,n_ticket FROM Pesee WHERE n_ticket=?", TELLATOR_Cnx)
        MonDA.SelectCommand.Parameters.AddWithValue("@n_ticket", ComboBox1.Text)
        Try
            MonDataSet.Tables("PeseeN2").Clear()
        Catch ex As Exception

        Finally
            MonDA.Fill(MonDataSet, "PeseeN2")
        End Try
        ' When no weighing has that ticket number, Rows(0) throws, the error is ignored and
        ' TextBox2 keeps its previous text, which is then used for loading.
        Try
            With MonDataSet.Tables("PeseeN2")
                TextBox2.Text = .Rows(0).Item("codepesee").ToString()
            End With
        Catch

        End Try

        ' If spvChargerPesee fails, the buttons stay as they were and no details are loaded. Each
        ' detail load has its own Try, so a missing loading record or a missing cacao or coffee
        ' analysis does not stop the others.
        Try
            spvChargerPesee(TextBox2.Text)
            ' The printed ticket is loaded: it can be corrected, saved and printed again.
            Btn_Enregistrer.Enabled = True
            Btn_Imprimer.Enabled = True
            Btn_Imprimer.Visible = True
            Try
                spvChargerPeseeEmpotage(TextBox2.Text)
            Catch ex As Exception
            End Try
            Try
                spvChargerPeseeAnalyseCacao(TextBox2.Text)
            Catch ex As Exception
            End Try
            Try
                spvChargerPeseeAnalyseCafe(TextBox2.Text)

            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try

    End Sub
#End Region

#Region "Enumeration"
    ''' <summary>
    ''' The members take the values 0 to 3 in declared order, since none is given explicitly.
    ''' </summary>
    Enum lstTypeOuverture
        ModeAjouter
        ModeModifier
        ModeVide
        Consultation
    End Enum
#End Region
End Class
