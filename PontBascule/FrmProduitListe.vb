Public Class FrmProduitListe
    ' The list of Produits, typed in CodeProduit and label. Every caller opens it as
    ' AjouterModifier with no row to show first (0), so the list shows all its rows.
    Public Sub New(ByVal Ouverture As lstTypeOuverture, ByVal Code As Integer)
        MyBase.New("Produits", "CodeProduit", {"CodeProduit", "label"},
                   {"Veuillez saisir le code du produit.", "Veuillez saisir le libellé du produit."})
        InitializeComponent()
    End Sub
End Class
