''' <summary>Only refused numbers and files: no valid licence is ever written.</summary>
Public Class LicenceTests

    <Fact>
    Sub Un_numero_faux_est_refuse_et_un_nom_vide_ne_fait_rien()
        Dim f As Form1 = Ouvrir()
        ' The licence link must open exactly one licensequest form.
        Declencher(f.LinkLabel2, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(f.LinkLabel2.Links(0)))
        Dim q As licensequest = Ouverts(Of licensequest)().Single()

        q.licen1.Text = "0000000000"
        ' With licen2 empty, the button shows no message and keeps the number as typed.
        Assert.Empty(Messages(Sub() q.Button1.PerformClick()))
        Assert.Equal("0000000000", q.licen1.Text)

        q.licen2.Text = "Dupont"
        ' Once a name is given, a wrong number brings the refusal, clears both boxes and writes no
        ' rearprog.sto.
        Assert.Equal({"Votre licence n'est pas valide !!"}, Messages(Sub() q.Button1.PerformClick()))
        Assert.Equal("", q.licen1.Text)
        Assert.Equal("", q.licen2.Text)
        Assert.False(File.Exists("rearprog.sto"))
        q.Close()
        f.Close()
    End Sub

    <Fact>
    Sub Un_fichier_de_licence_sans_la_marque_laisse_le_programme_sans_licence()
        ' A rearprog.sto that holds no licence still leaves the link shown and Button6 refused
        ' with one message.
        Dim f As Form1 = Ouvrir(licence:="pas une licence" & vbCrLf & "Dupont" & vbCrLf)
        Assert.True(f.LinkLabel1.Visible)
        Assert.Equal(1, Messages(Sub() f.Button6.PerformClick()).Count)
        f.Close()
    End Sub

End Class
