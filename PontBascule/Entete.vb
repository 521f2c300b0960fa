' Edits the single header record of the Entete table through the shared TELLATOR_Cnx connection.
' On load the connection is opened and the table is read. If a row exists, the form switches to
' update mode and fills the text boxes and the logo preview from the first row. The save button
' validates the required boxes, then inserts or updates with positional OleDb parameters and
' closes the form. The logo is chosen through a file dialog, which stores its path in TextBox6.
Imports System.Data.OleDb
Public Class Entete
    Dim MonDA As OleDbDataAdapter
    Dim MonDataSet As New DataSet
    ''' <summary>
    ''' 0 means no header row was found at load, so saving inserts; spvAfficherEntete sets it to 1
    ''' when a row exists, so saving updates.
    ''' </summary>
    Dim mode As Integer = 0
#Region "Affiche la table Entete "
    Private Sub spvAfficherEntete()
        'instanciation du Dataadapter monDA 
        MonDA = New OleDbDataAdapter("SELECT * FROM Entete ", TELLATOR_Cnx)
        'remplissage du DataSet MonDataSet via MonDA
        MonDA.Fill(MonDataSet, "Entete")
        With MonDataSet.Tables("Entete")
            ' A nonzero row count converts to True; only the first row is ever shown, even if the
            ' table holds several.
            If .Rows.Count Then
                mode = 1
                TextBox1.Text = CStr(.Rows(0).Item("Dénomitation"))
                TextBox2.Text = .Rows(0).Item("BoitePostale").ToString
                TextBox3.Text = .Rows(0).Item("Téléphone").ToString
                TextBox4.Text = .Rows(0).Item("Fax").ToString
                TextBox5.Text = .Rows(0).Item("email").ToString
                TextBox6.Text = .Rows(0).Item("logo").ToString
                ' The logo column holds a file path. An unreadable or missing file is ignored and
                ' leaves the preview empty.
                If Len(TextBox6.Text) Then
                    Try
                        Dim maphoto As Bitmap = New Bitmap(TextBox6.Text)
                        PictureBox1.Image = maphoto
                        PictureBox1.SizeMode = PictureBoxSizeMode.Zoom
                    Catch
                    End Try
                End If
            End If
        End With
    End Sub
#End Region

#Region "  Chargement de la touche entete "
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Any failure to open, such as the connection already being open from an earlier use, is
        ' swallowed so that loading still proceeds.
        Try
            TELLATOR_Cnx.Open()
        Catch
        End Try
        spvAfficherEntete()
    End Sub
#End Region

#Region "Enregistrement dans la table entete "
    Private Sub cmdAjoMod_Click(sender As Object, e As EventArgs) Handles btEnregistrer.Click
        Dim requete As String = ""
        Try
            If Not ValideSaisies() Then Exit Sub
            Select Case mode
                Case 0
                    MonDA = New OleDbDataAdapter
                    ' OleDb binds "?" placeholders by position, so the AddWithValue calls below
                    ' must follow this column order exactly.
                    requete = "INSERT INTO `Entete` (Dénomitation,BoitePostale,Téléphone,Fax,email,Logo) " _
                                & "VALUES (?, ?, ?, ?, ?, ?)"
                    MonDA.InsertCommand = New OleDbCommand(requete, TELLATOR_Cnx)
                    MonDA.InsertCommand.Parameters.AddWithValue("?", TextBox1.Text)
                    MonDA.InsertCommand.Parameters.AddWithValue("?", TextBox2.Text)
                    MonDA.InsertCommand.Parameters.AddWithValue("?", TextBox3.Text)
                    MonDA.InsertCommand.Parameters.AddWithValue("?", TextBox4.Text)
                    MonDA.InsertCommand.Parameters.AddWithValue("?", TextBox5.Text)
                    MonDA.InsertCommand.Parameters.AddWithValue("?", TextBox6.Text)
                    ' The command runs directly on the connection rather than through the
                    ' adapter's Update, so it relies on the connection opened at load.
                    MonDA.InsertCommand.ExecuteNonQuery()
                    Me.Close()
                Case 1
                    ' With no WHERE clause, the update sets these columns in every row of Entete.
                    requete = "update `Entete` set " _
                & "dénomitation=?," _
                & "  " & "boitepostale=?," _
                       & " " & "téléphone=?," _
                       & " " & "fax=?," _
                       & " " & "email=?"
                    MonDA.UpdateCommand = New OleDbCommand(requete, TELLATOR_Cnx)
                    MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBox1.Text)
                    MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBox2.Text)
                    MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBox3.Text)
                    MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBox4.Text)
                    MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBox5.Text)
                    MonDA.UpdateCommand.ExecuteNonQuery()
                    ' The logo is written in a separate statement only when a path is present, so
                    ' an empty TextBox6 keeps the stored logo unchanged.
                    If Len(TextBox6.Text) Then
                        requete = "update `Entete` set " _
                        & "logo=?"
                        MonDA.UpdateCommand = New OleDbCommand(requete, TELLATOR_Cnx)
                        MonDA.UpdateCommand.Parameters.AddWithValue("?", TextBox6.Text)
                        MonDA.UpdateCommand.ExecuteNonQuery()
                    End If
                    Me.Close()
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, ex.Source, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub
#End Region
#Region "Fonction Validation des saisies"
    ''' <summary>
    ''' All three checks run, so every empty required box gets its own error. Focus ends on the last
    ''' empty box checked; for example, if TextBox1 and TextBox3 are empty, focus goes to TextBox3.
    ''' Fax, email and logo are optional.
    ''' </summary>
    Private Function ValideSaisies() As Boolean
        ValideSaisies = True
        ErrorProvider1.Clear()


        If TextBox1.Text = "" Then
            ErrorProvider1.SetError(TextBox1, "Veuillez saisir la denomination de l'usine.")
            TextBox1.Focus()
            ValideSaisies = False

        End If
        If TextBox2.Text = "" Then
            ErrorProvider1.SetError(TextBox2, "Veuillez saisir la boite postale.")
            TextBox2.Focus()
            ValideSaisies = False
        End If
        If TextBox3.Text = "" Then
            ErrorProvider1.SetError(TextBox3, "veuillez saisir le téléphone.")
            TextBox3.Focus()
            ValideSaisies = False
        End If

    End Function
#End Region


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim dialogue As OpenFileDialog =
            New OpenFileDialog
        Dim strCheminImage As String = String.Empty 'La chaine contenant le chemin d’accès de l’image
        If dialogue.ShowDialog = DialogResult.OK Then 'Si le dialogue a bien été validé

            Try
                Dim maphoto As Bitmap = New Bitmap(dialogue.FileName)

                ' The new image is shown before the old one is disposed, so the PictureBox never
                ' holds a disposed image.
                Dim ancienneImage As Image = PictureBox1.Image
                PictureBox1.Image = maphoto
                If ancienneImage IsNot Nothing Then ancienneImage.Dispose()
                PictureBox1.SizeMode = PictureBoxSizeMode.Zoom
            Catch ex As Exception
                MessageBox.Show(ex.Message, ex.Source, MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Leaving here skips the path update, so a file that fails to load is never stored
                ' in TextBox6.
                Exit Sub
            End Try
        End If

        ' A cancelled dialog leaves FileName empty, which keeps the previous path. A chosen file's
        ' path is kept only when the image loaded.
        strCheminImage = dialogue.FileName 'On récupère le chemin d’accès
        If Not String.IsNullOrEmpty(strCheminImage) Then
            TextBox6.Text = strCheminImage
        End If

    End Sub

End Class
