' Saves a weighing from the form and then either prints it or returns the form to the waiting
' list. The save button's handler checks that product, packaging, tare and vehicle are filled in.
' It creates a weighing number when the ticket box is empty, then writes the main record and a
' product-specific analysis, and ends with the loading record. EnregistrementAnalysesCacao writes
' the analysis fields one by one into PeseeAnalyseCacao, through the shared connection SAIGIC_Cnx
' and the shared adapter field MonDA. The handler's next step depends on the button caption:
' "IMPRIMER" saves again and prints, and any other caption reloads the waiting list.
Imports System.Data.OleDb

Partial Public Class FrmPesee
    Inherits System.Windows.Forms.Form

    '------------------------------------------- -------------------------------------------
    Private Sub Btn_Enregistrer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Enregistrer.Click
        ' The checks run in a fixed order: product, packaging, then tare. The first empty combo
        ' gets the error icon and focus, and the handler exits before anything is written, so
        ' later fields are not checked yet.
        If ComboProduit.Text = "" Then
            ErrorProvider1.SetError(Me.ComboProduit, "Veuillez selectionner le Produit.")
            Me.ComboProduit.Focus()
            Exit Sub
        Else
            ' Clearing after each passed check removes the icon left by an earlier failed attempt,
            ' so only the field that currently blocks the save is marked.
            ErrorProvider1.Clear()
        End If
        If ComboEmball.Text = "" Then
            ErrorProvider1.SetError(Me.ComboEmball, "Veuillez selectionner un Emballage.")
            Me.ComboEmball.Focus()
            Exit Sub
        Else
            ErrorProvider1.Clear()
        End If
        If ComboPem.Text = "" Then
            ErrorProvider1.SetError(Me.ComboPem, "Veuillez selectionner la tare.")
            Me.ComboPem.Focus()
            Exit Sub
        Else
            ErrorProvider1.Clear()
        End If
        ' Len of Nothing is 0, so this also stops the save when no vehicle is selected at all. The
        ' message box is used here instead of the error provider.
        If Len(Me.ComboVehicule.SelectedValue) = 0 Then
            MsgBox("Pas de vehicule", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' An empty ticket box means a new weighing. A number is drawn from fpbNouveauNumero and
        ' shown before Creer_Pesee and Enregistrement run, so both see the new ticket number.
        If TextBoxTicket.Text = "" Then
            TextBoxTicket.Text = fpbNouveauNumero("Pesee", 1)
            Creer_Pesee()
        End If
        Enregistrement()
        ' Product matching is an exact, case-sensitive comparison with the combo text. A product
        ' spelled differently in the list gets no analysis written.
        If ComboProduit.Text = "NOIX DE CAJOUX" Or ComboProduit.Text = "TOURTO DE PALMISTE" Or ComboProduit.Text = "HEVEA" Or ComboProduit.Text = "NOIX DE CAJOU EXPORT" Then
            EnregistrementAnalysesCacao()
        End If
        ' Only this product name goes to EnregistrementAnalyseCafe. The print path below does not
        ' call it again.
        If ComboProduit.Text = "CAFE BROUSSE" Then
            EnregistrementAnalyseCafe()
        End If
        ' The loading record is written for every product, after the analysis, and before the
        ' confirmation message.
        EnregistrementEmpotage()
        MsgBox("Enregistrement  EXPORT effectue avec succes", MsgBoxStyle.Information)
        ' The button caption is the only thing that separates the final, printing save from an
        ' intermediate save.
        If Btn_Enregistrer.Text = "IMPRIMER" Then
            Enregistrement()
            ' The weighing is finished: its weighbridge entry is recorded.
            EnrgEntreePB()
            ' The same products as above get their analysis written again.
            If ComboProduit.Text = "NOIX DE CAJOUX" Or ComboProduit.Text = "HEVEA" Or ComboProduit.Text = "NOIX DE CAJOU EXPORT" Or ComboProduit.Text = "TOURTO DE PALMISTE" Then
                EnregistrementAnalysesCacao()
            End If
            EnregistrementEmpotage()
            MsgBox("Enregistrement effectué avec succes", MsgBoxStyle.Information)

            ' Calls the print handler directly with the print button as sender, so printing
            ' follows the same code as a click on that button.
            Btn_Imprimer_Click(Btn_Imprimer, e)
        Else
            ' A non-printing save reloads the waiting list. The counter box then shows the number
            ' of child nodes under the tree node whose key is "Attente", so that node must exist
            ' after the reload.
            spvChargerListeAttente()
            TextBox1.Text = TreeView1.Nodes.Item("Attente").Nodes.Count
            ' Clears the entry fields so that the next vehicle starts from an empty form.
            InitialiseSaisie2()

        End If

    End Sub
    '------------------------------------------- -------------------------------------------
    Private Sub EnregistrementAnalysesCacao()
        ' Writes each filled-in analysis field of the form into the existing PeseeAnalyseCacao row
        ' for the weighing in TextBoxPesee. It only runs UPDATEs, so if no row has that codepesee,
        ' each statement affects zero rows and nothing is stored.
        Dim strsql As String
        strsql = ""
        ' A new adapter replaces the shared MonDA on each call. It only serves as a holder for
        ' UpdateCommand, which is replaced again for each field.
        MonDA = New OleDb.OleDbDataAdapter
        ' Each field has its own UPDATE that runs only when its box is non-empty and a weighing
        ' code is present. Blank boxes therefore keep the values already stored. For example, with
        ' only humidity set to 7.5 and weighing 12, a single statement sets humidite to "7.5" for
        ' codepesee 12.
        If Len(TextBoxDateAnalyse.Text) <> 0 And TextBoxPesee.Text <> "" Then
            ' OleDb binds "?" markers by position, not by name. The value must be added before the
            ' weighing code for every statement, whatever names the parameters carry.
            strsql = "UPDATE PeseeAnalyseCacao SET DateAnalyse=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(strsql, SAIGIC_Cnx)
            ' Values are passed as the raw box text, so any conversion to the column's type, such
            ' as a date here, is left to the provider.
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxDateAnalyse.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            ' ExecuteNonQuery needs SAIGIC_Cnx to be open already. If one statement throws, the
            ' fields before it stay written and the rest are skipped.
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        If Len(TextBoxNumeroAnalyse.Text) <> 0 And TextBoxPesee.Text <> "" Then
            strsql = "UPDATE PeseeAnalyseCacao SET NumeroAnalyse=? WHERE codepesee =?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(strsql, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxNumeroAnalyse.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        If Len(TextBoxEchantillon.Text) <> 0 And TextBoxPesee.Text <> "" Then
            strsql = "UPDATE PeseeAnalyseCacao SET CodeEchantillon=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(strsql, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxEchantillon.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        If Len(TextBoxHumidite.Text) <> 0 And TextBoxPesee.Text <> "" Then
            strsql = "UPDATE PeseeAnalyseCacao SET humidite=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(strsql, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxHumidite.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        If Len(TextBoxGermees.Text) <> 0 And TextBoxPesee.Text <> "" Then
            strsql = "UPDATE PeseeAnalyseCacao SET Germees=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(strsql, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxGermees.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        ' Combo boxes are read through Text, so a typed value is saved even when it is not in the
        ' list.
        If Len(ComboGrade.Text) <> 0 And TextBoxPesee.Text <> "" Then
            strsql = "UPDATE PeseeAnalyseCacao SET Grade=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(strsql, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", ComboGrade.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        If Len(TextBoxGrainnage.Text) <> 0 And TextBoxPesee.Text <> "" Then
            strsql = "UPDATE PeseeAnalyseCacao SET Grainnage=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(strsql, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxGrainnage.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        If Len(TextBoxMatEtrang.Text) <> 0 And TextBoxPesee.Text <> "" Then
            strsql = "UPDATE PeseeAnalyseCacao SET Mat_Etrangeres=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(strsql, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxMatEtrang.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        If Len(TextBoxMitees.Text) <> 0 And TextBoxPesee.Text <> "" Then
            strsql = "UPDATE PeseeAnalyseCacao SET Mitees=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(strsql, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxMitees.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        If Len(TextBoxBrisures.Text) <> 0 And TextBoxPesee.Text <> "" Then
            strsql = "UPDATE PeseeAnalyseCacao SET Brisures=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(strsql, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxBrisures.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        If Len(TextBoxMoisies.Text) <> 0 And TextBoxPesee.Text <> "" Then
            strsql = "UPDATE PeseeAnalyseCacao SET Moisies=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(strsql, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxMoisies.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        If Len(TextBoxArdoises.Text) <> 0 And TextBoxPesee.Text <> "" Then
            strsql = "UPDATE PeseeAnalyseCacao SET Ardoises=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(strsql, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxArdoises.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        ' Conformity and acceptance follow the same rule: an empty combo leaves the stored value
        ' unchanged.
        If Len(ComboConformite.Text) <> 0 And TextBoxPesee.Text <> "" Then
            strsql = "UPDATE PeseeAnalyseCacao SET Conformite=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(strsql, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", ComboConformite.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        If Len(ComboAcceptation.Text) <> 0 And TextBoxPesee.Text <> "" Then
            strsql = "UPDATE PeseeAnalyseCacao SET Acceptation=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(strsql, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", ComboAcceptation.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        ' The quality-control box writes to the CCQ column, whose name differs from the control's
        ' name.
        If Len(TextBoxControle.Text) <> 0 And TextBoxPesee.Text <> "" Then
            strsql = "UPDATE PeseeAnalyseCacao SET CCQ=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(strsql, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxControle.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        If Len(TextBoxDefectueux.Text) <> 0 And TextBoxPesee.Text <> "" Then
            strsql = "UPDATE PeseeAnalyseCacao SET Defectueux=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(strsql, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxDefectueux.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        If Len(TextBoxPlates.Text) <> 0 And TextBoxPesee.Text <> "" Then
            strsql = "UPDATE PeseeAnalyseCacao SET Plates=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(strsql, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxPlates.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        If Len(TextBoxViolettes.Text) <> 0 And TextBoxPesee.Text <> "" Then
            strsql = "UPDATE PeseeAnalyseCacao SET Violettes=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(strsql, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxViolettes.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If
        ' Refaction is the last field written. After this the method returns with no result and no
        ' count of updated rows.
        If Len(TextBoxRefaction.Text) <> 0 And TextBoxPesee.Text <> "" Then
            strsql = "UPDATE PeseeAnalyseCacao SET Refaction=? WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(strsql, SAIGIC_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@valeur", TextBoxRefaction.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", Me.TextBoxPesee.Text)
            MonDA.UpdateCommand.ExecuteNonQuery()
        End If

    End Sub


End Class
