Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite

''' <summary>What the tests share: a database made from the schema, and closing message boxes.</summary>
Public Module Outils

    ''' <summary>A new database from schema.sql, connected as the program's start connects it.</summary>
    Public Sub NouvelleBase()
        TELLATOR_Cnx.Close()
        SAIGIC_Cnx.Close()
        Dim Fichier As String = Path.Combine(Application.StartupPath, "Pont_be.db")
        File.Delete(Fichier)
        Using Cnx As New SqliteConnection("Data Source=" & Fichier)
            Cnx.Open()
            Using Cmd As SqliteCommand = Cnx.CreateCommand()
                Cmd.CommandText = File.ReadAllText(Path.Combine(Application.StartupPath, "schema.sql"))
                Cmd.ExecuteNonQuery()
            End Using
        End Using
        main()
        TELLATOR_Cnx.Open()
    End Sub

    ''' <summary>The first column of the first row that a query gives, read straight from the database.</summary>
    Public Function Valeur(ByVal Requete As String) As Object
        Using Cnx As New SqliteConnection("Data Source=" & Path.Combine(Application.StartupPath, "Pont_be.db"))
            Cnx.Open()
            Using Cmd As SqliteCommand = Cnx.CreateCommand()
                Cmd.CommandText = Requete
                Return Cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Runs Action; each message box it shows is answered with Reponse, and its text kept.
    ''' </summary>
    Public Function Messages(ByVal Action As Action, Optional ByVal Reponse As DialogResult = DialogResult.OK) As List(Of String)
        Dim Vus As New List(Of String)
        Dim Minuteur As New Timer With {.Interval = 30}
        AddHandler Minuteur.Tick, Sub()
                                      For Each F As Form In Application.OpenForms.Cast(Of Form).ToList()
                                          If F.GetType().Name = "MessageBoxForm" AndAlso F.Visible Then
                                              Vus.Add(CStr(F.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(F)))
                                              F.DialogResult = Reponse
                                          End If
                                      Next
                                  End Sub
        Minuteur.Start()
        Try
            Action()
        Finally
            Minuteur.Stop()
            Minuteur.Dispose()
        End Try
        Return Vus
    End Function

    ''' <summary>Runs Action and gives the name of the window it opened, closed again.</summary>
    Public Function Ouvre(ByVal Action As Action) As String
        Dim Nom As String = ""
        Dim Avant As List(Of Form) = Application.OpenForms.Cast(Of Form).ToList()
        Dim Minuteur As New Timer With {.Interval = 30}
        AddHandler Minuteur.Tick, Sub()
                                      For Each F As Form In Application.OpenForms.Cast(Of Form).Except(Avant).ToList()
                                          If F.Visible Then Nom = F.Name : F.Close()
                                      Next
                                  End Sub
        Minuteur.Start()
        Try
            Action()
            Application.DoEvents()
            Threading.Thread.Sleep(60)
            Application.DoEvents()
        Finally
            Minuteur.Dispose()
        End Try
        Return Nom
    End Function

    ''' <summary>A click on a control that has no PerformClick, such as a Label.</summary>
    Public Sub Clic(ByVal Cible As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Cible, {EventArgs.Empty})
    End Sub

End Module
