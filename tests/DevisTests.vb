''' <summary>
''' Drives the quote and the order through Button4 (Valider), MenuItem1 (Supprimer) and the two
''' printer pictures. The quote is l1 to l4, with TextBox1 as the total. The order is list1/list2,
''' with one entry per line, grouped by section into ListBox1/ListBox2. TroisLignes builds three
''' lines, two of them with the same rectangular section, so grouping, deletion and printing start
''' from one known state. Each change is followed by Attendre so Timer1 can refresh the labels
''' before the next click.
''' </summary>
Public Class DevisTests

    ''' <summary>Adds steel rectangle 40 x 20 x 100, round 20 x 50 and rectangle 40 x 20 x 30, one piece each.</summary>
    Private Sub TroisLignes(ByVal f As Form1)
        ' Nrec keeps its default, so each line counts one piece, as the l3 check expects.
        f.rec1.Value = 40 : f.rec2.Value = 20 : f.rec3.Value = 100
        Attendre()
        f.Button4.PerformClick()
        Choisir(f, 130)
        f.cir1.Value = 20 : f.cir2.Value = 50
        Attendre()
        f.Button4.PerformClick()
        ' Pressing at x = 40 brings back the rectangle band. rec1 and rec2 still hold 40 and 20,
        ' so only the length changes.
        Choisir(f, 40)
        f.rec3.Value = 30
        Attendre()
        f.Button4.PerformClick()
        Attendre()
    End Sub

    <Fact>
    Sub Valider_remplit_le_devis_et_regroupe_la_commande()
        Dim f As Form1 = Ouvrir()
        TroisLignes(f)
        Assert.Equal({"rec 40 x 20 x 100", "rond Ø 20 x 50", "rec 40 x 20 x 30"}, Textes(f.l1))
        Assert.Equal({"Acier", "Acier", "Acier"}, Textes(f.l2))
        Assert.Equal({"1", "1", "1"}, Textes(f.l3))
        ' 0.628 kg, 0.123245 kg and 0.1884 kg at 1.5 a kg
        Assert.Equal({"0.94", "0.18", "0.28"}, Textes(f.l4))
        ' The total is 0.94 + 0.18 + 0.28 = 1.40, the sum of the shown prices. The unrounded
        ' prices 0.942 + 0.1849 + 0.2826 would give 1.41.
        Assert.Equal(1.4, Nombre(f.TextBox1.Text), 2)
        ' Both rectangles fall into one group (100 + 30 = 130), and groups appear in the order
        ' their section first shows up.
        Assert.Equal({"Sect Rect 40 * 20 - Acier", "Sect Rond 20 - Acier"}, Textes(f.ListBox1))
        Assert.Equal({"130", "50"}, Textes(f.ListBox2))
        f.Close()
    End Sub

    <Fact>
    Sub Sans_licence_la_sixieme_addition_est_refusee()
        Dim f As Form1 = Ouvrir()
        For i As Integer = 1 To 5
            f.Button4.PerformClick()
        Next
        ' Without a licence file, the sixth click only shows the message and adds nothing to the
        ' quote or the order.
        Assert.Equal({"Version limité a 5 calculs"}, Messages(Sub() f.Button4.PerformClick()))
        Assert.Equal(5, f.l1.Items.Count)
        Assert.Equal(5, f.list1.Items.Count)
        f.Close()
    End Sub

    <Fact>
    Sub La_commande_passe_les_lignes_deja_regroupees_meme_plus_de_onze_de_suite()
        Dim f As Form1 = Ouvrir()
        f.rec1.Value = 40 : f.rec2.Value = 20 : f.rec3.Value = 100
        Attendre()
        ' A rectangle, a round, then twelve rectangles that the first group takes; Valider adds one more.
        f.list1.Items.Add("Sect Rect 40 * 20 - Acier") : f.list2.Items.Add("100")
        f.list1.Items.Add("Sect Rond 20 - Acier") : f.list2.Items.Add("50")
        ' These twelve lengths of 10, plus the first 100 and the 100 that Valider adds, give the
        ' 320 expected in ListBox2.
        For i As Integer = 1 To 12
            f.list1.Items.Add("Sect Rect 40 * 20 - Acier") : f.list2.Items.Add("10")
        Next
        f.Button4.PerformClick()
        Assert.Equal({"Sect Rect 40 * 20 - Acier", "Sect Rond 20 - Acier"}, Textes(f.ListBox1))
        Assert.Equal({"320", "50"}, Textes(f.ListBox2))
        f.Close()
    End Sub

    <Fact>
    Sub Supprimer_retire_la_ligne_choisie_de_toutes_les_listes()
        Dim f As Form1 = Ouvrir()
        TroisLignes(f)
        ' With nothing selected in l1, Supprimer leaves all three lines in place.
        f.MenuItem1.PerformClick()
        Assert.Equal(3, f.l1.Items.Count)

        f.l1.SelectedIndex = 0
        ' Selecting a row in l1 moves l2, l3 and l4 to the same row.
        Assert.Equal({0, 0, 0}, {f.l2.SelectedIndex, f.l3.SelectedIndex, f.l4.SelectedIndex})
        f.MenuItem1.PerformClick()
        Attendre()
        Assert.Equal({"rond Ø 20 x 50", "rec 40 x 20 x 30"}, Textes(f.l1))
        Assert.Equal({2, 2, 2, 2, 2}, {f.l2.Items.Count, f.l3.Items.Count, f.l4.Items.Count, f.list1.Items.Count, f.list2.Items.Count})
        Assert.Equal({"0.18", "0.28"}, Textes(f.l4))
        ' With the first line gone, 0.18 + 0.28 = 0.46.
        Assert.Equal(0.46, Nombre(f.TextBox1.Text), 2)
        ' The groups are rebuilt from the remaining lines, so the round section now comes first
        ' and the rectangle keeps only its 30.
        Assert.Equal({"Sect Rond 20 - Acier", "Sect Rect 40 * 20 - Acier"}, Textes(f.ListBox1))
        Assert.Equal({"50", "30"}, Textes(f.ListBox2))

        ' Deleting the last lines empties the quote and the order alike.
        For i As Integer = 1 To 2
            f.l1.SelectedIndex = 0
            f.MenuItem1.PerformClick()
            Attendre()
        Next
        Assert.Equal({0, 0, 0, 0, 0, 0, 0, 0}, {f.l1.Items.Count, f.l2.Items.Count, f.l3.Items.Count, f.l4.Items.Count, f.list1.Items.Count, f.list2.Items.Count, f.ListBox1.Items.Count, f.ListBox2.Items.Count})
        f.Close()
    End Sub

    <Fact>
    Sub Devis_et_commande_s_impriment_en_apercu_sur_une_page()
        Dim f As Form1 = Ouvrir()
        TroisLignes(f)
        ' A click on each printer picture opens the preview on its document.
        Dim apercus As New List(Of PrintDocument)
        ' The tick records and closes any preview that is shown, so a click that opens the preview
        ' is not left waiting on it.
        Dim t As New Timer With {.Interval = 500}
        AddHandler t.Tick, Sub()
                               If f.PrintPreview3.Visible Then
                                   apercus.Add(f.PrintPreview3.Document)
                                   f.PrintPreview3.Close()
                               End If
                           End Sub
        t.Start()
        Declencher(f.PictureBox13, "OnClick", EventArgs.Empty)
        Declencher(f.PictureBox14, "OnClick", EventArgs.Empty)
        t.Dispose()
        Assert.Equal({f.Printdevis, f.Printcommat}, apercus)

        ' A PreviewPrintController renders the pages in memory, and a single page info means that
        ' each document fits on one page.
        For Each document As PrintDocument In {f.Printdevis, f.Printcommat}
            Dim apercu As New PreviewPrintController
            document.PrintController = apercu
            document.Print()
            Assert.Single(apercu.GetPreviewPageInfo())
        Next
        f.Close()
    End Sub

End Class
