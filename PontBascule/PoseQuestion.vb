Imports System.Data.OleDb
''' <summary>
''' Recovers a user's password in two steps against the `user` table. The first button looks up the
''' upper-cased user name and shows that row's question. The second button checks the name plus the
''' upper-cased answer and shows the stored password in a message box. Both handlers reuse one
''' adapter field and one DataSet, refilling its "hkf" table on each click. Two timers animate the
''' form height in 3-pixel steps: Timer1 grows it, and Timer2 shrinks it back after a failure or
''' once the password is shown.
''' </summary>
Public Class PoseQuestion
    Dim MonDA As OleDbDataAdapter
    Dim MonDataSet As New DataSet

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        TextBox1.Text = UCase(TextBox1.Text)

        If TextBox1.Text <> "" Then
            ' The query uses a positional ? placeholder, so OleDb binds the value by order, not by
            ' the "@nomut" name.
            MonDA = New OleDbDataAdapter("SELECT * FROM `user` where nomut=?", TELLATOR_Cnx)
            MonDA.SelectCommand.Parameters.AddWithValue("@nomut", TextBox1.Text)
            Try
                ' On the first click the "hkf" table does not exist yet, so Clear throws; the
                ' empty Catch swallows that and Finally still fills the table.
                MonDataSet.Tables("hkf").Clear()
            Catch ex As Exception

            Finally
                MonDA.Fill(MonDataSet, "hkf")
            End Try
            Dim List As DataTable
            ' Tables(0) is "hkf", the only table this form ever fills into the DataSet.
            If MonDataSet.Tables(0).Rows.Count = 0 Then
                MsgBox("Vous n'avez pas indiqué la bonne reponse!", MsgBoxStyle.Critical, "Question secréte")
                Timer2.Interval = 10
                Timer2.Start()
                TextBox2.Text = ""
            Else
                List = MonDataSet.Tables("hkf")
                ' Only an exact string match with the stored nomut starts the grow animation.
                If TextBox1.Text = List.Rows(0).Item("nomut") Then
                    Label3.Text = "Votre Question: " & List.Rows(0).Item("Question")
                    Timer1.Interval = 10
                    Timer1.Start()
                End If
                List = Nothing
            End If
        Else
            MsgBox("Vous n'avez pas indiqué le nom de l'utilisateur!", MsgBoxStyle.Critical, "Question secréte")
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        TextBox2.Text = UCase(TextBox2.Text)

        If TextBox2.Text <> "" Then
            MonDA = New OleDbDataAdapter("SELECT * FROM `user` where nomut=? and reponse=?", TELLATOR_Cnx)
            ' The name is read again from TextBox1, so editing it after step one checks the answer
            ' against the new name.
            MonDA.SelectCommand.Parameters.AddWithValue("@nomut", UCase(TextBox1.Text))
            MonDA.SelectCommand.Parameters.AddWithValue("@reponse", TextBox2.Text)
            Try
                MonDataSet.Tables("hkf").Clear()
            Catch ex As Exception

            Finally
                MonDA.Fill(MonDataSet, "hkf")
            End Try
            Dim List As DataTable
            If MonDataSet.Tables(0).Rows.Count = 0 Then
                MsgBox("Vous n'avez pas indiqué la bonne reponse!", MsgBoxStyle.Critical, "Question secréte")
                Timer2.Interval = 10
                Timer2.Start()
                TextBox2.Text = ""
            Else
                List = MonDataSet.Tables("hkf")
                If TextBox2.Text = List.Rows(0).Item("reponse") Then
                    MsgBox("Votre Mot de Passe: " & List.Rows(0).Item("motpasse"))
                    TextBox2.Text = ""
                    Timer2.Interval = 10
                    Timer2.Start()
                End If
                List = Nothing
            End If
        Else
            MsgBox("Vous n'avez pas indiqué la bonne reponse!", MsgBoxStyle.Critical, "Question secréte")
            TextBox2.Text = ""
            Timer2.Interval = 10
            Timer2.Start()
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Starting from 150, the form reaches 252 after 34 ticks, and Timer1 stops there.
        Me.Height += 3
        If Me.Height > 250 Then
            Timer1.Stop()
        End If
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' Starting from 252, the form reaches 147 after 35 ticks; starting from 150, it stops
        ' after one tick.
        Me.Height -= 3
        If Me.Height < 150 Then
            Timer2.Stop()
        End If
    End Sub

    Private Sub PoseQuestion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Height = 150
    End Sub
End Class
