Partial Public Class prixkg

    ''' <summary>
    ''' The main window whose fichprix row of the selected material is edited.
    ''' </summary>
    Private principal As Form1

    Public Sub New(ByVal owner As Form1)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        principal = owner

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i As Short
        i = principal.MatiereBox.SelectedIndex

        ' V0 to V5 are the price columns in pch order. Form1_Closed saves biblio.txt when change is 1.
        principal.fichprix(i, 0) = V0.Value
        principal.fichprix(i, 1) = V1.Value
        principal.fichprix(i, 2) = V2.Value
        principal.fichprix(i, 3) = V3.Value
        principal.fichprix(i, 4) = V4.Value
        principal.fichprix(i, 5) = V5.Value
        principal.change = 1
        Me.Close()
    End Sub

End Class
