''' <summary>
''' Checks that Button1 swaps the profile picture and its caption between solid and hollow. It also
''' checks that a press on choix shows only the panel and view image of the band it falls in. Hollow
''' bands use the same positions, with panels and images offset by three.
''' </summary>
Public Class ProfilTests

    <Fact>
    Sub Button1_alterne_pleins_et_creux_et_choix_montre_le_panneau_de_sa_bande()
        Dim f As Form1 = Ouvrir()
        Dim panneaux As GroupBox() = {f.recbox, f.cerbox, f.hexBox, f.tubrec, f.tubcir, f.tubhex}
        Dim images As PictureBox() = {f.I1, f.I2, f.I3, f.I4, f.I5, f.I6}
        ' The bounds 87 and 185 belong to the band before them.
        Dim bandes As Integer() = {87, 185, 186}
        For Each premier As Integer In {0, 3}
            If premier = 3 Then
                f.Button1.PerformClick()
                Assert.Equal("Profils pleins", f.Button1.Text)
                Assert.Same(f.p1.Image, f.choix.Image)
            End If
            For i As Integer = 0 To 2
                Choisir(f, bandes(i))
                For j As Integer = 0 To 5
                    ' premier + i picks the only visible panel; for example, the middle band with
                    ' hollow profiles gives index 4, tubcir.
                    Assert.Equal(j = premier + i, panneaux(j).Visible)
                Next
                Assert.Same(images(premier + i).Image, f.vue.Image)
            Next
        Next
        ' A second click returns to the solid set and restores its caption and picture.
        f.Button1.PerformClick()
        Assert.Equal("Profils creux", f.Button1.Text)
        Assert.Same(f.p2.Image, f.choix.Image)
        f.Close()
    End Sub

End Class
