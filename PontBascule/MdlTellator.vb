Imports System.Data.OleDb
''' <summary>
''' Connexion à la base, dossier de Capture et fonctions partagées par les écrans.
''' </summary>
Public Module MdlTellator
    Public TELLATOR_Cnx As New OleDbConnection
    ''' <summary>Dossier de poids.ini, config2.ini et Capture.exe (CheminAPP.ini, lu par MDIPesee).</summary>
    Public cheminAPP As String = ""

    ''' <summary>
    ''' Lit dans Local.ini le chemin de la base et y rattache les connexions TELLATOR_Cnx et
    ''' SAIGIC_Cnx ; SAIGIC_Cnx est ouverte ici. Une connexion déjà ouverte reste telle quelle.
    ''' </summary>
    Public Sub main()
        Dim Chemin As String = LitDansFichierIni("Base", "Chemin", Application.StartupPath & "\Local.ini", "Pont_be.db")
        Dim Cnx As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & IO.Path.Combine(Application.StartupPath, Chemin)
        If TELLATOR_Cnx.State = ConnectionState.Closed Then TELLATOR_Cnx.ConnectionString = Cnx
        If SAIGIC_Cnx.State = ConnectionState.Closed Then
            SAIGIC_Cnx.ConnectionString = Cnx
            SAIGIC_Cnx.Open()
        End If
    End Sub

    ''' <summary>Remplit une liste déroulante avec une table : la valeur et le texte affiché.</summary>
    Public Sub spbChargerDropDownList(ByVal Table As DataTable, ByVal Combo As ComboBox, ByVal ChampValeur As String, ByVal ChampAffiche As String)
        Combo.DataSource = Nothing
        Combo.DisplayMember = ChampAffiche
        Combo.ValueMember = ChampValeur
        Combo.DataSource = Table
    End Sub

    ''' <summary>
    ''' Tire le numéro suivant du compteur NomCompteur dans Compteur : l'année de campagne
    ''' (AnneeEnCours) suivie du rang sur cinq chiffres.
    ''' </summary>
    Public Function fpbNouveauNumero(ByVal NomCompteur As String, ByVal Pas As Integer) As String
        Dim Cmd As New OleDbCommand("UPDATE Compteur SET DerniereValeur = DerniereValeur + ? WHERE NomTable = ?", TELLATOR_Cnx)
        Cmd.Parameters.AddWithValue("@Pas", Pas)
        Cmd.Parameters.AddWithValue("@NomCompteur", NomCompteur)
        Cmd.ExecuteNonQuery()
        Dim Table As New DataTable
        Dim Da As New OleDbDataAdapter("SELECT AnneeEnCours, DerniereValeur FROM Compteur WHERE NomTable = ?", TELLATOR_Cnx)
        Da.SelectCommand.Parameters.AddWithValue("@NomCompteur", NomCompteur)
        Da.Fill(Table)
        Return Table.Rows(0).Item("AnneeEnCours").ToString & Format(CInt(Table.Rows(0).Item("DerniereValeur")), "00000")
    End Function

End Module
