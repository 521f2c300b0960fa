' Main MDI window of the application: on load it reads the application folder and the user's
' profile from ini files, opens the shared OleDb connection, moves the Compteur season code
' forward when a new season starts, and enables ribbon items from the user's row in Profils. Every
' query goes through the shared adapter MonDA into the same table "hkf" of MonDataSet, which each
' step clears and refills before reading row 0 or the last row. The ports item stops any running
' Capture process and starts the configuration tool, then polls it with Timer1 until it is gone
' and starts Capture again. Closing kills Capture and ends the program unless the profile label
' reads ADMIN or GES.
Imports System.IO
Public Class MDIPesee
    ' monchemi recupere le chemin de la base de données et la valeur 1 correspond à Local.in
    Dim MonChemin As String = Application.StartupPath + "\Local.ini"
    Dim MonDA As OleDb.OleDbDataAdapter
    Dim MonDataSet As New DataSet
    Dim mode As Integer = 0
    ''' <summary>
    ''' Process ID returned by Shell for the configuration tool; Timer1_Tick polls it to know when
    ''' to start Capture again.
    ''' </summary>
    Dim procID As Integer
    Dim processName() As Process
    Dim filename As String = "C:\WinSceCapture\Configuration_ALBETIX SA.exe"
    ''' <summary>
    ''' Permission values copied as strings from the user's Profils row by ActivationCommande;
    ''' GestionAcces converts each to Boolean to enable or disable a ribbon item.
    ''' </summary>
    Dim A_Pesee As String
    Dim A_reediter As String
    Dim A_Stat As String
    Dim A_Param As String
    Dim A_Acces As String
    Dim A_Ports As String
    Dim A_Analyses As String
    Dim A_Reglement As String
    Dim A_Correction As String
    Dim A_Supprimer As String
    Dim A_CreerFour As String
    Dim A_CreerCli As String
    Dim A_CreerExp As String
    Dim A_InfoUsine As String

    ''' <summary>
    ''' Each call makes a blank MDI child titled with the running counter m_ChildFormNumber, so the
    ''' first is "Fenêtre 1" and the next "Fenêtre 2"; the counter is only ever raised, so numbers
    ''' keep rising after windows close.
    ''' </summary>
    Private Sub ShowNewForm(sender As Object, e As EventArgs)
        ' Crée une nouvelle instance du formulaire enfant.
        Dim ChildForm As New System.Windows.Forms.Form
        ' Rend le formulaire actuel comme formulaire parent du formulaire nouveau.
        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1
        ChildForm.Text = "Fenêtre " & m_ChildFormNumber
        ChildForm.Show()
    End Sub

    Private Sub OpenFile(sender As Object, e As EventArgs)
        Dim OpenFileDialog As New OpenFileDialog
        OpenFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        OpenFileDialog.Filter = "Fichiers texte (*.txt)|*.txt|Tous les fichiers (*.*)|*.*"
        If (OpenFileDialog.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK) Then
            Dim NomFichier As String = OpenFileDialog.FileName
        End If
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim saveFileDialog As New SaveFileDialog
        saveFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        saveFileDialog.Filter = "Fichiers texte (*.txt)|*.txt|Tous les fichiers (*.*)|*.*"
        If (saveFileDialog.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK) Then
            Dim NomFichier As String = saveFileDialog.FileName
        End If
    End Sub

    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolBarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub StatusBarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub TileVerticalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub TileHorizontalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub ArrangeIconsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Fermer tous les formulaires enfants du parent.
        For Each ChildForm As Form In Me.MdiChildren
            ChildForm.Close()
        Next
    End Sub

    ''' <summary>
    ''' Counter used by ShowNewForm; it starts at 0, so the first window gets 1.
    ''' </summary>
    Private m_ChildFormNumber As Integer

    Private Sub MDIPesee_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' ActivationCommande writes the label as " | PROFILE | ", so trimming spaces and bars
        ' turns " | GES | " back into "GES"; these two profiles close normally without touching
        ' Capture.
        If Me.ToolStripLabel1.Text.Trim(" "c, "|"c) = "ADMIN" Or Me.ToolStripLabel1.Text.Trim(" "c, "|"c) = "GES" Then
            Exit Sub
        End If
        ' For other profiles every process named Capture is killed, and End then stops the whole
        ' program at once.
        Dim processName() As Process
        processName = Process.GetProcessesByName("Capture")
        Try
            ' An exception from any Kill ends the loop and is ignored, so processes later in the
            ' array are not reached.
            For index = 0 To processName.Length - 1
                processName(index).Kill()
            Next
        Catch ex As Exception

        End Try
        End
    End Sub

    Private Sub MDIPesee_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' cheminAPP is the folder that BarButtonItem7_ItemClick and Timer1_Tick launch programs
        ' from, so it has to be set here before either of them runs.
        cheminAPP = LitDansFichierIni("Chemin", "CheminAPP", Application.StartupPath + "\CheminAPP.ini", "")
        Me.AutoScaleMode = AutoScaleMode.Font

        main()
        Try
            ' Errors are swallowed, including the one raised when the connection is already open.
            TELLATOR_Cnx.Open()
        Catch ex As Exception

        End Try

        '//******************************************************************************************************
        Dim valtxt As String
        Dim F_INICorps As StreamReader

        Dim cpt As Integer = 0
        ' The first line of User.ini is the profile and the second goes to ToolStripLabel2; any
        ' further lines are read and ignored.
        F_INICorps = New StreamReader(Application.StartupPath & "\User.ini")
        Do While F_INICorps.Peek <> -1
            cpt = cpt + 1
            valtxt = F_INICorps.ReadLine()
            If cpt = 1 Then
                ' This raw first line is replaced at the end of loading by ActivationCommande with
                ' its upper-cased, bar-framed form.
                ToolStripLabel1.Text = valtxt
            End If
            If cpt = 2 Then
                ToolStripLabel2.Text = valtxt
            End If
        Loop
        F_INICorps.Close()
        '//******************************************************************************************************
        Dim ChSQL As String = ""
        Dim mois As Integer = DateTime.Now.Month
        Dim Annee As Integer = DateTime.Now.Year
        Dim Annee2chif As String

        ' Annee2chif is a season code running from October to September: in month 11 of a year
        ' ending in 24 it is "24" & "25" = "2425", while in month 3 of that year it is "23" & "24"
        ' = "2324".
        If mois >= 10 Then
            Annee2chif = Microsoft.VisualBasic.Right(Annee, 2) & Microsoft.VisualBasic.Right(Annee + 1, 2)
        Else
            Annee2chif = Microsoft.VisualBasic.Right(Annee - 1, 2) & Microsoft.VisualBasic.Right(Annee, 2)
        End If

        '=================================== DECLARATION VARIABLES ==============================================    
        MonDA = New OleDb.OleDbDataAdapter("Select AnneeEnCours FROM Compteur", TELLATOR_Cnx)
        ' On the first query "hkf" does not exist yet, so Clear throws and the exception is
        ' ignored; Finally fills the table either way. Clear removes rows but keeps columns, so
        ' columns from earlier queries remain, while row 0 is always the first row of this query.
        Try
            Try
                MonDataSet.Tables("hkf").Clear()
            Catch ex As Exception

            End Try

        Finally
            MonDA.Fill(MonDataSet, "hkf")
        End Try

        Dim Datatable As DataTable = MonDataSet.Tables("hkf")
        ' Compteur must return at least one row; with none, Rows(0) throws and loading stops
        ' before ActivationCommande runs.
        Dim Annee_CPT As Integer = Datatable.Rows(0).Item("AnneeEnCours")

        ' Val turns the code into a number, e.g. "2425" into 2425, so a stored 2324 is below it
        ' and gets replaced; an equal or higher stored value is left alone.
        If Annee_CPT < Val(Annee2chif) Then
            Annee_CPT = Val(Annee2chif)
            ' The statement has no WHERE, so every Compteur row gets the new season and
            ' DerniereValeur set back to 0.
            ChSQL = "UPDATE Compteur Set AnneeEnCours=" & (Annee_CPT) & ", DerniereValeur = 0"

            MonDA.UpdateCommand = New OleDb.OleDbCommand(ChSQL, TELLATOR_Cnx)
            ' ExecuteNonQuery needs TELLATOR_Cnx already open. Fill opens a closed connection on
            ' its own, but this command relies on the Open in the load handler having succeeded.
            MonDA.UpdateCommand.ExecuteNonQuery()

        End If

        ' Only the local reference is dropped; the table stays in MonDataSet for the next query.
        Datatable = Nothing

        ' Activation des boutton par rapport au droit utilisateur
        ActivationCommande()

    End Sub
    ''' <summary>
    ''' Reads the profile again from the first line of User.ini, looks up its row in Profils and
    ''' copies the permission columns into the A_ fields, then applies them through GestionAcces.
    ''' </summary>
    Private Sub ActivationCommande()

        Dim valtxt As String
        Dim Profil As String
        Using F_INI As New StreamReader(Application.StartupPath & "\User.ini")
            valtxt = F_INI.ReadLine()

            ' The label shows the profile upper-cased between bars, while the lookup below
            ' uses the line as read. An empty file gives Nothing, which is replaced by an empty
            ' string for the query.
            ToolStripLabel1.Text = " | " + UCase(valtxt) + " | "
            Profil = valtxt
        End Using

        '//******************************************************************************************************

        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM Profils where profil=? ", TELLATOR_Cnx)
        ' OleDb binds parameters by position, so the name given here is not matched against the ?
        ' in the SQL.
        MonDA.SelectCommand.Parameters.AddWithValue("@profil", If(Profil, String.Empty))
        Try
            Try
                MonDataSet.Tables("hkf").Clear()
            Catch ex As Exception

            End Try

        Finally
            MonDA.Fill(MonDataSet, "hkf")
        End Try

        Dim Datatable As DataTable = MonDataSet.Tables("hkf")
        ' A profile with no row in Profils makes Rows(0) throw here, so the A_ fields keep their
        ' earlier values and GestionAcces is not reached.
        A_Pesee = Datatable.Rows(0).Item("Pesee")
        A_reediter = Datatable.Rows(0).Item("Reediter")
        A_Stat = Datatable.Rows(0).Item("stat")
        A_Param = Datatable.Rows(0).Item("param")
        A_Acces = Datatable.Rows(0).Item("acces")
        A_Ports = Datatable.Rows(0).Item("Ports")
        A_Analyses = Datatable.Rows(0).Item("Analyses")
        A_Reglement = Datatable.Rows(0).Item("Reglement")
        A_Correction = Datatable.Rows(0).Item("Correction")
        A_Supprimer = Datatable.Rows(0).Item("SupprimerPesee")
        A_CreerFour = Datatable.Rows(0).Item("CreerFournisseur")
        A_CreerCli = Datatable.Rows(0).Item("CreerClient")
        A_CreerExp = Datatable.Rows(0).Item("CreerExp")
        A_InfoUsine = Datatable.Rows(0).Item("InfoUsine")



        Datatable = Nothing

        ' GestionAcces also runs once below for every profile; for ADMIN, GES and PES it runs
        ' twice, which gives the same result because it only reads the fields.
        Select Case Profil
            Case "ADMIN"
                GestionAcces()
            Case "GES"
                GestionAcces()
            Case "PES"
                GestionAcces()

        End Select

        GestionAcces()


    End Sub
    ''' <summary>
    ''' Each If converts a permission string to Boolean: "True" or "False" convert directly and a
    ''' numeric string counts as True when nonzero, while a string that cannot convert throws.
    ''' </summary>
    Private Sub GestionAcces()

        If A_Pesee Then
            BarButtonItemPesee.Enabled = True
        Else
            BarButtonItemPesee.Enabled = False
        End If

        If A_reediter Then
            BarButtonItemReediter.Enabled = True
        Else
            BarButtonItemReediter.Enabled = False
        End If
        If A_Stat Then
            BarButtonItemStat.Enabled = True
        Else
            BarButtonItemStat.Enabled = False
        End If

        If A_Param Then
            BarSubItem2.Enabled = True
        Else
            BarSubItem2.Enabled = False
        End If
        If A_Acces Then
            BarButtonItemAcces.Enabled = True
        Else
            BarButtonItemAcces.Enabled = False
        End If
        If A_Ports Then
            BarButtonItem7.Enabled = True
        Else
            BarButtonItem7.Enabled = False
        End If
        If A_Analyses Then
            ' Works on the default instance of FrmPesee, not on a form created by
            ' BarButtonItemPesee_ItemClick.
            FrmPesee.TabAnalyse.Enabled = True
        Else
            FrmPesee.TabAnalyse.Enabled = False
        End If
        If A_Reglement Then
            BarButtonItemRegl.Enabled = True
            BarButtonItemAdmin.Enabled = True
        Else
            BarButtonItemRegl.Enabled = False
            BarButtonItemAdmin.Enabled = False
        End If
        ' A_Correction is checked after A_Reglement and also sets BarButtonItemAdmin, so it
        ' decides that item: Reglement True with Correction False leaves it disabled, and
        ' Reglement False with Correction True enables it.
        If A_Correction Then
            BarButtonItemAdmin.Enabled = True
        Else
            BarButtonItemAdmin.Enabled = False
        End If
        If A_CreerCli Then
            BarButtonItem8.Enabled = True
        Else
            BarButtonItem8.Enabled = False
        End If
        If A_CreerFour Then
            BarButtonItem15.Enabled = True
        Else
            BarButtonItem15.Enabled = False
        End If
        If A_InfoUsine Then
            BarButtonItem17.Enabled = True
        Else
            BarButtonItem17.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Both creation and display are inside Try, so any error is reported with its message as text
    ''' and ex.Source as caption.
    ''' </summary>
    Private Sub BarButtonItemPesee_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemPesee.ItemClick
        Try
            Dim F As FrmPesee = New FrmPesee()
            F.ShowDialog()

        Catch ex As Exception
            MessageBox.Show(ex.Message, ex.Source, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Takes the last row of etatconnexion as the current status: ADMIN enables Label4, Label5 and
    ''' Label6 of InitUtilisateur, any other value only Label5. An empty table gives DerniereLigne =
    ''' -1, and Rows(-1) throws.
    ''' </summary>
    Private Sub BarButtonItem14_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem14.ItemClick
        Dim ch As String
        Dim DerniereLigne As Integer = 0

        MonDA = New OleDb.OleDbDataAdapter("SELECT * FROM etatconnexion ", TELLATOR_Cnx)
        Try
            Try
                MonDataSet.Tables("hkf").Clear()
            Catch ex As Exception

            End Try

        Finally
            MonDA.Fill(MonDataSet, "hkf")
        End Try


        Dim DataTable As DataTable = MonDataSet.Tables("hkf")

        DerniereLigne = DataTable.Rows.Count - 1

        DataTable = Nothing


        ' Reads through MonDataSet again, since the local DataTable variable was set to Nothing
        ' just above.
        ch = MonDataSet.Tables("hkf").Rows(DerniereLigne).Item("EdStatut")

        Dim CU As InitUtilisateur = New InitUtilisateur()
        If ch = "ADMIN" Then

            CU.Label4.Enabled = True
            CU.Label5.Enabled = True
            CU.Label6.Enabled = True
        Else
            CU.Label4.Enabled = False
            CU.Label5.Enabled = True
            CU.Label6.Enabled = False

        End If
        CU.Panel3.Visible = False
        CU.Button3.Visible = True
        CU.Button2.Visible = False
        CU.ShowDialog()

    End Sub

    Private Sub BarButtonItemAcces_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemAcces.ItemClick
        FrmAcces.ShowDialog()
    End Sub

    ''' <summary>
    ''' The form is created before the Try, so only exceptions raised while it is shown reach the
    ''' message box; the same holds for the list handlers below.
    ''' </summary>
    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        Dim F As FrmProduitListe = New FrmProduitListe(FrmProduitListe.lstTypeOuverture.AjouterModifier, 0)
        Try
            F.ShowDialog()

        Catch ex As Exception
            MessageBox.Show(ex.Message, ex.Source, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BarButtonItem15_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem15.ItemClick
        Dim F As FrmFournisseurListe = New FrmFournisseurListe(FrmFournisseurListe.lstTypeOuverture.AjouterModifier, 0)
        Try
            F.ShowDialog()

        Catch ex As Exception
            MessageBox.Show(ex.Message, ex.Source, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        Dim F As FrmEmballageListe = New FrmEmballageListe(FrmEmballageListe.lstTypeOuverture.AjouterModifier, "")
        Try
            F.ShowDialog()

        Catch ex As Exception
            MessageBox.Show(ex.Message, ex.Source, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BarButtonItemStat_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemStat.ItemClick
        Dim F As FrmRecherche = New FrmRecherche(FrmRecherche.lstTypeOuverture.AjouterModifier, 0)
        Try
            F.ShowDialog()

        Catch ex As Exception
            MessageBox.Show(ex.Message, ex.Source, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BarButtonItemReediter_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemReediter.ItemClick
        Try
            Dim F As FrmPeseeAdmin = New FrmPeseeAdmin()
            F.ShowDialog()

        Catch ex As Exception
            MessageBox.Show(ex.Message, ex.Source, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Every process named Capture is stopped before the configuration tool starts; as in
    ''' FormClosing, an exception from Kill ends the loop and is ignored.
    ''' </summary>
    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem7.ItemClick

        Dim processCapture() As Process
        processCapture = Process.GetProcessesByName("Capture")
        Try
            For index = 0 To processCapture.Length - 1
                processCapture(index).Kill()
            Next
        Catch ex As Exception

        End Try


        Try

            ' Shell returns the process ID that Timer1_Tick polls; if the launch throws, procID
            ' keeps its previous value. The path is quoted because the tool's name holds a space.
            procID = Shell("""" & cheminAPP & "\" & "Configuration_ALBETIX SA.exe" & """", AppWinStyle.NormalFocus)

            processName = Process.GetProcessesByName("Configuration")
        Catch ex As Exception

        End Try
        ' Polls every 5000 ms, that is every 5 seconds; the timer starts even when Shell threw.
        Timer1.Interval = 5000
        Timer1.Start()
    End Sub


    ''' <summary>
    ''' Capture is started again, minimised, in two cases: the process with procID has exited, or
    ''' GetProcessById throws because no such process exists any more; either way the timer then
    ''' stops. If the Shell in the inner Try throws, the timer keeps running and the next tick tries
    ''' again.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        Try
            Dim ProcessOne = Process.GetProcessById(procID)

            'procID correspond à l'id du processus de l'appli configuration de pese.
            'la ligne suivante regarde si le processus est toujours actif.
            If ProcessOne.HasExited = True Then
                Try
                    Shell(cheminAPP & "\Capture.exe", AppWinStyle.MinimizedNoFocus)
                    Me.Timer1.Stop()
                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception
            Shell(cheminAPP & "\Capture.exe", AppWinStyle.MinimizedNoFocus)
            Timer1.Stop()
        End Try

    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick
        Dim F As FrmClientListe = New FrmClientListe(FrmClientListe.lstTypeOuverture.AjouterModifier, 0)
        Try
            F.ShowDialog()

        Catch ex As Exception
            MessageBox.Show(ex.Message, ex.Source, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Entete is shown modeless through its default instance, unlike the other items, which open
    ''' modally.
    ''' </summary>
    Private Sub BarButtonItem17_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem17.ItemClick
        Entete.Show()
    End Sub

    Private Sub BarButtonItemRegl_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemRegl.ItemClick
        FrmReglement.ShowDialog()
    End Sub


    ''' <summary>
    ''' GestionAcces enables this item from A_Correction, which is applied after A_Reglement.
    ''' </summary>
    Private Sub BarButtonItemAdmin_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemAdmin.ItemClick
        AdminLight.ShowDialog()
    End Sub
End Class
