Imports System.Data.OleDb
''' <summary>
''' Ce que partagent les listes des PARAMETRES (FrmFournisseurListe, FrmClientListe,
''' FrmProduitListe, FrmEmballageListe) : chacune donne sa table, la clé de la ligne à modifier
''' et les deux colonnes saisies dans TextBox1 et TextBox2.
''' </summary>
Public Class FrmListe
    ' The callers open every list in this one mode: rows are added and modified.
    Public Enum lstTypeOuverture
        AjouterModifier
    End Enum

    Dim MonDA As OleDbDataAdapter
    Dim Table As String
    Dim Cle As String
    Dim Colonnes() As String
    Dim MessagesVides() As String

    Protected Sub New(ByVal bvlTable As String, ByVal bvlCle As String, ByVal bvlColonnes() As String, ByVal bvlMessagesVides() As String)
        InitializeComponent()
        Table = bvlTable
        Cle = bvlCle
        Colonnes = bvlColonnes
        MessagesVides = bvlMessagesVides
    End Sub

#Region "Affiche la table"
    Private Sub spvAfficherListe()
        MonDA = New OleDbDataAdapter("SELECT * FROM `" & Table & "` ORDER BY " & Colonnes(0), TELLATOR_Cnx)
        Dim Liste As New DataTable
        MonDA.Fill(Liste)
        DataGridView1.DataSource = Liste
    End Sub

    Private Sub FrmListe_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' As in Entete: Open throws when the connection is already open, and loading goes on.
            TELLATOR_Cnx.Open()
        Catch
        End Try
        spvAfficherListe()
    End Sub

    ' The chosen row is shown in the text boxes, to be modified.
    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        Dim Ligne As DataRowView = DataGridView1.CurrentRow.DataBoundItem
        TextBox1.Text = Ligne(Colonnes(0)).ToString
        TextBox2.Text = Ligne(Colonnes(1)).ToString
    End Sub
#End Region

#Region "Enregistrement"
    Private Sub btAjouter_Click(sender As Object, e As EventArgs) Handles btAjouter.Click
        Try
            If Not ValideSaisies() Then Exit Sub
            MonDA.InsertCommand = New OleDbCommand("INSERT INTO `" & Table & "` (" & Colonnes(0) & "," & Colonnes(1) & ") VALUES (?, ?)", TELLATOR_Cnx)
            MonDA.InsertCommand.Parameters.AddWithValue("?", TextBox1.Text)
            MonDA.InsertCommand.Parameters.AddWithValue("?", TextBox2.Text)
            MonDA.InsertCommand.ExecuteNonQuery()
            spvAfficherListe()
        Catch ex As Exception
            MessageBox.Show(ex.Message, ex.Source, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ' The row chosen in the list is the one modified, found by its key as it was loaded.
    Private Sub btModifier_Click(sender As Object, e As EventArgs) Handles btModifier.Click
        Try
            If DataGridView1.CurrentRow Is Nothing Then Exit Sub
            If Not ValideSaisies() Then Exit Sub
            Dim Ligne As DataRowView = DataGridView1.CurrentRow.DataBoundItem
            MonDA.UpdateCommand = New OleDbCommand("UPDATE `" & Table & "` SET " & Colonnes(0) & "=?, " & Colonnes(1) & "=? WHERE " & Cle & "=?", TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBox1.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBox2.Text)
            MonDA.UpdateCommand.Parameters.AddWithValue("?", Ligne(Cle))
            MonDA.UpdateCommand.ExecuteNonQuery()
            spvAfficherListe()
        Catch ex As Exception
            MessageBox.Show(ex.Message, ex.Source, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#Region "Fonction Validation des saisies"
    ' Both fields are required, refused as in Entete.
    Private Function ValideSaisies() As Boolean
        ValideSaisies = True
        ErrorProvider1.Clear()
        If TextBox1.Text = "" Then
            ErrorProvider1.SetError(TextBox1, MessagesVides(0))
            TextBox1.Focus()
            ValideSaisies = False
        End If
        If TextBox2.Text = "" Then
            ErrorProvider1.SetError(TextBox2, MessagesVides(1))
            TextBox2.Focus()
            ValideSaisies = False
        End If
    End Function
#End Region

End Class
