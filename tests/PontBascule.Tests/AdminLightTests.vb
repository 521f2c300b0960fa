Public Class AdminLightTests

    <Fact>
    Public Sub Invalider_remet_le_ticket_en_attente()
        NouvelleBase()
        Valeur("INSERT INTO Pesee (codepesee, N_Ticket, poids1, imprime) VALUES (7, '252600007', 12000, true)")
        Valeur("INSERT INTO Pesee (codepesee, N_Ticket, imprime) VALUES (8, '252600008', false), (9, '252600009', true)")
        Dim Ecran As New AdminLight
        Ecran.Show()
        ' It opens on the last printed ticket, not on the unprinted one at the same place among all.
        Assert.Equal("9", Ecran.TextBox6.Text)
        Ecran.ComboBox1.Text = "252600007"
        Ecran.ComboBox1.SelectedIndex = 0
        Assert.Equal("7", Ecran.TextBox6.Text)
        Messages(Sub() Ecran.Button3.PerformClick(), DialogResult.Yes)
        Assert.Equal(1L, Valeur("SELECT COUNT(*) FROM Pesee WHERE poids1>0 and Imprime= false"))
        Ecran.Close()
    End Sub

End Class
