' Every test drives the real Form1 in its own working folder, so they must not run side by side.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: a working folder holding biblio.txt, time for Timer1 to tick, the
''' closing of the message boxes that a click opens, and the mouse on the profile picture.
''' </summary>
Module Outils

    ''' <summary>Shows Form1 in a new working folder holding biblio.txt (src/'s unless given, in the default code page) and rearprog.sto if given.</summary>
    Function Ouvrir(Optional ByVal biblio As String = Nothing, Optional ByVal licence As String = Nothing) As Form1
        Dim dossier As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(dossier)
        File.WriteAllBytes(Path.Combine(dossier, "biblio.txt"), System.Text.Encoding.Default.GetBytes(If(biblio, File.ReadAllText(Bibliotheque()))))
        If licence IsNot Nothing Then File.WriteAllText(Path.Combine(dossier, "rearprog.sto"), licence)
        Directory.SetCurrentDirectory(dossier)
        Dim f As New Form1
        f.Show()
        Attendre()
        Return f
    End Function

    ''' <summary>The biblio.txt of src/, copied next to the tests by the build.</summary>
    Function Bibliotheque() As String
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "biblio.txt")
    End Function

    Sub Attendre()
        Dim fin As Date = Date.Now.AddMilliseconds(300)
        Do While Date.Now < fin
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Runs the action, closes every message box it opens and returns their texts.</summary>
    Function Messages(ByVal action As Action) As List(Of String)
        Dim textes As New List(Of String)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each fo As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If fo.GetType().Name = "MessageBoxForm" Then
                                       textes.Add(CStr(fo.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(fo)))
                                       fo.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        action()
        Attendre()
        t.Dispose()
        Return textes
    End Function

    Function Ouverts(Of T As Form)() As List(Of T)
        Return Application.OpenForms.OfType(Of T).ToList()
    End Function

    ''' <summary>Raises a protected event method of a control, as a mouse or a link click would.</summary>
    Sub Declencher(ByVal c As Control, ByVal methode As String, ByVal e As EventArgs)
        c.GetType().GetMethod(methode, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

    ''' <summary>Presses the mouse on the profile picture at x.</summary>
    Sub Choisir(ByVal f As Form1, ByVal x As Integer)
        Declencher(f.choix, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, x, 50, 0))
        Attendre()
    End Sub

    Function Textes(ByVal l As ListBox) As String()
        Return l.Items.Cast(Of Object).Select(Function(o) CStr(o)).ToArray()
    End Function

    ''' <summary>The number at the start of a label, whatever the decimal mark.</summary>
    Function Nombre(ByVal texte As String) As Double
        Return Val(Replace(texte, ",", "."))
    End Function

    ''' <summary>A biblio.txt line as the name and its seven numbers.</summary>
    Function Champs(ByVal ligne As String) As Object()
        Dim t As String() = ligne.Split("/"c)
        Return New Object() {t(0)}.Concat(t.Skip(1).Take(7).Select(Function(v) CObj(Math.Round(Nombre(v), 4)))).ToArray()
    End Function

End Module
