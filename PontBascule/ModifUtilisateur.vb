Imports System.Data.OleDb
Imports System.IO


''' <summary>
''' Lets the current user change their password, change their security question and answer, or
''' delete their account, all checked against the name in TextBox1 and the current password in
''' TextBox2. Each action button runs one parameterised statement on the shared connection
''' TELLATOR_Cnx and uses the affected-row count to decide between the success and the failure
''' message. Button1, Button2 and Button3 choose the mode: they set the title, show only that mode's
''' fields and start Timer1 or Timer2 to widen or narrow the form. The group on the first line of
''' User.ini decides whether the group combo and the delete-mode button are enabled.
''' </summary>
Public Class ModifUtilisateur
    Inherits System.Windows.Forms.Form
    '###################################################################################################################
    '# DECLARATION DES OBJES
    '###################################################################################################################
    Private MonDA As OleDbDataAdapter
    Private MonDataSet As New DataSet
    '###################################################################################################################
    Private Sub ModifUtilisateur_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' 250 is the collapsed width; the mode buttons compare against it to choose between
        ' growing and shrinking.
        Me.Width = 250

        Dim GroupClient As String
        ' User.ini must exist in the startup folder, and only its first line is read; upper-casing
        ' it lets "admin" match "ADMIN".
        Dim MonFich As StreamReader = New StreamReader(Application.StartupPath & "\User.ini")
        Using MonFich
            GroupClient = UCase(MonFich.ReadLine())
        End Using
        ' Button6 writes ComboBox1.Text into legroupe, so a non-admin, whose combo is disabled,
        ' writes back the group read from the file.
        ComboBox1.Text = GroupClient
        If GroupClient = "ADMIN" Then
            ComboBox1.Enabled = True
            Button3.Enabled = True
        Else
            ComboBox1.Enabled = False
            Button3.Enabled = False
        End If


    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim Test As Integer = 0


        ' TextBox5 is the value stored as the new password; TextBox6 is only compared with it as a
        ' confirmation.
        If TextBox5.Text = TextBox6.Text Then
            Dim cmd As String = ""

            Try
                ' Open errors are ignored so that a later click on an already open connection,
                ' which makes Open throw, still reaches the command; a real connection failure
                ' surfaces from ExecuteNonQuery below.
                TELLATOR_Cnx.Open()

            Catch ex As Exception

            End Try
            Try
                MonDA = New OleDbDataAdapter


                ' TextBox3/4 are hidden in this mode: left empty, they keep the stored question and answer.
                cmd = "UPDATE `USER` SET Nomut=?,  motpasse=?, question=IIf(?='', question, ?), reponse=IIf(?='', reponse, ?), legroupe=? where nomut=? and motpasse=?"
                MonDA.UpdateCommand = New OleDbCommand(cmd, TELLATOR_Cnx)
                ' OleDb binds "?" by position and ignores these names, so the order must follow
                ' the nine placeholders; question and answer are added twice for their IIf pairs,
                ' e.g. TextBox3 = "" gives IIf(''='', question, '') and keeps the stored question.
                MonDA.UpdateCommand.Parameters.AddWithValue("@Nomut", TextBox1.Text)
                MonDA.UpdateCommand.Parameters.AddWithValue("@motpasse", TextBox5.Text)
                MonDA.UpdateCommand.Parameters.AddWithValue("@question", TextBox3.Text)
                MonDA.UpdateCommand.Parameters.AddWithValue("@question", TextBox3.Text)
                MonDA.UpdateCommand.Parameters.AddWithValue("@reponse", TextBox4.Text)
                MonDA.UpdateCommand.Parameters.AddWithValue("@reponse", TextBox4.Text)
                MonDA.UpdateCommand.Parameters.AddWithValue("@legroupe", ComboBox1.Text)
                ' The WHERE clause takes the name and the current password from TextBox2; Nomut is
                ' set to the same TextBox1 value, so the name itself never changes.
                MonDA.UpdateCommand.Parameters.AddWithValue("@ancienNom", TextBox1.Text)
                MonDA.UpdateCommand.Parameters.AddWithValue("@ancienMotpasse", TextBox2.Text)
                ' This is the number of rows changed; 0 means no row matched that name and current
                ' password.
                Test = MonDA.UpdateCommand.ExecuteNonQuery
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "changement de mots de passe")
                Return


            Finally
            End Try
            Me.Refresh()
            ' On success the form closes; on failure it stays open so the user can retry.
            If Test > 0 Then
                MsgBox("Nouveau mots de passe actif!", MsgBoxStyle.Information, "changement de mots de passe")
                Close()


            Else
                MsgBox("Mot de passe incorrect!", MsgBoxStyle.Information, "changement de mots de passe")
            End If


        Else
            MsgBox("Vous n'avez pas tapé le même mots de passe!", MsgBoxStyle.Critical, "changement de mots de passe")
        End If

    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' Both fields must be filled here, unlike the password change, where empty values keep the
        ' stored ones.
        If TextBox3.Text <> "" And TextBox4.Text <> "" Then
            Dim Test As Integer = 0
            Dim cmd As String = ""

            Try
                TELLATOR_Cnx.Open()

            Catch ex As Exception

            End Try
            Try
                MonDA = New OleDbDataAdapter


                ' The same name and current-password check applies; the four values below are
                ' bound in placeholder order.
                cmd = "UPDATE `USER` SET question=?, reponse=? where nomut=? and motpasse=?"
                MonDA.UpdateCommand = New OleDbCommand(cmd, TELLATOR_Cnx)
                MonDA.UpdateCommand.Parameters.AddWithValue("@question", TextBox3.Text)
                MonDA.UpdateCommand.Parameters.AddWithValue("@reponse", TextBox4.Text)
                MonDA.UpdateCommand.Parameters.AddWithValue("@nomut", TextBox1.Text)
                MonDA.UpdateCommand.Parameters.AddWithValue("@motpasse", TextBox2.Text)
                Test = MonDA.UpdateCommand.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Changement Question/Réponse")
                Return


            Finally
            End Try
            Me.Refresh()
            ' Unlike the password change, success leaves the form open.
            If Test > 0 Then
                MsgBox("La question/réponse à bien était modifié", MsgBoxStyle.Information, "Changement Question/Réponse")
            Else
                MsgBox("Nom d'utilisateur ou mot de passe incorrect!", MsgBoxStyle.Critical, "Changement Question/Réponse")
            End If


        Else
            MsgBox("Vous avez mal renseigné les champs", MsgBoxStyle.Critical, "Changement Question/Réponse")
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Label7.Text = "Supprimer Compte"
        ' Both timers are stopped first so a grow and a shrink never run at the same time.
        Timer1.Stop()
        Timer2.Stop()
        ' This is a toggle: a collapsed form grows and an expanded one shrinks, so pressing any
        ' mode button while expanded collapses the form even when switching modes.
        If Me.Width <= 250 Then
            Timer1.Interval = 1
            Timer1.Start()


        Else
            Timer2.Interval = 1
            Timer2.Start()

        End If
        Button4.Visible = True
        Label3.Visible = False
        Label4.Visible = False
        TextBox5.Visible = False
        TextBox6.Visible = False
        Button6.Visible = False

        Label5.Visible = False
        Label6.Visible = False
        TextBox3.Visible = False
        TextBox4.Visible = False
        Button7.Visible = False

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Only the name and the password identify the account to delete.
        If TextBox1.Text <> "" And TextBox2.Text <> "" Then
            Dim Test As Integer = 0
            Dim cmd As String = ""

            Try
                TELLATOR_Cnx.Open()

            Catch ex As Exception

            End Try
            Try
                MonDA = New OleDbDataAdapter


                ' The count of deleted rows drives the message; 0 means nothing matched.
                cmd = "delete * from `USER` where nomut=? and motpasse=?"
                MonDA.UpdateCommand = New OleDbCommand(cmd, TELLATOR_Cnx)
                MonDA.UpdateCommand.Parameters.AddWithValue("@nomut", TextBox1.Text)
                MonDA.UpdateCommand.Parameters.AddWithValue("@motpasse", TextBox2.Text)
                Test = MonDA.UpdateCommand.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Suppression")
                Return


            Finally
            End Try
            Me.Refresh()
            If Test > 0 Then
                MsgBox("Suppression effectuee", MsgBoxStyle.Information, "Suppression")
            Else
                MsgBox("Nom d'utilisateur ou mot de passe incorrect!", MsgBoxStyle.Critical, "Suppression")
            End If


        Else
            MsgBox("Vous avez mal renseigné les champs", MsgBoxStyle.Critical, "Suppression")
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Only the six inputs are cleared; the mode, the visibility and the width stay as they
        ' are.
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox6.Text = ""
    End Sub
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' The form narrows 3 pixels per tick; from 652 it takes 135 ticks to reach 247, below 250,
        ' so the next mode click expands it again.
        Me.Width = Me.Width - 3
        If Me.Width < 250 Then
            Timer2.Stop()

        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Label7.Text = "Modifier MDP"
        Timer1.Stop()
        Timer2.Stop()
        ' Same toggle as the delete mode; only the title and the visible fields differ.
        If Me.Width <= 250 Then
            Timer1.Interval = 1
            Timer1.Start()


        Else
            Timer2.Interval = 1
            Timer2.Start()

        End If
        Button4.Visible = False
        Label3.Visible = True
        Label4.Visible = True
        TextBox5.Visible = True
        TextBox6.Visible = True
        Button6.Visible = True

        Label5.Visible = False
        Label6.Visible = False
        TextBox3.Visible = False
        TextBox4.Visible = False
        Button7.Visible = False
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The form widens 3 pixels per tick; from 250 it takes 134 ticks to reach 652 and stop.
        Me.Width = Me.Width + 3
        If Me.Width > 650 Then
            Timer1.Stop()

        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Label7.Text = "Modifier Question/Reponse"
        Timer1.Stop()
        Timer2.Stop()
        ' Same grow-or-shrink toggle as the other two mode buttons.
        If Me.Width <= 250 Then
            Timer1.Interval = 1
            Timer1.Start()


        Else
            Timer2.Interval = 1
            Timer2.Start()

        End If
        Button4.Visible = False
        Label3.Visible = False
        Label4.Visible = False
        TextBox5.Visible = False
        TextBox6.Visible = False
        Button6.Visible = False

        ' This mode shows the question and answer inputs and Button7, which needs both to be
        ' filled.
        Label5.Visible = True
        Label6.Visible = True
        TextBox3.Visible = True
        TextBox4.Visible = True
        Button7.Visible = True
    End Sub
End Class
