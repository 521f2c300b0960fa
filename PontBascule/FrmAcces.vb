Imports System.Data.OleDb
Public Class FrmAcces
    Dim MonDA As OleDbDataAdapter
    Dim MonDataSet As New DataSet

#Region "Chargement des profils"
    Private Sub FrmAcces_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Open throws if the connection is already open; the error is ignored.
            TELLATOR_Cnx.Open()
        Catch
        End Try
        MonDA = New OleDbDataAdapter("SELECT profil FROM Profils", TELLATOR_Cnx)
        Try
            MonDataSet.Tables("Profils").Clear()
        Catch ex As Exception
        End Try
        MonDA.Fill(MonDataSet, "Profils")
        ' Binding the list selects its first profile, whose rights then show.
        spbChargerDropDownList(MonDataSet.Tables("Profils"), ComboBox1, "profil", "profil")
    End Sub
#End Region

#Region "Affiche les droits du profil choisi"
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.SelectedIndex = -1 Then Exit Sub
        ' The rights are read again from Profils, so a profile saved earlier shows what was stored.
        MonDA = New OleDbDataAdapter("SELECT * FROM Profils where profil=? ", TELLATOR_Cnx)
        MonDA.SelectCommand.Parameters.AddWithValue("@profil", ComboBox1.SelectedValue)
        Try
            MonDataSet.Tables("hkf").Clear()
        Catch ex As Exception
        End Try
        MonDA.Fill(MonDataSet, "hkf")
        ' The columns MDIPesee and FrmPesee read, in the order of the boxes.
        With MonDataSet.Tables("hkf").Rows(0)
            CheckBox1.Checked = .Item("Pesee")
            CheckBox2.Checked = .Item("Reediter")
            CheckBox3.Checked = .Item("stat")
            CheckBox4.Checked = .Item("param")
            CheckBox5.Checked = .Item("acces")
            CheckBox6.Checked = .Item("Ports")
            CheckBox7.Checked = .Item("Analyses")
            CheckBox8.Checked = .Item("Reglement")
            CheckBox9.Checked = .Item("Correction")
            CheckBox10.Checked = .Item("SupprimerPesee")
            CheckBox11.Checked = .Item("CreerFournisseur")
            CheckBox12.Checked = .Item("CreerClient")
            CheckBox13.Checked = .Item("CreerExp")
            CheckBox14.Checked = .Item("InfoUsine")
        End With
    End Sub
#End Region

#Region "Enregistrement des droits du profil"
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim SQL As String = "UPDATE Profils SET Pesee=?, Reediter=?, stat=?, param=?, acces=?, Ports=?, Analyses=?, Reglement=?, " _
            & "Correction=?, SupprimerPesee=?, CreerFournisseur=?, CreerClient=?, CreerExp=?, InfoUsine=? WHERE profil=?"
        MonDA.UpdateCommand = New OleDbCommand(SQL, TELLATOR_Cnx)
        ' OLE DB binds each ? by position, so the boxes are added in the order of the columns.
        For Each Droit As CheckBox In {CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5, CheckBox6, CheckBox7,
                                       CheckBox8, CheckBox9, CheckBox10, CheckBox11, CheckBox12, CheckBox13, CheckBox14}
            MonDA.UpdateCommand.Parameters.AddWithValue("?", Droit.Checked)
        Next
        MonDA.UpdateCommand.Parameters.AddWithValue("@profil", ComboBox1.SelectedValue)
        MonDA.UpdateCommand.ExecuteNonQuery()
        MsgBox("Les droits du profil " & ComboBox1.Text & " sont enregistrés", MsgBoxStyle.Information, "Droits d'accès")
    End Sub
#End Region

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
