''' <summary>
''' Checks Form1 at start-up and the reading of names from biblio.txt. The material list must equal
''' the names of the non-empty lines of src/'s biblio.txt, with the first one selected and both
''' licence links shown. A name with accents must then come through a read and a save unchanged.
''' </summary>
Public Class DemarrageTests

    <Fact>
    Sub Demarrage_liste_les_matieres_et_montre_les_liens_sans_licence()
        Dim f As Form1 = Ouvrir()
        ' A name is the text before the first slash of its line, which is the split Champs also
        ' uses.
        Dim noms = File.ReadAllLines(Bibliotheque()).Where(Function(l) l <> "").Select(Function(l) l.Split("/"c)(0))
        Assert.Equal(noms, f.MatiereBox.Items.Cast(Of String)())
        Assert.Equal(0, f.MatiereBox.SelectedIndex)
        Assert.True(f.LinkLabel1.Visible)
        f.TabControl1.SelectedIndex = 1
        Assert.True(f.LinkLabel2.Visible)
        f.Close()
    End Sub

    <Fact>
    Sub Les_noms_accentues_se_lisent_et_s_enregistrent_tels_quels()
        Dim ligne As String = "Laiton étiré/6.5/6.5/7/7.5/8/8.5/8.5/"
        Dim f As Form1 = Ouvrir(ligne & vbCrLf)
        Assert.Equal({"Laiton étiré"}, f.MatiereBox.Items.Cast(Of String)())
        Declencher(f.Button2, "OnClick", EventArgs.Empty)
        ' Champs compares the name and seven numbers rounded to 4 places, so the save may write
        ' them in another form. Reading with Encoding.Default matches how Ouvrir wrote the file.
        Assert.Equal(Champs(ligne), Champs(File.ReadAllLines("biblio.txt", System.Text.Encoding.Default)(0)))
        f.Close()
    End Sub

End Class
