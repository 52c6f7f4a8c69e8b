' Main starts the Windows Forms message loop on a new instance of this form. The constructor
' builds its controls through InitializeComponent before any other setup can run. Dispose frees
' the components container only on an explicit dispose, then always hands off to the base form.
' Form-level arrays and counters sit beside the WithEvents controls that the form's event handlers
' bind to.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private profcp As Short
    Private pch As Short
    Private nfichiers As Short
    ''' <summary>
    ''' Visual Basic array bounds are inclusive, so this holds 101 by 7 Single values, and Friend
    ''' lets any code in the same assembly read or write it.
    ''' </summary>
    Friend fichprix(100, 6) As Single
    ''' <summary>
    ''' Same inclusive bounds as fichprix, giving 101 rows of 2 strings each.
    ''' </summary>
    Friend nomprix(100, 1) As String
    Friend change As Short
    Private stoplicen As Short
    Private pi As Single
    Private licen As Short

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment, and Application.Run blocks until this form
    ''' closes.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New Form1())
    End Sub

    Public Sub New()
        MyBase.New()

        'Cet appel est requis par le Concepteur Windows Form.
        InitializeComponent()

        'Ajoutez une initialisation quelconque après l'appel InitializeComponent()

    End Sub

    'La méthode substituée Dispose du formulaire pour nettoyer la liste des composants.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from the finalizer, where other managed objects
        ' must not be touched.
        If disposing Then
            ' The container can be Nothing, so it is checked before Dispose is called on it.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents p1 As System.Windows.Forms.PictureBox
    Friend WithEvents p2 As System.Windows.Forms.PictureBox
    Friend WithEvents choix As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents vue As System.Windows.Forms.PictureBox
    Friend WithEvents I1 As System.Windows.Forms.PictureBox
    Friend WithEvents I2 As System.Windows.Forms.PictureBox
    Friend WithEvents I3 As System.Windows.Forms.PictureBox
    Friend WithEvents I4 As System.Windows.Forms.PictureBox
    Friend WithEvents I5 As System.Windows.Forms.PictureBox
    Friend WithEvents I6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents MatiereBox As System.Windows.Forms.ComboBox
    Friend WithEvents rec3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents rec2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents rec1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Nrec As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can touch the controls
    ''' directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents recbox As System.Windows.Forms.GroupBox
    Friend WithEvents cerbox As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cir3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cir2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cir1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
#End Region

End Class
