<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Answers the wizard's modal dialogs: a timer gives each new one the next answer, in
' order, and keeps the texts each one showed.
Module Dialogs

    Public ReadOnly Seen As New List(Of String)
    Private ReadOnly answers As New Queue(Of Action(Of Form))
    Private answered As Form
    Private WithEvents ticker As New Timer With {.Interval = 50}

    ' Queues the answers for the next dialogs, before the click that opens them.
    Public Sub Answer(ByVal ParamArray steps() As Action(Of Form))
        Seen.Clear()
        answers.Clear()
        For Each s As Action(Of Form) In steps
            answers.Enqueue(s)
        Next
        ticker.Start()
    End Sub

    ' A dialog that no answer waits for is cancelled, so a test cannot hang on it.
    Private Sub ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles ticker.Tick
        For Each f As Form In Application.OpenForms
            If f.Modal AndAlso f IsNot answered Then
                answered = f
                Seen.Add(String.Join(" ", From c As Control In f.Controls Select c.Text))
                If answers.Count > 0 Then answers.Dequeue()(f) Else f.DialogResult = DialogResult.Cancel
                Return
            End If
        Next
    End Sub

    Public Function Result(ByVal r As DialogResult) As Action(Of Form)
        Return Sub(f) f.DialogResult = r
    End Function

    ' A file dialog: types the name and accepts.
    Public Function FileName(ByVal name As String) As Action(Of Form)
        Return Sub(f)
                   f.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = name
                   CType(f.AcceptButton, Button).PerformClick()
               End Sub
    End Function

    ' A list dialog: selects the item and accepts.
    Public Function Choose(ByVal item As String) As Action(Of Form)
        Return Sub(f)
                   Dim l As ListBox = f.Controls.OfType(Of ListBox)().First()
                   l.SelectedItem = item
                   CType(f.AcceptButton, Button).PerformClick()
               End Sub
    End Function

    ' A folder dialog: selects the top folder of its tree, the desktop, and accepts.
    Public Function TopFolder() As Action(Of Form)
        Return Sub(f)
                   Dim t As TreeView = f.Controls.OfType(Of TreeView)().First()
                   t.SelectedNode = t.Nodes(0)
                   CType(f.AcceptButton, Button).PerformClick()
               End Sub
    End Function

    ' A shown wizard with no settings yet. Its settings file is under the home folder that
    ' EasyZ204.runsettings gives the tests.
    Public Function NewWizard() As EasyZ204.Procedura_guidata
        Dim home As String = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        Assert.EndsWith("EasyZ204.Tests", home)
        If Directory.Exists(Path.Combine(home, "Dratefen")) Then Directory.Delete(Path.Combine(home, "Dratefen"), True)
        EasyZ204.Procedura_guidata.default_ini = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "default.z204")
        Answer()
        Return Shown(New EasyZ204.Procedura_guidata())
    End Function

    Public Function Shown(ByVal w As EasyZ204.Procedura_guidata) As EasyZ204.Procedura_guidata
        w.Show()
        Application.DoEvents()
        Return w
    End Function

    ' The wizard's page on show.
    Public Function Page(ByVal w As EasyZ204.Procedura_guidata) As TabPage
        Return w.Tab.TabPages(0)
    End Function

    ' From the welcome page to the menu, offline.
    Public Sub ToMenu(ByVal w As EasyZ204.Procedura_guidata)
        w.btnAvanti.PerformClick()
        w.btnOffline.PerformClick()
    End Sub

    ' Closes the wizard, confirming the exit.
    Public Sub Close(ByVal w As Form)
        Answer(Result(DialogResult.OK))
        w.Close()
    End Sub

End Module
