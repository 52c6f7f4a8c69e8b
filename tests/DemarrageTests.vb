Public Class DemarrageTests

    <Fact>
    Sub Demarrage_liste_les_matieres_et_montre_les_liens_sans_licence()
        Dim f As Form1 = Ouvrir()
        Dim noms = File.ReadAllLines(Bibliotheque()).Where(Function(l) l <> "").Select(Function(l) l.Split("/"c)(0))
        Assert.Equal(noms, f.MatiereBox.Items.Cast(Of String)())
        Assert.Equal(0, f.MatiereBox.SelectedIndex)
        Assert.True(f.LinkLabel1.Visible)
        f.TabControl1.SelectedIndex = 1
        Assert.True(f.LinkLabel2.Visible)
        f.Close()
    End Sub

End Class
