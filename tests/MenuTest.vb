Imports EasyZ204
Imports R = EasyZ204.My.Resources.Resources

''' <summary>
''' Drives the wizard's menu items with PerformClick and checks the INI settings and the messages in
''' Seen that result. Each dialog answer is set up with Answer before the click, because
''' PerformClick runs the handler to its end on the test thread. Each wizard is closed in Finally,
''' even when an assertion fails.
''' </summary>
Public Class MenuTest

    <Fact>
    Public Sub LanguageIsWrittenAndUsedAtTheNextStart()
        Dim w As Procedura_guidata = NewWizard()
        Try
            Answer(Choose("Italiano"), Result(DialogResult.OK))
            w.LinguaToolStripMenuItem1.PerformClick()
            ' The choice is stored as the culture code, not as the shown name.
            Assert.Equal("it", INI_LEGGI(w.inifile, "GENERAL", "LANGUAGE", ""))
            ' The running wizard is still in English, so the restart warning is looked up in the
            ' English culture and must appear in the second entry of Seen.
            Assert.Contains(R.ResourceManager.GetString("avvertimentoRestart", New Globalization.CultureInfo("en")), Seen(1))

            ' A second wizard must pick up the stored language at start. Each text is checked
            ' against both cultures, so a string that reads the same in Italian and English would
            ' fail here.
            Dim again As Procedura_guidata = Shown(New Procedura_guidata())
            Assert.Equal(R.ResourceManager.GetString("StNonConnesso", New Globalization.CultureInfo("it")), again.txtStato.Text)
            Assert.NotEqual(R.ResourceManager.GetString("StNonConnesso", New Globalization.CultureInfo("en")), again.txtStato.Text)
            ' Button captions come from the form's own resources rather than the project strings,
            ' so they are read through a ComponentResourceManager for the form type.
            Dim form As New ComponentModel.ComponentResourceManager(GetType(Procedura_guidata))
            Assert.Equal(form.GetString("btnAvanti.Text", New Globalization.CultureInfo("it")), again.btnAvanti.Text)
            Assert.NotEqual(form.GetString("btnAvanti.Text", New Globalization.CultureInfo("en")), again.btnAvanti.Text)
            Close(again)
        Finally
            Close(w)
        End Try
    End Sub

    <Fact>
    Public Sub CheckForUpdateReadsTheFileNamedInTheSettings()
        Dim w As Procedura_guidata = NewWizard()
        Dim xml As String = Path.Combine(Path.GetDirectoryName(w.inifile), "update.xml")
        Try
            ' UPDATE points at a local file beside the INI, and UPDATE-NAME is the same name as
            ' the root element of the XML written next.
            INI_SCRIVI(w.inifile, "GENERAL", "UPDATE", xml)
            INI_SCRIVI(w.inifile, "GENERAL", "UPDATE-NAME", "easy")
            ' Version 0009 must count as not newer, so the only message is the up-to-date one.
            ' Version 1200 must count as newer, and Cancel declines it.
            File.WriteAllText(xml, "<easy><version>0009</version><url>http://localhost/</url></easy>")
            Answer(Result(DialogResult.OK))
            w.ControllaAggiornamentoToolStripMenuItem1.PerformClick()
            Assert.Contains(R.versioneAggiornata, Seen.Single())

            File.WriteAllText(xml, "<easy><version>1200</version><url>http://localhost/</url></easy>")
            Answer(Result(DialogResult.Cancel))
            w.ControllaAggiornamentoToolStripMenuItem1.PerformClick()
            Assert.Contains(R.nuovaVersione, Seen.Single())

            ' With no file, the check fails and the first of the two messages is the update error.
            File.Delete(xml)
            Answer(Result(DialogResult.OK), Result(DialogResult.OK))
            w.ControllaAggiornamentoToolStripMenuItem1.PerformClick()
            Assert.Contains(R.Aggiornamento, Seen(0))
        Finally
            Close(w)
        End Try
    End Sub

    <Fact>
    Public Sub ChosenWorkingFolderIsWritten()
        Dim w As Procedura_guidata = NewWizard()
        Try
            ' The temp folder is stored first, so the assertion sees the setting change to the
            ' desktop.
            INI_SCRIVI(w.inifile, "GENERAL", "WORKING DIR", Path.GetTempPath())
            Answer(TopFolder())
            w.ToolStripMenuItem1.PerformClick()
            Assert.Equal(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), INI_LEGGI(w.inifile, "GENERAL", "WORKING DIR", ""))
        Finally
            Close(w)
        End Try
    End Sub

    <Fact>
    Public Sub ExitAsksAndDecliningKeepsTheWindow()
        Dim w As Procedura_guidata = NewWizard()
        Try
            Answer(Result(DialogResult.Cancel))
            w.ExitToolStripMenuItem.PerformClick()
            Assert.Contains(R.FinePrg, Seen.Single())
            Assert.False(w.IsDisposed)
            Assert.True(w.Visible)
        Finally
            Close(w)
        End Try
        Assert.True(w.IsDisposed)
    End Sub

    <Fact>
    Public Sub EasySetupInitLeavesOnlyTheFileMenu()
        Dim w As Procedura_guidata = NewWizard()
        Try
            w.EasySetupInit()
            Assert.Equal(New ToolStripItem() {w.FileToolStripMenuItem1}, w.MenuStrip1.Items.Cast(Of ToolStripItem)())
        Finally
            Close(w)
        End Try
    End Sub

End Class
