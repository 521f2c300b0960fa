Imports System.Data.OleDb
Public Class FrmReglement
    Dim MonDA As OleDbDataAdapter
    Dim MonDataSet As New DataSet

#Region "Chargement des tickets imprimés"
    Private Sub FrmReglement_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Open throws if the connection is already open; the error is ignored.
            TELLATOR_Cnx.Open()
        Catch
        End Try
        ' Only a printed ticket, that is a finished weighing, is paid.
        MonDA = New OleDbDataAdapter("SELECT codepesee, N_Ticket, PNA2, PrixduJour FROM Pesee WHERE imprime =true And N_Ticket is not null", TELLATOR_Cnx)
        Try
            MonDataSet.Tables("Pesée").Clear()
        Catch ex As Exception
        End Try
        MonDA.Fill(MonDataSet, "Pesée")
        ComboBox1.DataSource = MonDataSet.Tables("Pesée")
        ComboBox1.ValueMember = "codepesee"
        ComboBox1.DisplayMember = "N_Ticket"
        ' No ticket is picked until the user chooses one.
        ComboBox1.SelectedItem = Nothing
    End Sub
#End Region

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.SelectedIndex <> -1 Then
            TextBoxPNA.Text = CType(ComboBox1.SelectedItem, DataRowView)("PNA2").ToString
            TextBoxPrix.Text = CType(ComboBox1.SelectedItem, DataRowView)("PrixduJour").ToString
        End If
    End Sub

    ' The amount paid is the accepted net weight times the price of the day.
    Private Sub TextBoxPrix_TextChanged(sender As Object, e As EventArgs) Handles TextBoxPrix.TextChanged, TextBoxPNA.TextChanged
        If IsNumeric(TextBoxPNA.Text) And IsNumeric(TextBoxPrix.Text) Then
            TextBoxMontant.Text = CDbl(TextBoxPNA.Text) * CDbl(TextBoxPrix.Text)
        Else
            TextBoxMontant.Text = ""
        End If
    End Sub

#Region "Enregistrement du règlement"
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If ComboBox1.SelectedIndex = -1 Or TextBoxMontant.Text = "" Then
            MsgBox("Choisissez un ticket et saisissez le prix du jour!", MsgBoxStyle.Critical, "Règlement")
            Exit Sub
        End If
        Dim SQL As String = "UPDATE Pesee SET PrixduJour=?, MontantPaye=? WHERE codepesee = ?"
        MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
        MonDA.UpdateCommand.Parameters.AddWithValue("@PrixduJour", CDbl(TextBoxPrix.Text))
        MonDA.UpdateCommand.Parameters.AddWithValue("@MontantPaye", CDbl(TextBoxMontant.Text))
        MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", ComboBox1.SelectedValue)
        MonDA.UpdateCommand.ExecuteNonQuery()
        MsgBox("Règlement enregistré", MsgBoxStyle.Information, "Règlement")
        ' The list is read again, so that a ticket chosen anew shows what was stored.
        FrmReglement_Load(sender, e)
    End Sub
#End Region

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
