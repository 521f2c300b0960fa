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
        Dim MonDA As New OleDbDataAdapter("SELECT N_Ticket, DateP1, Immatriculation, Fournisseur, Produit, PNet, PNA2 FROM Pesee WHERE DateP1 is not null", TELLATOR_Cnx)
        MonDA.Fill(Pesees)
        Dim Bilan As DataTable = Pesees.Clone()
        Dim TotalPNet, TotalPNA As Double
        For Each Ligne As DataRow In Pesees.Rows
            ' DateP1 holds the date of the first weighing as FrmPesee wrote it (the text of Now),
            ' so the period is compared on the date that CDate reads back, both days included.
            If CDate(Ligne("DateP1")).Date >= DateTimePicker1.Value.Date And CDate(Ligne("DateP1")).Date <= DateTimePicker2.Value.Date Then
                Bilan.ImportRow(Ligne)
                If Not IsDBNull(Ligne("PNet")) Then TotalPNet += Ligne("PNet")
                If Not IsDBNull(Ligne("PNA2")) Then TotalPNA += Ligne("PNA2")
            End If
        Next
        DataGridView1.DataSource = Bilan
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
