Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine

' The load of REEDITIONS, with Creer_Pesee, spvInitialiserCommandes and Btn_Imprimer_Click
' written as in the twin FrmPesee.
Partial Public Class FrmPeseeAdmin
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the lists as FrmPesee's Form1_Load does, and lists the printed tickets in ComboBox1;
    ''' choosing one loads it (ComboBox1_SelectedIndexChanged).
    ''' </summary>
    Private Sub FrmPeseeAdmin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Re-enabled in FrmPeseeAdmin_FormClosing.
        MDIPesee.BarButtonItemPesee.Enabled = False
        Call main()
        Try
            TELLATOR_Cnx.Open()
        Catch ex As Exception

        End Try
        MonDataSet = New DataSet

        Dim i As Integer = 0
        Dim line As String
        Using objReader As New System.IO.StreamReader(Application.StartupPath & "\User.ini")
            Do While objReader.Peek() <> -1
                i = i + 1
                line = objReader.ReadLine()
                If i = 1 Then ToolStripLabel1.Text = line
                If i = 2 Then ToolStripLabel2.Text = line
            Loop
        End Using

        spvChargerListeAttente()
        TextBox1.Text = TreeView1.Nodes.Item("Attente").Nodes.Count
        intTypeOuverture = 0

        spvInitialiserCommandes()
        spvchargerDonnee()
        spvchargerInterfaces()

        'les tickets imprimés, à rééditer
        MonDA = New OleDbDataAdapter("SELECT * FROM Pesee WHERE imprime =true And N_Ticket is not null", TELLATOR_Cnx)
        MonDA.Fill(MonDataSet, "Imprimes")
        For Each Ligne As DataRow In MonDataSet.Tables("Imprimes").Rows
            ComboBox1.Items.Add(Ligne.Item("N_Ticket").ToString)
        Next
    End Sub

    ''' <summary>
    ''' The buttons as a new weighing finds them: capture and new on, printing only once a waiting
    ''' weighing is loaded.
    ''' </summary>
    Private Sub spvInitialiserCommandes()
        Btn_Capture.Enabled = True
        Btn_Nouveau.Enabled = True
        Btn_Imprimer.Enabled = False
    End Sub

    ''' <summary>
    ''' Loads the stuffing of the weighing bvlCode into the export fields; the columns are those
    ''' that EnregistrementEmpotage writes.
    ''' </summary>
    Private Sub spvChargerPeseeEmpotage(ByVal bvlCode As Integer)
        TextBoxPesee.Text = bvlCode
        MonDA = New OleDbDataAdapter("SELECT * FROM PeseeEmpotage WHERE CodePesee=?", TELLATOR_Cnx)
        MonDA.SelectCommand.Parameters.AddWithValue("@CodePesee", bvlCode)
        Try
            MonDataSet.Tables("PeseeN2").Clear()
        Catch ex As Exception

        Finally
            MonDA.Fill(MonDataSet, "PeseeN2")
        End Try

        With MonDataSet.Tables("PeseeN2")
            TextBoxPort.Text = .Rows(0).Item("Port").ToString
            TextBoxAconier.Text = .Rows(0).Item("Acconier").ToString
            TextBoxNavire.Text = .Rows(0).Item("Navire").ToString
            TextBoxDestNavire.Text = .Rows(0).Item("Destination_Nav").ToString
            TextBoxFo.Text = .Rows(0).Item("NumeroFo").ToString
            TextBoxLivraison.Text = .Rows(0).Item("NumeroLiVraison").ToString
            TextBoxRecolte.Text = .Rows(0).Item("AnneeRecolte").ToString
            TextBoxBooking.Text = .Rows(0).Item("NumeroBooking").ToString
            TextBoxDossier.Text = .Rows(0).Item("NumeroDossier").ToString
            TextBoxOt.Text = .Rows(0).Item("NumeroOt").ToString
            TextBoxContA.Text = .Rows(0).Item("ConteneurA_Nav").ToString
            TextBoxContB.Text = .Rows(0).Item("ConteneurB_Nav").ToString
            TextBoxPlombA.Text = .Rows(0).Item("NumeroPlombA").ToString
            TextBoxPlombB.Text = .Rows(0).Item("NumeroPlombB").ToString
            TextBoxTareContA.Text = .Rows(0).Item("TareContA").ToString
            TextBoxTareContB.Text = .Rows(0).Item("TareContB").ToString
            TextBoxNumLot.Text = .Rows(0).Item("NumeroLot").ToString
        End With
    End Sub

    ''' <summary>
    ''' Creates the weighing for the ticket number in TextBoxTicket, with its PeseeAnalyseCacao,
    ''' PeseeAnalyseCafe and PeseeEmpotage rows, which the saves then UPDATE, and puts its
    ''' CodePesee in TextBoxPesee.
    ''' </summary>
    Private Sub Creer_Pesee()
        MonDA = New OleDbDataAdapter
        MonDA.InsertCommand = New OleDbCommand("INSERT INTO Pesee (N_Ticket, Campagne) VALUES (?, ?)", TELLATOR_Cnx)
        MonDA.InsertCommand.Parameters.AddWithValue("@N_Ticket", TextBoxTicket.Text)
        MonDA.InsertCommand.Parameters.AddWithValue("@Campagne", ComboCampagne.Text)
        MonDA.InsertCommand.ExecuteNonQuery()

        Dim Cmd As New OleDbCommand("SELECT CodePesee FROM Pesee WHERE N_Ticket=?", TELLATOR_Cnx)
        Cmd.Parameters.AddWithValue("@N_Ticket", TextBoxTicket.Text)
        Dim Lecteur As OleDbDataReader = Cmd.ExecuteReader
        Lecteur.Read()
        TextBoxPesee.Text = Lecteur.Item(0).ToString
        Lecteur.Close()

        For Each Table As String In New String() {"PeseeAnalyseCacao", "PeseeAnalyseCafe", "PeseeEmpotage"}
            MonDA.InsertCommand = New OleDbCommand("INSERT INTO " & Table & " (CodePesee) VALUES (?)", TELLATOR_Cnx)
            MonDA.InsertCommand.Parameters.AddWithValue("@CodePesee", CInt(TextBoxPesee.Text))
            MonDA.InsertCommand.ExecuteNonQuery()
        Next
    End Sub

    ''' <summary>
    ''' Marks the weighing printed, so it leaves the waiting list, and shows its ticket in
    ''' FrmVisionneuse from the typed DataSet of its product, kept to this weighing's row.
    ''' </summary>
    Private Sub Btn_Imprimer_Click(sender As Object, e As EventArgs) Handles Btn_Imprimer.Click
        If TextBoxPesee.Text = "" Then Exit Sub
        MonDA = New OleDbDataAdapter
        MonDA.UpdateCommand = New OleDbCommand("UPDATE Pesee SET Imprime=? WHERE codepesee = ?", TELLATOR_Cnx)
        MonDA.UpdateCommand.Parameters.AddWithValue("@Imprime", True)
        MonDA.UpdateCommand.Parameters.AddWithValue("@codepesee", TextBoxPesee.Text)
        MonDA.UpdateCommand.ExecuteNonQuery()

        Dim Ticket As DataSet
        Dim Table As DataTable
        Select Case ComboProduit.Text
            Case "CACAO BROUSSE"
                Dim Ds As New DataSet_Cacao_Br2
                Call New DataSet_Cacao_Br2TableAdapters.R_Ticket_DORTEZOTableAdapter().Fill(Ds.R_Ticket_DORTEZO)
                Ticket = Ds
                Table = Ds.R_Ticket_DORTEZO
            Case "CAFE BROUSSE"
                Dim Ds As New DataSet_Cafe_Br
                Call New DataSet_Cafe_BrTableAdapters.R_Ticket_VELVEVIATableAdapter().Fill(Ds.R_Ticket_VELVEVIA)
                Ticket = Ds
                Table = Ds.R_Ticket_VELVEVIA
            Case "CACAO EXPORT", "CAFE EXPORT"
                Dim Ds As New DataSet_Empotage
                MonDA = New OleDbDataAdapter("SELECT * FROM R_Ticket_EMP WHERE CodePesee=?", TELLATOR_Cnx)
                MonDA.SelectCommand.Parameters.AddWithValue("@CodePesee", CInt(TextBoxPesee.Text))
                MonDA.Fill(Ds.R_Ticket_EMP)
                Ticket = Ds
                Table = Ds.R_Ticket_EMP
            Case Else
                Dim Ds As New DataSet_Cajou
                Call New DataSet_CajouTableAdapters.R_Ticket_DORTEZOTableAdapter().Fill(Ds.R_Ticket_DORTEZO)
                Ticket = Ds
                Table = Ds.R_Ticket_DORTEZO
        End Select
        For Each Ligne As DataRow In Table.Select("CodePesee <> " & CInt(TextBoxPesee.Text))
            Table.Rows.Remove(Ligne)
        Next

        Dim Etat As New ReportDocument
        Etat.SetDataSource(Ticket)
        Dim Visionneuse As New FrmVisionneuse
        Visionneuse.CrystalReportViewer1.ReportSource = Etat
        Visionneuse.Show()

        spvChargerListeAttente()
        TextBox1.Text = TreeView1.Nodes.Item("Attente").Nodes.Count
        InitialiseSaisie2()
    End Sub

    Private Sub VersReglement()
        FrmReglement.ShowDialog()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Leaving a bag count, the declared weight, a refaction or the pallet tare recomputes the
    ''' bags, then the weights.
    ''' </summary>
    Private Sub TextBoxSacDeclares_Leave(sender As Object, e As EventArgs) Handles TextBoxSacDeclares.Leave, TextBoxSacDecharges.Leave, TextBoxSacRejetes.Leave, TextBoxPoidsDecl.Leave, TextBoxRefactionHum.Leave, TextBoxRefactionQlte.Leave, TextBoxTarePal.Leave
        TextBoxSacDecharges_TextChanged(sender, e)
        TextBoxPoids1_TextChanged(sender, e)
    End Sub

End Class
