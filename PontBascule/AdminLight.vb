Imports System.Data
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.PowerPacks 'pour dessinerun rectange

Public Class AdminLight
    Dim MonDA As OleDb.OleDbDataAdapter
    Dim MonDataSet As New DataSet
    Dim MaxEnreg As Integer
    Dim i As Integer = 0
    Private Sub AdminLight_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Pesee WHERE imprime =true And N_Ticket is not null", TELLATOR_Cnx)
        Try
            MonDataSet.Tables("Pesée").Clear()
        Catch ex As Exception
        Finally
            'Erreur soulevée si la table n'existe pas!
        End Try
        MonDA.Fill(MonDataSet, "Pesée")
        ' The lowercase name still finds "Pesée", since DataSet table lookup ignores case when
        ' only one table matches.
        ComboBox1.DataSource = MonDataSet.Tables("pesée")
        ComboBox1.ValueMember = "codepesee"
        ComboBox1.DisplayMember = "N_Ticket"
        ComboBox1.Tag = ""

        ' Clears the selection made by binding, so no ticket is picked until the user chooses one.
        ComboBox1.SelectedItem = Nothing
        ComboBox1.Tag = ""

        MaxEnreg = MonDataSet.Tables("Pesée").Rows.Count
        If MaxEnreg <> 0 Then
            ' Index of the last row of the printed tickets; it is only valid in the Pesée table,
            ' since PeseeN2 may hold other rows in a different order. The row is taken once:
            ' showing its number reloads it through spvChargerReedition, which sets i to 0.
            i = MaxEnreg - 1
            MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Pesee where N_Ticket is not null", TELLATOR_Cnx)
            Try
                MonDataSet.Tables("PeseeN2").Clear()
            Catch ex As Exception
            Finally
                'Erreur soulevée si la table n'existe pas!
                MonDA.Fill(MonDataSet, "PeseeN2")
            End Try
            With MonDataSet.Tables("Pesée").Rows(i)
                ComboBox1.Text = .Item("N_Ticket") 'Utilisez la bonne casse pour le nom du champ!
                TextBox6.Text = .Item("codepesee")

            End With
        Else
            MsgBox("Aucun ticket à réediter")
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Setting DataSource in the load handler raises this event while MaxEnreg is still 0, so
        ' this guard skips loading until the row count is known.
        If MaxEnreg <> 0 Then
            Try
                Call spvChargerReedition()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, "DALVENIX")
            End Try
        End If
    End Sub
    Private Sub spvChargerReedition()
        ' OLE DB binds ? placeholders by position; the parameter name is ignored.
        Dim Cmd As New OleDb.OleDbCommand("SELECT * FROM Pesee WHERE N_Ticket=?", TELLATOR_Cnx)
        Cmd.Parameters.AddWithValue("@N_Ticket", ComboBox1.Text)
        MonDA = New OleDb.OleDbDataAdapter(Cmd)
        Try
            MonDataSet.Tables("PeseeN2").Clear()
        Catch ex As Exception
        Finally
            'Erreur soulevée si la table n'existe pas!
            MonDA.Fill(MonDataSet, "PeseeN2")
        End Try
        If MonDataSet.Tables("PeseeN2").Rows.Count <> 0 Then
            i = 0
            With MonDataSet.Tables("PeseeN2")
                ComboBox1.Text = .Rows(i)("N_Ticket") 'Utilisez la bonne casse pour le nom du champ!
                TextBox6.Text = .Rows(i)("codepesee")
            End With
        End If

    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim Msg, SQL As String
        Dim Response As Integer
        Msg = " Voulez Vous DEVALIDER ce TICKET?"
        Response = MsgBox(Msg, vbYesNo, "DALVENIX")
        If Response = vbYes Then
            SQL = "UPDATE Pesee SET  imprime='" & "0" & "' WHERE codepesee = ?"
            MonDA.UpdateCommand = New OleDb.OleDbCommand(SQL, TELLATOR_Cnx)
            MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBox6.Text)
            ' Fill opens and closes a closed connection by itself, but ExecuteNonQuery does not,
            ' so TELLATOR_Cnx must already be open here.
            MonDA.UpdateCommand.ExecuteNonQuery()
        Else
            MsgBox("OPERATION ANNULEE", MsgBoxStyle.OkOnly, "DALVENIX")
        End If


    End Sub

End Class
