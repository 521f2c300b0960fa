Imports System.Data.OleDb
Public Class FrmRecherche

    ''' <summary>
    ''' MDIPesee opens the summary with AjouterModifier and 0; it has no other way of opening, so
    ''' neither value changes what the screen does.
    ''' </summary>
    Public Sub New(ByVal TypeOuverture As lstTypeOuverture, ByVal Code As Integer)
        InitializeComponent()
    End Sub

#Region "Recherche des pesées de la période"
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim Pesees As New DataTable
        ' The weighings whose first weighing (DateP1) falls from the first day to the second, both
        ' days included.
        Dim MonDA As New OleDbDataAdapter("SELECT N_Ticket, DateP1, Immatriculation, Fournisseur, Produit, PNet, PNA2 FROM Pesee WHERE DateP1 >= ? AND DateP1 < ? ORDER BY DateP1", TELLATOR_Cnx)
        MonDA.SelectCommand.Parameters.AddWithValue("@Du", DateTimePicker1.Value.Date)
        MonDA.SelectCommand.Parameters.AddWithValue("@Au", DateTimePicker2.Value.Date.AddDays(1))
        MonDA.Fill(Pesees)
        Dim TotalPNet, TotalPNA As Double
        For Each Ligne As DataRow In Pesees.Rows
            If Not IsDBNull(Ligne("PNet")) Then TotalPNet += Ligne("PNet")
            If Not IsDBNull(Ligne("PNA2")) Then TotalPNA += Ligne("PNA2")
        Next
        DataGridView1.DataSource = Pesees
        TextBoxTotalPNet.Text = TotalPNet
        TextBoxTotalPNA.Text = TotalPNA
    End Sub
#End Region

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

#Region "Enumeration"
    Enum lstTypeOuverture
        AjouterModifier
    End Enum
#End Region
End Class
