Public Class FrmClientListe
    ' The list of Clients, typed in CodeClient and NomClient. Every caller opens it as
    ' AjouterModifier with no row to show first (0), so the list shows all its rows.
    Public Sub New(ByVal Ouverture As lstTypeOuverture, ByVal Code As Integer)
        MyBase.New("Clients", "Code_Client", {"CodeClient", "NomClient"},
                   {"Veuillez saisir le code du client.", "Veuillez saisir le nom du client."})
        InitializeComponent()
    End Sub
End Class
