Imports EasyZ204

''' <summary>
''' Checks a freshly built wizard: a single welcome tab, a version label of the form VER n.n, the
''' not-connected status, and only Next enabled.
''' </summary>
Public Class StartTest

    <Fact>
    Public Sub OpensOnTheWelcomePage()
        Dim w As Procedura_guidata = NewWizard()
        Try
            Assert.Same(w.TabPage35, w.Tab.TabPages(0))
            Assert.Equal(1, w.Tab.TabCount)
            Assert.Matches("^VER \d+\.\d+$", w.Label_version.Text)
            Assert.Equal(Global.EasyZ204.My.Resources.StNonConnesso, w.txtStato.Text)
            Assert.False(w.btnIndietro.Enabled)
            Assert.True(w.btnAvanti.Enabled)
        Finally
            Close(w)
        End Try
        Assert.True(w.IsDisposed)
    End Sub

End Class
