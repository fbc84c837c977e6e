<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Answers the wizard's modal dialogs: a timer started before the click that opens one
' finds it in Application.OpenForms and closes it with the given result.
Module Dialogs

    Public Sub Answer(ByVal result As DialogResult)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.Modal Then
                                       t.Stop()
                                       f.DialogResult = result
                                       Return
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    ' A shown wizard, its settings file in a folder of its own.
    Public Function NewWizard() As EasyZ204.Procedura_guidata
        Dim w As New EasyZ204.Procedura_guidata()
        w.inifile = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName(), "test.ini")
        w.Show()
        Application.DoEvents()
        Return w
    End Function

    ' Closes the wizard, confirming the exit.
    Public Sub Close(ByVal w As Form)
        Answer(DialogResult.OK)
        w.Close()
    End Sub

End Module
