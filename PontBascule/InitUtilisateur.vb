Imports System.Data.OleDb
Public Class InitUtilisateur
    Dim MonDA As OleDbDataAdapter

    ' MDIPesee enables Label4 and Label6 for an ADMIN status only: creating an account and
    ' recovering a password are the administrator's; Label5, one's own account, is everyone's.
    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Panel1.Visible = True
    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click
        Dim F As New ModifUtilisateur
        F.ShowDialog()
    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click
        Dim F As New PoseQuestion
        F.ShowDialog()
    End Sub

#Region "Création d'un compte"
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' PoseQuestion looks the name and the answer up in capitals, so they are stored so.
        TextBox1.Text = UCase(TextBox1.Text)
        TextBox4.Text = UCase(TextBox4.Text)
        If TextBox1.Text <> "" And TextBox2.Text <> "" Then
            Try
                ' Open throws if the connection is already open; the error is ignored.
                TELLATOR_Cnx.Open()
            Catch ex As Exception
            End Try
            MonDA = New OleDbDataAdapter
            MonDA.InsertCommand = New OleDbCommand("INSERT INTO `USER` (nomut, motpasse, question, reponse, legroupe) VALUES (?, ?, ?, ?, ?)", TELLATOR_Cnx)
            MonDA.InsertCommand.Parameters.AddWithValue("@nomut", TextBox1.Text)
            MonDA.InsertCommand.Parameters.AddWithValue("@motpasse", TextBox2.Text)
            MonDA.InsertCommand.Parameters.AddWithValue("@question", TextBox3.Text)
            MonDA.InsertCommand.Parameters.AddWithValue("@reponse", TextBox4.Text)
            MonDA.InsertCommand.Parameters.AddWithValue("@legroupe", ComboBox1.Text)
            Try
                MonDA.InsertCommand.ExecuteNonQuery()
                MsgBox("Le compte " & TextBox1.Text & " est créé", MsgBoxStyle.Information, "Nouvel utilisateur")
            Catch ex As Exception
                MessageBox.Show(ex.Message, ex.Source, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            MsgBox("Vous avez mal renseigné les champs", MsgBoxStyle.Critical, "Nouvel utilisateur")
        End If
    End Sub
#End Region

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
