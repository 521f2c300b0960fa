''' <summary>
''' Covers the account screens with one user, PAUL, added to a fresh database by Ouvrir, which also
''' opens the edit screen with that name typed in. Every button is pressed through Messages, which
''' answers each box with OK and returns the texts shown, so the tests check both the message and
''' the user row read back from the table. Each change is first refused with a wrong password and
''' then made with the right one.
''' </summary>
Public Class UtilisateurTests

    Private Function Ouvrir() As ModifUtilisateur
        NouvelleBase()
        Valeur("INSERT INTO `user` (nomut, motpasse, question, reponse, legroupe) VALUES ('PAUL', 'secret', 'Ville ?', 'ABIDJAN', 'ADMIN')")
        Dim Ecran As New ModifUtilisateur
        Ecran.Show()
        Ecran.TextBox1.Text = "PAUL"
        Return Ecran
    End Function

    <Fact>
    Public Sub Le_mot_de_passe_change_avec_le_bon_ancien()
        Dim Ecran = Ouvrir()
        Ecran.TextBox2.Text = "faux" : Ecran.TextBox5.Text = "neuf" : Ecran.TextBox6.Text = "neuf"
        ' A wrong old password must give exactly this one message.
        Assert.Equal({"Mot de passe incorrect!"}, Messages(Sub() Ecran.Button6.PerformClick()))
        Ecran.TextBox2.Text = "secret"
        Messages(Sub() Ecran.Button6.PerformClick())
        ' The new password is stored while the security answer stays as it was.
        Assert.Equal({"neuf", "ABIDJAN"}, {Valeur("SELECT motpasse FROM `user` WHERE nomut='PAUL'"), Valeur("SELECT reponse FROM `user` WHERE nomut='PAUL'")})
    End Sub

    <Fact>
    Public Sub La_question_change_et_le_compte_se_supprime()
        Dim Ecran = Ouvrir()
        Ecran.TextBox2.Text = "faux" : Ecran.TextBox3.Text = "Chien ?" : Ecran.TextBox4.Text = "REX"
        Assert.Equal({"Nom d'utilisateur ou mot de passe incorrect!"}, Messages(Sub() Ecran.Button7.PerformClick()))
        ' Deleting checks the password too and shows the same refusal.
        Assert.Equal({"Nom d'utilisateur ou mot de passe incorrect!"}, Messages(Sub() Ecran.Button4.PerformClick()))
        Ecran.TextBox2.Text = "secret"
        Messages(Sub() Ecran.Button7.PerformClick())
        Assert.Equal("REX", Valeur("SELECT reponse FROM `user` WHERE nomut='PAUL'"))
        Messages(Sub() Ecran.Button4.PerformClick())
        Assert.Equal(0L, Valeur("SELECT COUNT(*) FROM `user` WHERE nomut='PAUL'"))
        Ecran.Close()
    End Sub

    <Fact>
    Public Sub PoseQuestion_montre_la_question_puis_le_mot_de_passe()
        ' Only the fresh database holding PAUL is needed here, so the edit screen is closed at
        ' once.
        Ouvrir().Close()
        Dim Ecran As New PoseQuestion
        Ecran.Show()
        ' The lower-case name and answer are expected to match the upper-case values stored for
        ' PAUL.
        Ecran.TextBox1.Text = "paul"
        Ecran.Button1.PerformClick()
        Assert.Equal("Votre Question: Ville ?", Ecran.Label3.Text)
        Ecran.TextBox2.Text = "lyon"
        Assert.Equal({"Vous n'avez pas indiqué la bonne reponse!"}, Messages(Sub() Ecran.Button2.PerformClick()))
        Ecran.TextBox2.Text = "abidjan"
        Assert.Equal({"Votre Mot de Passe: secret"}, Messages(Sub() Ecran.Button2.PerformClick()))
        Ecran.Close()
    End Sub

End Class
