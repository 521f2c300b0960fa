' Handles the save button of the administrative weighing form. It checks the product, packaging
' and vehicle choices, and creates a weighing with a fresh ticket number when none is shown. It
' then runs the common save, followed by a product-specific save chosen by the exact product name.
' Last, it refreshes the waiting list and resets the entry fields. For raw cocoa, each analysis
' value typed on the form is written, one column per statement, into the PeseeAnalyseCacao row
' whose codepesee equals TextBoxPesee. All database work here goes through the shared TELLATOR_Cnx
' connection and the MonDA adapter field.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Imports CrystalDecisions.ReportSource

Partial Public Class FrmPeseeAdmin
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Steps run in a fixed order: validation, optional weighing creation, common save,
    ''' product-specific save, list refresh, then form reset. Any failed check exits before anything
    ''' is written.
    ''' </summary>
    Private Sub Btn_Enregistrer_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Enregistrer.Click

        If ComboProduit.Text = "" Then
            ' ErrorProvider1.Clear removes every error mark, so when product and packaging are
            ' both empty, only the product is flagged until it is filled in.
            ErrorProvider1.SetError(ComboProduit, "Veuillez selectionner le Produit.")
            ComboProduit.Focus()
            Exit Sub
        Else
            ErrorProvider1.Clear()
        End If
        If ComboEmball.Text = "" Then
            ErrorProvider1.SetError(ComboEmball, "Veuillez selectionner un Emballage.")
            ComboEmball.Focus()
            Exit Sub
        Else
            ErrorProvider1.Clear()
        End If

        ' In printing mode the click only prints. Product and packaging are checked before this
        ' point, so a reprint still needs both, but not a vehicle.
        If Btn_Enregistrer.Text = "IMPRIMER" Then
            Btn_Imprimer_Click(Btn_Imprimer, e)
            Exit Sub
        End If
        ' Len gives 0 both when nothing is selected (Nothing) and when the selected value is
        ' empty, so either case stops the save.
        If Len(ComboVehicule.SelectedValue) = 0 Then
            MsgBox("Pas de vehicule", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' An empty ticket means a new weighing. The number is drawn and placed in TextBoxTicket
        ' before Creer_Pesee runs. A ticket already shown skips creation entirely.
        If TextBoxTicket.Text = "" Then
            TextBoxTicket.Text = fpbNouveauNumero("Pesee", 1)
            Creer_Pesee()
        End If

        ' Enregistrement runs for every product. The comparisons below match the exact text, case
        ' and spacing included, so a product with any other name gets only this common save and no
        ' success message.
        Enregistrement()
        If ComboProduit.Text = "CACAO BROUSSE" Then
            EnregistrementAnalysesCacao()
            MsgBox("Enregistrement CACAO effectue avec succes", MsgBoxStyle.Information)
        End If

        If ComboProduit.Text = "CAFE BROUSSE" Then
            EnregistrementAnalyseCafe()
            MsgBox("Enregistrement CAFE effectue avec succes", MsgBoxStyle.Information)
        End If

        ' Either export name leads to the same empotage save and message.
        If ComboProduit.Text = "CACAO EXPORT" Or ComboProduit.Text = "CAFE EXPORT" Then
            EnregistrementEmpotage()
            MsgBox("Enregistrement  EXPORT effectue avec succes", MsgBoxStyle.Information)
        End If

        spvChargerListeAttente()

        ' Counts the child nodes under the "Attente" key, so it must follow the reload above to
        ' show the refreshed total.
        TextBox1.Text = TreeView1.Nodes("Attente").Nodes.Count

        ' Reset comes last because every save step above still reads values from the form's
        ' controls.
        InitialiseSaisie2()

    End Sub

    ''' <summary>
    ''' Only updates, never inserts: if no PeseeAnalyseCacao row has this codepesee, each statement
    ''' changes zero rows and raises no error. An empty field leaves its column untouched, so a
    ''' stored value can't be cleared from here.
    ''' </summary>
    Private Sub EnregistrementAnalysesCacao()
        Dim MaChaine As String = ""

        ' A fresh adapter on each call. Only its UpdateCommand slot is used, and it is replaced by
        ' a new command for every column written.
        MonDA = New OleDbDataAdapter

        ' Every block has the same guard: a non-empty value and a non-empty weighing code. With
        ' TextBoxPesee empty, the whole method writes nothing.
        If Len(TextBoxDateAnalyse.Text) <> 0 And TextBoxPesee.Text <> "" Then
            MaChaine = "UPDATE PeseeAnalyseCacao SET DateAnalyse=? WHERE codepesee = ?"
            ' ExecuteNonQuery needs TELLATOR_Cnx to be open already. This method never opens or
            ' closes it.
            MonDA.UpdateCommand = New OleDbCommand(MaChaine, TELLATOR_Cnx)
            ' OleDb binds "?" markers by position, not by name, so the value must be added before
            ' the weighing code in every block.
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxDateAnalyse.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        If Len(TextBoxNumeroAnalyse.Text) <> 0 And TextBoxPesee.Text <> "" Then
            MaChaine = "UPDATE PeseeAnalyseCacao SET NumeroAnalyse=? WHERE codepesee =?"
            MonDA.UpdateCommand = New OleDbCommand(MaChaine, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxNumeroAnalyse.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        If Len(TextBoxEchantillon.Text) <> 0 And TextBoxPesee.Text <> "" Then
            MaChaine = "UPDATE PeseeAnalyseCacao SET CodeEchantillon=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(MaChaine, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxEchantillon.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        ' Example: TextBoxPesee "125", TextBoxHumidite "7.5" and every other field empty gives
        ' exactly one statement, setting humidite to "7.5" where codepesee is "125".
        If Len(TextBoxHumidite.Text) <> 0 And TextBoxPesee.Text <> "" Then
            MaChaine = "UPDATE PeseeAnalyseCacao SET humidite=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(MaChaine, TELLATOR_Cnx)
            ' Values are passed as form text. Conversion to each column's type is left to the
            ' provider and database.
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxHumidite.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        If Len(TextBoxGermees.Text) <> 0 And TextBoxPesee.Text <> "" Then
            MaChaine = "UPDATE PeseeAnalyseCacao SET Germees=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(MaChaine, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxGermees.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()

        End If
        If Len(ComboGrade.Text) <> 0 And TextBoxPesee.Text <> "" Then
            MaChaine = "UPDATE PeseeAnalyseCacao SET Grade=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(MaChaine, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", ComboGrade.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        If Len(TextBoxGrainnage.Text) <> 0 And TextBoxPesee.Text <> "" Then
            MaChaine = "UPDATE PeseeAnalyseCacao SET Grainnage=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(MaChaine, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxGrainnage.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        ' TextBoxMatEtrang feeds the column Mat_Etrangeres.
        If Len(TextBoxMatEtrang.Text) <> 0 And TextBoxPesee.Text <> "" Then
            MaChaine = "UPDATE PeseeAnalyseCacao SET Mat_Etrangeres=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(MaChaine, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxMatEtrang.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        If Len(TextBoxMitees.Text) <> 0 And TextBoxPesee.Text <> "" Then
            MaChaine = "UPDATE PeseeAnalyseCacao SET Mitees=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(MaChaine, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxMitees.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        If Len(TextBoxBrisures.Text) <> 0 And TextBoxPesee.Text <> "" Then
            MaChaine = "UPDATE PeseeAnalyseCacao SET Brisures=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(MaChaine, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxBrisures.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        If Len(TextBoxMoisies.Text) <> 0 And TextBoxPesee.Text <> "" Then
            MaChaine = "UPDATE PeseeAnalyseCacao SET Moisies=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(MaChaine, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxMoisies.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        If Len(TextBoxArdoises.Text) <> 0 And TextBoxPesee.Text <> "" Then
            MaChaine = "UPDATE PeseeAnalyseCacao SET Ardoises=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(MaChaine, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxArdoises.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        ' Combo values (grade, conformity, acceptance) are saved from their displayed Text, not a
        ' SelectedValue.
        If Len(ComboConformite.Text) <> 0 And TextBoxPesee.Text <> "" Then
            MaChaine = "UPDATE PeseeAnalyseCacao SET Conformite=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(MaChaine, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", ComboConformite.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        If Len(ComboAcceptation.Text) <> 0 And TextBoxPesee.Text <> "" Then
            MaChaine = "UPDATE PeseeAnalyseCacao SET Acceptation=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(MaChaine, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", ComboAcceptation.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        ' TextBoxControle feeds the column CCQ.
        If Len(TextBoxControle.Text) <> 0 And TextBoxPesee.Text <> "" Then
            MaChaine = "UPDATE PeseeAnalyseCacao SET CCQ=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(MaChaine, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxControle.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        If Len(TextBoxDefectueux.Text) <> 0 And TextBoxPesee.Text <> "" Then
            MaChaine = "UPDATE PeseeAnalyseCacao SET Defectueux=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(MaChaine, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxDefectueux.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        If Len(TextBoxPlates.Text) <> 0 And TextBoxPesee.Text <> "" Then
            MaChaine = "UPDATE PeseeAnalyseCacao SET Plates=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(MaChaine, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxPlates.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        If Len(TextBoxViolettes.Text) <> 0 And TextBoxPesee.Text <> "" Then
            MaChaine = "UPDATE PeseeAnalyseCacao SET Violettes=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(MaChaine, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxViolettes.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        ' Each block runs as its own statement with no shared transaction. If one throws, the
        ' columns already written stay saved and the later ones are skipped.
        If Len(TextBoxRefaction.Text) <> 0 And TextBoxPesee.Text <> "" Then
            MaChaine = "UPDATE PeseeAnalyseCacao SET Refaction=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDbCommand(MaChaine, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxRefaction.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

    End Sub
End Class
