' Estimates the weight and cost of bar and tube stock with rectangular, round or hexagonal
' sections. Material rows are read from biblio.txt into nomprix (name and a used flag) and
' fichprix (six price columns plus density in column 6), listed in MatiereBox, and written back on
' save or when closing with change = 1. The shared index pch (0 to 2 solid, 3 to 5 tube) is set by
' the shape picker together with profcp. It selects which calculation Timer1 runs and which
' fichprix column is the price per kg. Each calculation leaves an unrounded kg in kgvrai, which
' the tick multiplies by the price, and added lines go into six parallel list boxes that must keep
' the same count and order.
Imports System.IO
Partial Public Class Form1

    Private Sub choix_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles choix.MouseDown
        cerbox.Visible = False
        recbox.Visible = False
        hexBox.Visible = False
        tubhex.Visible = False
        tubcir.Visible = False
        tubrec.Visible = False

        ' The ranges overlap at 87 and 185 and VB takes the first matching case, so X = 87 picks
        ' the rectangle and 185 the circle; an X above 1000 matches no case, leaving every panel
        ' hidden and pch unchanged.
        Select Case e.X

            Case 0 To 87 'choix rectangle
                ' profcp = 1 means solid profiles: pch 0 to 2 are solids and 3 to 5 tubes, the
                ' numbering Timer1_Tick and prixnow both rely on.
                If profcp = 1 Then
                    vue.Image = I1.Image
                    pch = 0
                    recbox.Visible = True


                Else : vue.Image = I4.Image
                    pch = 3
                    tubrec.Visible = True
                End If

                Exit Select

            Case 87 To 185 'choix cercle
                If profcp = 1 Then
                    vue.Image = I2.Image
                    pch = 1
                    cerbox.Visible = True
                Else
                    vue.Image = I5.Image
                    pch = 4
                    tubcir.Visible = True

                End If

                Exit Select

            Case 185 To 1000 'choix hexagone
                If profcp = 1 Then
                    vue.Image = I3.Image
                    pch = 2
                    hexBox.Visible = True
                Else
                    vue.Image = I6.Image
                    pch = 5
                    tubhex.Visible = True

                End If


        End Select
    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' cheminapply must be set before lectureespe, which builds the biblio.txt path from it.
        cheminapply = CurDir()

        licen = vérif_licence()
        If licen = 1 Then
            LinkLabel1.Visible = False
            LinkLabel2.Visible = False
        End If

        ' nfichiers is the next free row for lecturetrad, so it starts at 0 before reading;
        ' rangematières then needs at least one loaded row, since setting SelectedIndex to 0 on an
        ' empty list throws.
        nfichiers = 0
        profcp = 1
        pch = 0
        lectureespe()
        rangematières()



        ' Used for every round area; a diameter of 20 gives 3.14 * 10 * 10 = 314 mm2.
        pi = 3.14
        ' All six input panels share the same spot, so only Visible decides which one shows;
        ' recbox is left visible to match the starting pch = 0 with solid profiles.
        recbox.Left = 8
        recbox.Top = 8
        cerbox.Left = 8
        cerbox.Top = 8
        hexBox.Left = 8
        hexBox.Top = 8

        tubhex.Top = 8
        tubhex.Left = 8
        tubcir.Top = 8
        tubcir.Left = 8
        tubrec.Top = 8
        tubrec.Left = 8


        cerbox.Visible = False
        hexBox.Visible = False
        tubhex.Visible = False
        tubcir.Visible = False
        tubrec.Visible = False

        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' The button text names the mode a click switches to; pch is not touched, so the current
    ''' calculation goes on until the picker is clicked again.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If profcp = 1 Then
            profcp = 0
            choix.Image = p1.Image
            Button1.Text = "Profils pleins"
        Else
            profcp = 1
            choix.Image = p2.Image
            Button1.Text = "Profils creux"
        End If
    End Sub
    ''' <summary>
    ''' Writes one line per material: the name, then fichprix columns 0 to 6, each followed by "/",
    ''' the layout lecturetrad parses back. The loop stops at the first row whose used flag
    ''' nomprix(i, 1) is 0, and the Output mode replaces the whole file.
    ''' </summary>
    Private Sub Enregistrerfichierspe()

        Dim sl As String = ControlChars.CrLf
        Dim fichier As String
        Dim valeur As String
        Dim i As Single

        'enregistrement du fichier des spé


        While Not CDbl(nomprix(i, 1)) = 0

            fichier += nomprix(i, 0)
            fichier += "/"
            valeur = fichprix(i, 0)
            fichier += valeur
            fichier += "/"
            valeur = fichprix(i, 1)
            fichier += valeur
            fichier += "/"
            valeur = fichprix(i, 2)
            fichier += valeur
            fichier += "/"
            valeur = fichprix(i, 3)
            fichier += valeur
            fichier += "/"
            valeur = fichprix(i, 4)
            fichier += valeur
            fichier += "/"
            valeur = fichprix(i, 5)
            fichier += valeur
            fichier += "/"
            valeur = fichprix(i, 6)
            fichier += valeur
            fichier += "/"

            fichier += sl
            i += 1
        End While
        Dim ligne As String
        ligne = cheminapply & "\biblio.txt"
        FileOpen(1, ligne, OpenMode.Output)
        PrintLine(1, fichier)
        FileClose(1)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Enregistrerfichierspe()

    End Sub

    ''' <summary>
    ''' Reads biblio.txt with the system's default ANSI encoding and hands each line to lecturetrad;
    ''' reading stops at the first blank line, so rows after it are ignored.
    ''' </summary>
    Private Sub lectureespe()

        Dim chemin As String

        chemin = cheminapply & "\biblio.txt"
        Dim lecture As String
        Dim sl As String = ControlChars.CrLf

        Dim varentrée As System.IO.Stream
        ' OpenRead throws if biblio.txt is missing, so the file must exist in the working
        ' directory.
        varentrée = System.IO.File.OpenRead(chemin)
        Dim flux As StreamReader
        flux = New StreamReader(varentrée, System.Text.Encoding.Default)
        flux.BaseStream.Seek(0, SeekOrigin.Begin)
        While flux.Peek() > -1
            lecture = flux.ReadLine()
            ' Commas become dots so Val, which only reads "." as a decimal point, parses "7,85" as
            ' 7.85 and not 7.
            lecture = Replace(lecture, ",", ".")
            lecture = Replace(lecture, sl, "") 'enleve ce qu'il y a en trop
            lecture = Trim(lecture)

            If (Trim(lecture) = "") Then Exit While
            Call lecturetrad(lecture)

        End While

        flux.Close()

    End Sub

    ''' <summary>
    ''' Splits a "/"-separated line into at most 8 fields and stores them as row nfichiers. The
    ''' search starts at index a = 1 and each field runs up to and including its "/", which is then
    ''' removed. For "ab/3/", Mid(1, 2) gives "ab", then Mid(3, 2) gives "3/", which becomes "3".
    ''' Text after the last "/" is dropped. On Error Resume Next skips any failing statement, and
    ''' the row is still counted.
    ''' </summary>
    Private Sub lecturetrad(ByVal ligne As String)

        On Error Resume Next
        Dim lecture As String
        Dim Min, Max, a As Short
        Dim b As Single


        Dim tablig(10) As String
        Dim n As Short


        Max = ligne.Length
        Min = 0
        a = 1

        While (a < Max)
            Min = a
            a = ligne.IndexOf("/", a) + 1 'debut de extraction du texte dans lire
            If a = 0 Then Exit While
            b = a - Min
            lecture = Mid(ligne, Min, b)
            lecture = Replace(lecture, "/", "")

            If n < 8 Then
                tablig(n) = lecture
                n = n + 1

            End If
        End While

        nomprix(nfichiers, 0) = tablig(0)
        ' Marks the row as used; the save and listing loops stop at the first row where this flag
        ' is 0.
        nomprix(nfichiers, 1) = 1
        fichprix(nfichiers, 0) = Val(tablig(1))
        fichprix(nfichiers, 1) = Val(tablig(2))
        fichprix(nfichiers, 2) = Val(tablig(3))
        fichprix(nfichiers, 3) = Val(tablig(4))
        fichprix(nfichiers, 4) = Val(tablig(5))
        fichprix(nfichiers, 5) = Val(tablig(6))
        fichprix(nfichiers, 6) = Val(tablig(7))
        nfichiers += 1
    End Sub
    ''' <summary>
    ''' List positions equal array rows, which densiteerenvoie, prixnow and Button6_Click rely on
    ''' when indexing with SelectedIndex.
    ''' </summary>
    Private Sub rangematières()

        Dim i As Single
        MatiereBox.Items.Clear()
        While Not CDbl(nomprix(i, 1)) = 0
            MatiereBox.Items.Add(nomprix(i, 0))
            i += 1
        End While
        MatiereBox.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Re-reads the file into the arrays from row 0; MatiereBox keeps its current items, since
    ''' rangematières is not called here.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        nfichiers = 0
        lectureespe()

    End Sub

    ''' <summary>
    ''' Returns the density in kg/dm3 from column 6 and also shows it in Label21. With no material
    ''' selected the index -1 fails, the error is skipped and the function returns 0.
    ''' </summary>
    Private Function densiteerenvoie() As Single
        On Error Resume Next
        Dim kgs As String
        kgs = fichprix(MatiereBox.SelectedIndex, 6)
        kgs = kgs & " kg/dm3"
        Label21.Text = kgs
        densiteerenvoie = fichprix(MatiereBox.SelectedIndex, 6)
    End Function
    ''' <summary>
    ''' Dimensions are in mm, so mm3 / 1,000,000 gives dm3, and dm3 times kg/dm3 gives kg. Two bars
    ''' of 20 x 30 x 1000 give 0.6 dm3 each, 1.2 dm3 in all, or 9.42 kg at density 7.85.
    ''' </summary>
    Private Sub calculrec()
        Dim volume, longueur As Single
        Dim a, b, c As String


        a = rec1.Value
        a += " * "

        b = rec2.Value
        a += b

        c = rec1.Value
        c += " x "
        b = rec2.Value
        c += b
        c += " x "
        b = rec3.Value
        c += b

        c = "rec " + c

        Label15.Text = c

        Label16.Text = Nrec.Value

        labeltype.Text = "Sect Rect " + a


        volume = ((rec1.Value * rec2.Value * rec3.Value) / 1000000) * Nrec.Value

        ' Total stock length: piece count times piece length.
        longueur = Nrec.Value * rec3.Value
        longueurmat.Text = longueur

        ' kgvrai keeps the unrounded weight for Timer1_Tick; Label2 only shows it rounded to 4
        ' places.
        kgvrai.Text = (volume * densiteerenvoie)
        Label2.Text = Math.Round(volume * densiteerenvoie, 4)
        Label2.Text += " Kg"


    End Sub

    ''' <summary>
    ''' cir1 is the diameter, cir2 the piece length and cir3 the count; Ø20 x 1000 gives 314 * 1000
    ''' = 314,000 mm3, or 0.314 dm3 per piece.
    ''' </summary>
    Private Sub calculcir()
        Dim volume, longueur, rayon As Single
        Dim a, b, d As String

        a = cir1.Value

        d = cir1.Value
        d = "Ø " + d + " x "
        b = cir2.Value
        d += b
        d = "rond " + d
        Label15.Text = d

        Label16.Text = cir3.Value

        labeltype.Text = "Sect Rond " + a
        longueur = cir2.Value * cir3.Value
        longueurmat.Text = longueur
        rayon = cir1.Value / 2
        volume = pi * (rayon * rayon) * (cir2.Value)
        volume = ((volume) / 1000000) * cir3.Value

        kgvrai.Text = (volume * densiteerenvoie)
        Label2.Text = Math.Round(volume * densiteerenvoie, 4)
        Label2.Text += " Kg"
    End Sub

    Private Sub calculhex()

        Dim conv, volume, longueur As Single
        Dim a, b, c As String
        Dim rayon As Single
        ' Degrees-to-radians factor, so Math.Tan receives 30° in radians.
        conv = 0.017453292


        a = hex1.Value
        a += " sur plat"

        c = hex1.Value
        c = "hex " + c + " x "
        b = hex2.Value
        c += b

        Label15.Text = c

        Label16.Text = hex3.Value

        labeltype.Text = "Sect Hex " + a

        rayon = hex1.Value / 2
        volume = rayon * Math.Tan(30 * conv)
        ' The hexagon area is 6 triangles of half-width rayon and height rayon * tan 30°. For
        ' example, 20 across flats gives 10 * 5.7735 * 6 ≈ 346.4 mm2.
        volume = (rayon) * (volume) * 6 * (hex2.Value)
        volume = volume / 1000000 * hex3.Value


        kgvrai.Text = (volume * densiteerenvoie)

        Label2.Text = Math.Round(volume * densiteerenvoie, 4)
        Label2.Text += " Kg"
        longueur = hex2.Value * hex3.Value

        longueurmat.Text = longueur

    End Sub
    ''' <summary>
    ''' The volume is the outer hexagon minus an inner one whose half across flats is smaller by the
    ''' wall thickness thex4. With 20 across flats and a 2 wall, that is 346.4 - 8 * 8 * 0.57735 * 6
    ''' ≈ 346.4 - 221.7 = 124.7 mm2 of section.
    ''' </summary>
    Private Sub calculhextub()

        Dim conv, volume, longueur, volumeext, volumeint As Single
        Dim b, c, t1, t2 As String
        Dim rayon As Single
        conv = 0.017453292


        t1 = thex1.Value
        t2 = thex4.Value


        c = thex1.Value
        c = "tub hex " + c + " x "
        b = thex2.Value
        c += b
        b = thex4.Value
        c += " ep" + b

        Label15.Text = c

        Label16.Text = thex3.Value

        labeltype.Text = "Tube Hex " + t1 + " ep " + t2
        ' Capping the wall at half the width keeps the inner radius at zero or more; if the
        ' current wall is above the new maximum, the control lowers its value.
        thex4.Maximum = thex1.Value / 2


        'secteur exterieur
        '##########################################################################################
        rayon = thex1.Value / 2
        volume = rayon * Math.Tan(30 * conv)
        volume = (rayon) * (volume) * 6 * (thex2.Value)
        volumeext = volume / 1000000 * thex3.Value
        'secteur intérieur
        '##########################################################################################
        rayon = (thex1.Value / 2) - thex4.Value
        volume = rayon * Math.Tan(30 * conv)
        volume = (rayon) * (volume) * 6 * (thex2.Value)
        volumeint = volume / 1000000 * thex3.Value

        volume = volumeext - volumeint

        kgvrai.Text = (volume * densiteerenvoie)

        Label2.Text = Math.Round(volume * densiteerenvoie, 4)
        Label2.Text += " Kg"

        longueur = thex2.Value * thex3.Value
        longueurmat.Text = longueur

    End Sub
    ''' <summary>
    ''' Ring section is outer circle minus inner circle of radius minus wall; Ø20 with a 2 wall
    ''' gives 314 - 3.14 * 64 = 314 - 200.96 = 113.04 mm2.
    ''' </summary>
    Private Sub calculcirtub()

        Dim volume, longueur, volumeext, rayon, volumeint As Single
        Dim a, b, s1, s2 As String

        s1 = tcir1.Value
        s2 = tcir4.Value

        b = tcir1.Value
        b = "Ø " + b + " x "
        a = tcir2.Value
        b += a
        a = tcir4.Value
        b += " ep" + a
        b = "tub rond " + b

        Label15.Text = b

        Label16.Text = tcir3.Value

        labeltype.Text = "Tube Rond " + s1 + " ep " + s2
        'barre du rac
        tcir4.Maximum = tcir1.Value / 2

        'calcul du kg
        rayon = tcir1.Value / 2
        volume = pi * (rayon * rayon) * (tcir2.Value)
        volumeext = volume / 1000000 * tcir3.Value

        rayon = rayon - tcir4.Value
        volume = pi * (rayon * rayon) * (tcir2.Value)
        volumeint = volume / 1000000 * tcir3.Value

        volume = volumeext - volumeint
        kgvrai.Text = (volume * densiteerenvoie)

        Label2.Text = Math.Round(volume * densiteerenvoie, 4)
        Label2.Text += " Kg"

        longueur = tcir2.Value * tcir3.Value
        longueurmat.Text = longueur

    End Sub
    ''' <summary>
    ''' trec1 and trec2 are the outer sides, trec5 the piece length, trec3 the count and trec4 the
    ''' wall, taken off twice from each side. 40 x 20 with a 2 wall gives 800 - 36 * 16 = 224 mm2.
    ''' </summary>
    Private Sub calculrectub()

        Dim volume, longueur, epaisseurs, volumeint As Single
        Dim a, b, t1, t2, t2b As String
        t1 = trec1.Value
        t2 = trec4.Value
        t2b = trec2.Value

        b = trec1.Value
        b += " x "
        a = trec2.Value
        b += a

        a = trec5.Value
        b += " x " + a

        a = trec4.Value
        b += " ep" + a

        b = "tub rec " + b

        Label15.Text = b

        Label16.Text = trec3.Value

        labeltype.Text = "Tube Rect " + t1 + " * " + t2b + " ep " + t2
        ' Half the smaller side is the largest wall that keeps both inner sides at zero or more.
        trec4.Maximum = (Math.Min(trec1.Value, trec2.Value) / 2)

        'calcul de la matière vraie
        volume = ((trec1.Value * trec2.Value * trec5.Value) / 1000000) * trec3.Value

        epaisseurs = trec4.Value * 2

        volumeint = (trec1.Value - epaisseurs) * (trec2.Value - epaisseurs) * trec5.Value / 1000000 * trec3.Value
        volume = volume - volumeint
        kgvrai.Text = (volume * densiteerenvoie)

        Label2.Text = Math.Round(volume * densiteerenvoie, 4)
        Label2.Text += " Kg"


        longueur = trec5.Value * trec3.Value
        longueurmat.Text = longueur

    End Sub

    ''' <summary>
    ''' Sums the line prices held in l4, stored with dot decimals from Label18 so Val reads them,
    ''' and shows the total rounded to 2 places.
    ''' </summary>
    Private Sub affichprix()
        Dim i As Short
        Dim qtprix As Single

        For i = l4.Items.Count To 1 Step -1
            qtprix += Val(l4.Items.Item(i - 1))
        Next i

        TextBox1.Text = Math.Round(qtprix, 2)
    End Sub
    Private Function prixnow() As Single
        ' Columns 0 to 5 hold one price per kg for each profile kind, so a solid and a tube of the
        ' same shape can be priced differently.
        prixnow = fichprix(MatiereBox.SelectedIndex, pch)
    End Function

    Private Sub rec1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rec1.ValueChanged
        Call calculrec()
    End Sub
    Private Sub rec2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rec2.ValueChanged
        Call calculrec()
    End Sub
    Private Sub rec3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rec3.ValueChanged
        Call calculrec()
    End Sub
    Private Sub Nrec_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Nrec.ValueChanged
        Call calculrec()
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Recomputing on every tick keeps the result current for inputs with no handler here, such
        ' as the tube panels and the material choice.
        Select Case pch
            Case 0
                Call calculrec()
                Exit Select

            Case 1
                Call calculcir()
                Exit Select

            Case 2
                Call calculhex()
                Exit Select
            Case 3
                Call calculrectub()
                Exit Select
            Case 4
                Call calculcirtub()
                Exit Select
            Case 5
                Call calculhextub()

        End Select


        Label3.Text = prixnow()
        prixvrai.Text = prixnow()

        Label3.Text += " €/kg"
        ' Single values turn into text with the current culture's decimal separator, possibly a
        ' comma, which Val would cut off; "9,42" would read as 9. After the swap, 3.5 €/kg times
        ' 9.42 kg gives 32.97.
        prixvrai.Text = Replace(prixvrai.Text, ",", ".")
        kgvrai.Text = Replace(kgvrai.Text, ",", ".")

        Dim prix As Single
        Dim kg As Single

        prix = Val(prixvrai.Text)
        kg = Val(kgvrai.Text)

        Dim Res As Double
        Res = prix * kg
        Res = Math.Round(Res, 2)

        prixvalid.Text = Res
        Label13.Text = Res
        Label18.Text = Res
        ' This dot-decimal copy is what Button4_Click stores in l4, so affichprix can sum it with
        ' Val.
        Label18.Text = Replace(Label18.Text, ",", ".")

        Label13.Text += " €"
        Call affichprix()
    End Sub


    Private Sub cerbox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cerbox.Enter

    End Sub

    Private Sub cir1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cir1.ValueChanged
        Call calculcir()
    End Sub

    Private Sub cir2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cir2.ValueChanged
        Call calculcir()
    End Sub

    Private Sub cir3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cir3.ValueChanged
        Call calculcir()
    End Sub

    Private Sub hex1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles hex1.ValueChanged
        Call calculhex()
    End Sub

    Private Sub hex2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles hex2.ValueChanged
        Call calculhex()
    End Sub

    Private Sub hex3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles hex3.ValueChanged
        Call calculhex()
    End Sub

    Private Sub thex1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles thex1.ValueChanged

    End Sub

    Private Sub Form1_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        ' biblio.txt is written back only when change is 1.
        If change = 1 Then
            Call Enregistrerfichierspe()
        End If

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The counter goes up before the check, so without a licence the sixth and later adds are
        ' refused.
        stoplicen = stoplicen + 1

        If licen = 0 And stoplicen > 5 Then MsgBox("Version limité a 5 calculs") : Exit Sub
        ' One item goes into each of the six lists at the same index; MenuItem1_Click and
        ' l1_SelectedIndexChanged rely on that alignment.
        l1.Items.Add(Label15.Text)
        l2.Items.Add(MatiereBox.Text)
        l3.Items.Add(Label16.Text)
        l4.Items.Add(Label18.Text)
        list1.Items.Add(labeltype.Text + " - " + MatiereBox.Text)
        list2.Items.Add(longueurmat.Text)
        Call rangemat()

    End Sub

    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        Call affichprix()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If licen = 0 Then MsgBox("Cet option n'est pas valable sans licence") : Exit Sub
        ' modifier le tableau données et la text box prixkg
        Dim f As New prixkg(Me)

        ' Passes price columns 0 to 5 of the selected material to the prixkg form; the density
        ' column 6 is not passed.
        f.V0.Value = fichprix(MatiereBox.SelectedIndex, 0)
        f.V1.Value = fichprix(MatiereBox.SelectedIndex, 1)
        f.V2.Value = fichprix(MatiereBox.SelectedIndex, 2)
        f.V3.Value = fichprix(MatiereBox.SelectedIndex, 3)
        f.V4.Value = fichprix(MatiereBox.SelectedIndex, 4)
        f.V5.Value = fichprix(MatiereBox.SelectedIndex, 5)


        f.Text = "Prix de la matière au Kg : " + MatiereBox.Text
        f.Show()

    End Sub

    Private Sub l1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles l1.MouseDown
        Dim RightClick As Point
        'Show Context Menu if Right Mouse button is clicked
        If l1.Items.Count = 0 Then Exit Sub
        If e.Button <> MouseButtons.Right Then Exit Sub
        RightClick.X = e.X
        RightClick.Y = e.Y
        ContextMenu1.Show(l1, RightClick)

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Dim item As Short
        item = l1.SelectedIndex
        ' SelectedIndex is -1 when nothing is selected.
        If item = -1 Then Exit Sub

        ' Removing the same index from all six lists keeps them aligned for later adds and
        ' removals.
        l1.Items.RemoveAt(item)
        l2.Items.RemoveAt(item)
        l3.Items.RemoveAt(item)
        l4.Items.RemoveAt(item)
        list1.Items.RemoveAt(item)
        list2.Items.RemoveAt(item)
        Call rangemat()
    End Sub

    Private Sub l1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles l1.SelectedIndexChanged
        ' Only l2 to l4 follow the selection; list1 and list2 keep their own.
        l2.SelectedIndex = l1.SelectedIndex
        l3.SelectedIndex = l1.SelectedIndex
        l4.SelectedIndex = l1.SelectedIndex

    End Sub

End Class
