Public Class FrmFournisseurListe
    ' The list of Fournisseurs, typed in CodeFournisseur and idFournisseur. Every caller opens it as
    ' AjouterModifier with no row to show first (0), so the list shows all its rows.
    Public Sub New(ByVal Ouverture As lstTypeOuverture, ByVal Code As Integer)
        MyBase.New("Fournisseurs", "CodeFournisseur", {"CodeFournisseur", "idFournisseur"},
                   {"Veuillez saisir le code du fournisseur.", "Veuillez saisir le nom du fournisseur."})
        InitializeComponent()
    End Sub
End Class
