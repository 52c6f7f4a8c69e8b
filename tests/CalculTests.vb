''' <summary>
''' Weight and price of each profile in steel (src/biblio.txt: 7.85 kg/dm3, prices per kg 1.5,
''' 1.5, 1.8, 1.9, 2.1, 2.4), worked out by hand.
''' </summary>
Public Class CalculTests

    ''' <summary>Label2 shows the weight to 4 places, Label3 the price per kg, Label13 the price.</summary>
    Private Sub Verifier(ByVal f As Form1, ByVal poids As Double, ByVal prixKg As Double, ByVal prix As Double)
        Attendre()
        Assert.Equal(poids, Nombre(f.Label2.Text), 4)
        Assert.Equal(prixKg, Nombre(f.Label3.Text), 4)
        Assert.Equal(prix, Nombre(f.Label13.Text), 2)
        f.Close()
    End Sub

    <Fact>
    Sub Barre_rectangulaire()
        Dim f As Form1 = Ouvrir()
        f.rec1.Value = 40 : f.rec2.Value = 20 : f.rec3.Value = 1000 : f.Nrec.Value = 2
        ' 40 x 20 x 1000 x 2 = 1.6 dm3
        Verifier(f, 12.56, 1.5, 18.84)
    End Sub

    <Fact>
    Sub Barre_ronde()
        Dim f As Form1 = Ouvrir()
        Choisir(f, 130)
        f.cir1.Value = 20 : f.cir2.Value = 1000 : f.cir3.Value = 3
        ' 3.14 x 10 x 10 x 1000 x 3 = 0.942 dm3
        Verifier(f, 7.3947, 1.5, 11.09)
    End Sub

    <Fact>
    Sub Barre_hexagonale()
        Dim f As Form1 = Ouvrir()
        Choisir(f, 250)
        f.hex1.Value = 20 : f.hex2.Value = 1000 : f.hex3.Value = 1
        ' 6 x 10 x 10 tan 30 x 1000 = 0.346410 dm3
        Verifier(f, 2.7193, 1.8, 4.89)
    End Sub

    <Fact>
    Sub Tube_rectangulaire()
        Dim f As Form1 = Ouvrir()
        f.Button1.PerformClick()
        Choisir(f, 40)
        f.trec1.Value = 40 : f.trec2.Value = 20 : f.trec4.Value = 2 : f.trec5.Value = 1000 : f.trec3.Value = 1
        Attendre()
        ' The wall is at most half the smaller side.
        Assert.Equal(10D, f.trec4.Maximum)
        ' (40 x 20 - 36 x 16) x 1000 = 0.224 dm3
        Verifier(f, 1.7584, 1.9, 3.34)
    End Sub

    <Fact>
    Sub Tube_rond()
        Dim f As Form1 = Ouvrir()
        f.Button1.PerformClick()
        Choisir(f, 130)
        f.tcir1.Value = 60 : f.tcir4.Value = 2 : f.tcir2.Value = 1000 : f.tcir3.Value = 1
        Attendre()
        Assert.Equal(30D, f.tcir4.Maximum)
        ' 3.14 x (30 x 30 - 28 x 28) x 1000 = 0.36424 dm3
        Verifier(f, 2.8593, 2.1, 6.0)
    End Sub

    <Fact>
    Sub Tube_hexagonal()
        Dim f As Form1 = Ouvrir()
        f.Button1.PerformClick()
        Choisir(f, 250)
        f.thex1.Value = 50 : f.thex4.Value = 2 : f.thex2.Value = 1000 : f.thex3.Value = 1
        Attendre()
        Assert.Equal(25D, f.thex4.Maximum)
        ' 6 x (25 x 25 - 23 x 23) tan 30 x 1000 = 0.332554 dm3
        Verifier(f, 2.6105, 2.4, 6.27)
    End Sub

    <Fact>
    Sub Une_autre_matiere_change_densite_prix_au_kg_et_prix()
        Dim f As Form1 = Ouvrir()
        f.rec1.Value = 40 : f.rec2.Value = 20 : f.rec3.Value = 1000 : f.Nrec.Value = 2
        f.MatiereBox.SelectedIndex = 2
        Attendre()
        Assert.Equal("Aluminium", f.MatiereBox.Text)
        Assert.Equal(2.7, Nombre(f.Label21.Text), 4)
        ' 1.6 dm3 of aluminium at 3.5 a kg
        Verifier(f, 4.32, 3.5, 15.12)
    End Sub

    <Fact>
    Sub La_bibliotheque_lit_les_virgules_et_s_arrete_a_la_premiere_ligne_vide()
        Dim f As Form1 = Ouvrir("Essai/1,25/1/1/1/1/1/7,5/" & vbCrLf & vbCrLf & "Apres/2/2/2/2/2/2/2/" & vbCrLf)
        Assert.Equal({"Essai"}, f.MatiereBox.Items.Cast(Of String)())
        Assert.Equal(7.5, Nombre(f.Label21.Text), 4)
        ' 50 x 50 x 100 = 0.25 dm3 at 7.5 kg/dm3
        Verifier(f, 1.875, 1.25, 2.34)
    End Sub

End Class
