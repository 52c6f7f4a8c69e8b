' Merges repeated list entries into totals, prints a quote page and an order page through one
' shared print preview, and checks a licence file. rangemat reads the parallel lists list1 and
' list2 and writes one row per distinct list1 text into ListBox1 and ListBox2, with the list2
' values summed. Printcommat_PrintPage prints ListBox1 and ListBox2, so it shows merged totals
' only after rangemat has run. Printdevis_PrintPage prints l1 to l4 and TextBox1's total.
' vérif_licence reads rearprog.sto from the folder held in cheminapply.
Imports System.IO
Partial Public Class Form1

    ''' <summary>
    ''' Rows with equal list1 text are grouped in order of first appearance. For each unmerged row
    ''' n, it scans every later row e up to the empty row at index a, then moves n to the next
    ''' unmerged row and opens a new total in c. Example: list1 A, B, A with list2 2, 5, 3 gives
    ''' ListBox1 A, B and ListBox2 5, 5.
    ''' </summary>
    Private Sub rangemat()
        Dim a As Short
        Dim i, n As Short
        ' b holds the rows of list1 and list2 and one empty row after them; c one more, as an
        ' empty row ends the output. Flag 1 means pending and 2 means already merged.
        Dim b(list1.Items.Count, 2) As String
        Dim c(list1.Items.Count + 1, 2) As String
        ' list2 must hold at least as many items as list1, since row i reads both lists.
        a = list1.Items.Count
        ' An empty list1 leaves ListBox1 and ListBox2 empty.
        If a = 0 Then
            ListBox1.Items.Clear()
            ListBox2.Items.Clear()
            Exit Sub
        End If
        Do While i < a
            b(i, 0) = 1
            b(i, 1) = CType(list1.Items(i), String)
            b(i, 2) = CType(list2.Items(i), String)
            i = i + 1
        Loop
        ' Row 0 opens the first total in c, so it is marked merged before the scan starts.
        b(0, 0) = 2
        Dim d, e As Short
        Dim g As Short
        c(d, 0) = 1
        c(d, 1) = b(0, 1)
        c(d, 2) = b(0, 2)
        e = 1
        n = 0
        Do While n < a
            ' c(d) holds row n's running total. A pending row with equal text is added once and
            ' marked, so it never joins or starts another total.
            If b(n, 1) = b(e, 1) Then
                If b(e, 0) = 1 Then
                    ' Val reads the leading number of each text, with a period as the decimal
                    ' separator, and gives 0 for text that is not a number. The sum is stored back
                    ' in c as text.
                    c(d, 2) = Val(c(d, 2)) + Val(b(e, 2))
                    b(e, 0) = 2
                End If
                e = e + 1
            Else
                e = e + 1
            End If
            ' Once e passes a, the empty row b(a) has been compared, so row n's total is complete.
            If e > a Then
                d = d + 1
                c(d, 0) = 1
                n = n + 1
                ' Steps past every row already merged into an earlier total.
                Do While Val(b(n, 0)) = 2
                    n = n + 1
                Loop
                e = n + 1
                ' When every remaining row is already merged, n lands on the empty row b(a). c(d)
                ' then keeps its flag but gets no text, and the outer loop ends because n equals
                ' a. In the A, B, A example this happens at d = 2.
                If b(n, 1) <> "" Then
                    b(n, 0) = 2
                    c(d, 1) = b(n, 1)
                    c(d, 2) = b(n, 2)
                End If
            End If
        Loop
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
        Do Until c(g, 0) = 0
            ' Skips that flagged but textless last row of c.
            If c(g, 1) <> "" Then
                ListBox1.Items.Add(c(g, 1))
                ListBox2.Items.Add(c(g, 2))

            End If
            g = g + 1
        Loop
    End Sub

    ''' <summary>
    ''' Draws one page: a dated title, a four-column table from l1 to l4, and TextBox1's total under
    ''' the price column. HasMorePages is never set, so the document has one page.
    ''' </summary>
    Private Sub Printdevis_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles Printdevis.PrintPage
        Dim i, n As Short
        Dim bb As Font = New Font(FontFamily.GenericSerif, 22, FontStyle.Underline, GraphicsUnit.Pixel)
        Dim cc As Font = New Font(FontFamily.GenericSerif, 15, FontStyle.Regular, GraphicsUnit.Pixel)
        Dim cr As Pen = New Pen(Color.Black)
        Dim br As SolidBrush = New SolidBrush(Color.Black)
        Dim a, b, c, d, ddd As Short
        Dim j As String
        a = 210 'longueur des colonnes
        b = 350
        c = 440
        d = 600
        ddd = 160

        j = Date.Today
        Dim f As PointF
        f.X = 70 'premier point
        f.Y = 70
        e.Graphics.DrawString("Devis Matière du " & j, bb, br, f)


        Dim x, y As Single
        x = 70
        ' The header is at y 160 and the first row at 220. Rows are 40 apart, and each row's
        ' underline sits 20 below its text.
        y = ddd
        f.X = x
        f.Y = y
        e.Graphics.DrawString("Dimensions", cc, br, f)
        e.Graphics.DrawString("Matière", cc, br, f.X + a, f.Y)
        e.Graphics.DrawString("Quantité", cc, br, f.X + b, f.Y)
        e.Graphics.DrawString("Prix", cc, br, f.X + c, f.Y)

        y = y + 60
        f.X = x
        f.Y = y
        e.Graphics.DrawLine(cr, f.X - 10, f.Y - 20, f.X + d, f.Y - 20)

        n = l1.Items.Count

        Do While i < n
            f.X = x
            f.Y = y
            e.Graphics.DrawString(CType(l1.Items(i), String), cc, br, f)
            e.Graphics.DrawString(CType(l2.Items(i), String), cc, br, f.X + a, f.Y)
            e.Graphics.DrawString(CType(l3.Items(i), String), cc, br, f.X + b, f.Y)
            e.Graphics.DrawString(l4.Items(i) + " €", cc, br, f.X + c, f.Y)

            e.Graphics.DrawLine(cr, f.X - 10, f.Y + 20, f.X + d, f.Y + 20)
            y = y + 40
            i = i + 1
        Loop

        ' The borders run from 160 down to 160 + (n + 1) * 40, which is the last row's underline.
        ' With n = 3, the rows sit at 220, 260 and 300, and the borders end at 320. With n = 0,
        ' they stop at the header line, 200.
        e.Graphics.DrawLine(cr, f.X - 10, ddd, f.X - 10, ddd + ((n + 1) * 40))
        e.Graphics.DrawLine(cr, f.X + a - 10, ddd, f.X + a - 10, ddd + ((n + 1) * 40))
        e.Graphics.DrawLine(cr, f.X + b - 10, ddd, f.X + b - 10, ddd + ((n + 1) * 40))
        e.Graphics.DrawLine(cr, f.X + c - 10, ddd, f.X + c - 10, ddd + ((n + 1) * 40))
        e.Graphics.DrawLine(cr, f.X + d, ddd, f.X + d, ddd + ((n + 1) * 40))


        ' The total goes 10 below where a next row would start, for example at 350 for three rows.
        y = y + 10
        f.Y = y

        e.Graphics.DrawString(TextBox1.Text & " €", cc, br, f.X + c, f.Y)
        e.Graphics.DrawString("Total :", cc, br, f.X + b, f.Y)
        bb.Dispose()
        cc.Dispose()
        cr.Dispose()
        br.Dispose()

    End Sub

    ''' <summary>
    ''' PrintPreview3 is shared with PictureBox14_Click, so the document is assigned each time
    ''' before the modal preview opens.
    ''' </summary>
    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click
        PrintPreview3.WindowState = FormWindowState.Maximized
        PrintPreview3.Document = Printdevis
        PrintPreview3.ShowDialog()
    End Sub

    ''' <summary>
    ''' Uses the same row spacing and border arithmetic as the quote page, but with two columns at
    ''' offsets 0 and 390 and a right edge at 600.
    ''' </summary>
    Private Sub Printcommat_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles Printcommat.PrintPage
        Dim i, n As Short
        Dim bb As Font = New Font(FontFamily.GenericSerif, 22, FontStyle.Underline, GraphicsUnit.Pixel)
        Dim cc As Font = New Font(FontFamily.GenericSerif, 15, FontStyle.Regular, GraphicsUnit.Pixel)
        Dim cr As Pen = New Pen(Color.Black)
        Dim br As SolidBrush = New SolidBrush(Color.Black)
        Dim a, b, ddd As Short
        Dim j As String
        a = 390 'longueur des colonnes
        b = 600
        ddd = 160

        j = Date.Today
        Dim f As PointF
        f.X = 70 'premier point
        f.Y = 70
        e.Graphics.DrawString("Commande Matière du " & j, bb, br, f)


        Dim x, y As Single
        x = 70
        y = ddd
        f.X = x
        f.Y = y
        e.Graphics.DrawString("Dimensions et Matière", cc, br, f)
        e.Graphics.DrawString("Longueur", cc, br, f.X + a, f.Y)

        y = y + 60
        f.X = x
        f.Y = y
        e.Graphics.DrawLine(cr, f.X - 10, f.Y - 20, f.X + b, f.Y - 20)

        n = ListBox1.Items.Count

        Do While i < n
            f.X = x
            f.Y = y
            e.Graphics.DrawString(CType(ListBox1.Items(i), String), cc, br, f)

            e.Graphics.DrawString(ListBox2.Items(i) + "  mn", cc, br, f.X + a, f.Y)
            e.Graphics.DrawLine(cr, f.X - 10, f.Y + 20, f.X + b, f.Y + 20)
            y = y + 40
            i = i + 1
        Loop

        e.Graphics.DrawLine(cr, f.X - 10, ddd, f.X - 10, ddd + ((n + 1) * 40))
        e.Graphics.DrawLine(cr, f.X + a - 10, ddd, f.X + a - 10, ddd + ((n + 1) * 40))
        e.Graphics.DrawLine(cr, f.X + b, ddd, f.X + b, ddd + ((n + 1) * 40))
        bb.Dispose()
        cc.Dispose()
        cr.Dispose()
        br.Dispose()
    End Sub

    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.Click
        PrintPreview3.WindowState = FormWindowState.Maximized
        PrintPreview3.Document = Printcommat
        PrintPreview3.ShowDialog()
    End Sub

    Private Function vérif_licence() As Short
        ' Any failing statement continues with the next one instead of raising an error.
        On Error Resume Next

        Dim ligne As String
        Dim depart As Short
        depart = 1

        Dim ok As Short

        ok = 1
        Dim valide As Short
        Dim lecture As StreamReader

        Dim fichierlicence As Stream

        fichierlicence = File.OpenRead(cheminapply & "\rearprog.sto")

        lecture = New StreamReader(fichierlicence, System.Text.Encoding.ASCII)
        lecture.BaseStream.Seek(0, SeekOrigin.Begin) 'On commence la lecture au debut du fichier (pas obligatoire)


        Do While lecture.Peek > -1        'Tant que on est pas arrivé à la fin du fichier
            ligne = lecture.ReadLine  'On stocke la ligne dans notre variable
            Dim temp As String
            temp = ligne
            If ok = 1 Then
                If temp = "liok698751" Then
                    valide = 5
                End If
            End If
            If ok = 2 Then
                If valide = 5 Then
                    Return 1
                Else
                    Return 0
                End If
            End If
            ok = ok + 1
        Loop
        ' If the file has fewer than two lines, the loop ends here and the function returns 0, its
        ' default value.
        lecture.Close()

    End Function

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Process.Start with a web address hands it to the shell, which opens it in the default
        ' browser.
        Process.Start("http://www.vendor.example/index_fichiers/licendevis.htm")

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Show opens licensequest without blocking, so this handler returns at once.
        Dim form As New licensequest
        form.Show()

    End Sub
End Class
