''' <summary>
''' Covers changing the per-kg prices of one material through prixkg, and the save of biblio.txt
''' when Form1 closes. It also checks that a reread followed by a save keeps each material once, and
''' that the price editor is refused without a licence. Every file comparison goes through Champs,
''' so names and numbers are compared rather than their exact text.
''' </summary>
Public Class PrixTests

    <Fact>
    Sub Prixkg_change_les_prix_et_la_fermeture_enregistre_biblio()
        Dim f As Form1 = Ouvrir()
        Dim avant As String() = File.ReadAllLines("biblio.txt")
        ' Row 1 is chosen rather than the default row 0, so after the save only that row may
        ' differ.
        f.MatiereBox.SelectedIndex = 1
        Dim p As New prixkg(f)
        p.Show()
        Dim valeurs As Decimal() = {12.34D, 2.5D, 3.75D, 40D, 5.01D, 600.5D}
        Dim entrees As NumericUpDown() = {p.V0, p.V1, p.V2, p.V3, p.V4, p.V5}
        For i As Integer = 0 To 5
            entrees(i).Value = valeurs(i)
        Next
        p.Button1.PerformClick()
        Attendre()
        Assert.True(p.IsDisposed)
        ' For the default rectangle bar, Label3 shows the first price column, so V0's 12.34
        ' appears there at once.
        Assert.Equal(12.34, Nombre(f.Label3.Text), 4)

        f.Close()
        Dim apres As String() = File.ReadAllLines("biblio.txt").Where(Function(l) l <> "").ToArray()
        Assert.Equal(avant.Length, apres.Length)
        For i As Integer = 0 To avant.Length - 1
            Dim attendu As Object() = Champs(avant(i))
            If i = 1 Then
                For j As Integer = 0 To 5
                    ' Fields 1 to 6 take the new prices; field 0, the name, and field 7, the last
                    ' number, stay as read.
                    attendu(j + 1) = CDbl(valeurs(j))
                Next
            End If
            Assert.Equal(attendu, Champs(apres(i)))
        Next
    End Sub

    <Fact>
    Sub Relire_puis_enregistrer_garde_chaque_matiere_une_fois()
        Dim f As Form1 = Ouvrir()
        Dim avant As String() = File.ReadAllLines("biblio.txt")
        ' The hidden "lecture" and "enregistrer" buttons.
        Declencher(f.Button3, "OnClick", EventArgs.Empty)
        Declencher(f.Button2, "OnClick", EventArgs.Empty)
        Dim apres As String() = File.ReadAllLines("biblio.txt").Where(Function(l) l <> "").ToArray()
        ' Comparing the names alone shows that rereading appends no second copy of any material.
        Assert.Equal(avant.Select(Function(l) Champs(l)(0)), apres.Select(Function(l) Champs(l)(0)))
        f.Close()
    End Sub

    <Fact>
    Sub Modifier_prix_est_refuse_sans_licence()
        Dim f As Form1 = Ouvrir()
        Assert.Equal({"Cet option n'est pas valable sans licence"}, Messages(Sub() f.Button6.PerformClick()))
        Assert.Empty(Ouverts(Of prixkg)())
        f.Close()
    End Sub

End Class
