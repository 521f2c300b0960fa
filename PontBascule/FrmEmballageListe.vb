Public Class FrmEmballageListe
    ' The list of Emballages, typed in Emballage and pem. Every caller opens it as
    ' AjouterModifier with no row to show first (""), so the list shows all its rows.
    Public Sub New(ByVal Ouverture As lstTypeOuverture, ByVal Code As String)
        MyBase.New("Emballages", "Emballage_ID", {"Emballage", "pem"},
                   {"Veuillez saisir l'emballage.", "Veuillez saisir la tare de l'emballage."})
        InitializeComponent()
    End Sub
End Class
