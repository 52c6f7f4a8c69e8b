Partial Public Class licensequest

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.software-shop.example/index_fichiers/licendevis.htm")
    End Sub

    ''' <summary>
    ''' Accepts the key only when numero reaches 3: it gains 1 if licen1 starts with the fixed seven
    ''' digits and 2 if licen1's characters 8 and 9, read as a number, equal the character code of
    ''' licen2's first letter. For example, licen1 "160598365" with licen2 "a" becomes "A", code 65,
    ''' and passes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim apply As String, test1 As String = vbCrLf, test, lettre As Short
        Dim t1, t2 As String, numero As Short

        t1 = licen1.Text
        t2 = licen2.Text
        'vérification du numéro
        If Mid(t1, 1, 7) = "1605983" Then numero = numero + 1
        t1 = Mid(t1, 8, 2)
        test = Val(t1)
        t2 = Trim(t2)
        t2 = UCase(t2)
        ' Leaving the form without clearing the fields also keeps Asc from getting an empty
        ' string.
        If t2 = "" Then Exit Sub
        lettre = Asc(t2)
        If test = lettre Then numero = numero + 2
        If numero = 3 Then
            MsgBox("Votre licence a été validé")
            MsgBox("Merci de votre Achat, redémarrer le programme")
            ' The saved text uses licen2 as typed, not trimmed or uppercased. Output mode replaces
            ' any existing rearprog.sto.
            apply = "liok698751" & test1 & licen2.Text
            FileOpen(1, cheminapply & "\rearprog.sto", OpenMode.Output)
            PrintLine(1, apply)
            FileClose(1)
            Me.Close()
        Else
            MsgBox("Votre licence n'est pas valide !!")
            licen1.Text = ""
            licen2.Text = ""
        End If
    End Sub


End Class
