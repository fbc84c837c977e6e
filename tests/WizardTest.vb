Imports EasyZ204
Imports R = EasyZ204.My.Resources.Resources

''' <summary>
''' Walks the wizard's pages with the Next, Back and Home buttons and checks which tab page is
''' shown. It also checks the defaults of a new configuration and how one field's choice changes the
''' range, state and pictures of others. Finally it runs a save and load round trip through a .z204
''' file, including a file with a missing line.
''' </summary>
Public Class WizardTest

    <Fact>
    Public Sub NextBackAndHomeMoveBetweenThePages()
        Dim w As Procedura_guidata = NewWizard()
        Try
            w.btnAvanti.PerformClick()
            Assert.Same(w.TabPage30, Page(w))
            Assert.True(w.btnIndietro.Enabled)
            ' On TabPage30 Next is disabled, so leaving that page forward needs one of its own
            ' buttons.
            Assert.False(w.btnAvanti.Enabled)
            w.btnIndietro.PerformClick()
            Assert.Same(w.TabPage35, Page(w))
            ToMenu(w)
            Assert.Same(w.TabPage27, Page(w))
            Assert.False(w.btnTestCfg.Enabled)
            w.btnIndietro.PerformClick()
            Assert.Same(w.TabPage30, Page(w))
            ' After btnOffline, Home is expected to return to TabPage30 rather than to the menu.
            w.btnOffline.PerformClick()
            w.ButtonHome.PerformClick()
            Assert.Same(w.TabPage30, Page(w))
        Finally
            Close(w)
        End Try
    End Sub

    <Fact>
    Public Sub NewConfigurationLoadsTheDefaultsAndGoesThroughItsPages()
        Dim w As Procedura_guidata = NewWizard()
        Try
            ToMenu(w)
            w.btnNuovaCfg.PerformClick()
            Assert.Same(w.TabPage2, Page(w))
            Assert.Equal(0, w.ComboBoxINType.SelectedIndex)
            Assert.Equal(150D, w.NumericUpDownStopInput.Value)
            Assert.Equal(4000D, w.NumericUpDownStartOutI.Value)
            Assert.Equal(0, w.cmbMBon.SelectedIndex)
            w.btnAvanti.PerformClick()
            Assert.Same(w.TabPage7, Page(w))
            w.btnAvanti.PerformClick()
            Assert.Same(w.TabPage26, Page(w))
            w.btnIndietro.PerformClick()
            w.btnIndietro.PerformClick()
            Assert.Same(w.TabPage2, Page(w))
            ' Walking the pages of a new configuration must raise no message.
            Assert.Empty(Seen)
        Finally
            Close(w)
        End Try
    End Sub

    ''' <summary>
    ''' Compares images by their top-left pixel only, so it tells apart just pictures whose corner
    ''' colours differ.
    ''' </summary>
    Private Shared Function Colour(ByVal i As Drawing.Image) As Drawing.Color
        Return CType(i, Drawing.Bitmap).GetPixel(0, 0)
    End Function

    <Fact>
    Public Sub FieldRulesFollowTheChoices()
        Dim w As Procedura_guidata = NewWizard()
        Try
            ToMenu(w)
            w.btnNuovaCfg.PerformClick()

            ' Input type index 2 raises both stop limits to 850, turns the first dip picture off
            ' and turns the second on.
            w.ComboBoxINType.SelectedIndex = 2
            Assert.Equal(850D, w.NumericUpDownStopInput.Maximum)
            Assert.Equal(850D, w.NumericUpDownStopInput2.Maximum)
            Assert.Equal(Colour(R.dip_generic_off), Colour(w.PictureBoxDip1InputScale.BackgroundImage))
            Assert.Equal(Colour(R.dip_generic_on), Colour(w.PictureBoxDip2InputScaleNew.BackgroundImage))

            ' Output type 1 enables only the voltage group. Setting the analog output choice to
            ' index 1 then disables that group and the output type choice, and shows the switch
            ' picture in its up position.
            w.ComboBoxTipoUscita.SelectedIndex = 1
            Assert.False(w.DratefenGroupBoxUscitaAnalogicaCorrente.Enabled)
            Assert.True(w.DratefenGroupBoxUscitaAnalogicaTensione.Enabled)
            w.ComboBoxEnableUscitaAnalogica.SelectedIndex = 1
            Assert.False(w.DratefenGroupBoxUscitaAnalogicaTensione.Enabled)
            Assert.False(w.ComboBoxTipoUscita.Enabled)
            Assert.Equal(Colour(R.deviatore_su), Colour(w.PictureBoxAnalogOutputOld.Image))

            ' The protocol group follows cmbMBon both ways: index 1 enables it and index 0
            ' disables it again.
            w.cmbMBon.SelectedIndex = 1
            Assert.True(w.DratefenGroupBoxProtocol.Enabled)
            w.cmbMBon.SelectedIndex = 0
            Assert.False(w.DratefenGroupBoxProtocol.Enabled)
        Finally
            Close(w)
        End Try
    End Sub

    <Fact>
    Public Sub SavedConfigurationLoadsBackAndABrokenFileShowsTheError()
        Dim w As Procedura_guidata = NewWizard()
        ' A fresh random folder keeps the saved files of separate runs apart.
        Dim dir As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Try
            ToMenu(w)
            w.btnNuovaCfg.PerformClick()
            w.ComboBoxINType.SelectedIndex = 3
            w.NumericUpDownStopInput.Value = 1000
            w.cmbMBon.SelectedIndex = 1
            w.NumericUpDownModbusNewAddr2.Value = 7
            w.btnAvanti.PerformClick()
            w.btnAvanti.PerformClick()
            Answer(FileName(Path.Combine(dir, "a.z204")))
            w.btnSaveCfgFile.PerformClick()

            ' The fields are set back before loading, so the checks after the load prove that the
            ' values 3, 1000, 1 and 7 came from the file.
            w.ComboBoxINType.SelectedIndex = 0
            w.cmbMBon.SelectedIndex = 0
            w.NumericUpDownModbusNewAddr2.Value = 1
            w.ButtonTornaMenuCfg.PerformClick()
            Assert.Same(w.TabPage27, Page(w))
            w.btnModCfg.PerformClick()
            Answer(FileName(Path.Combine(dir, "a.z204")))
            w.btnLoadFile.PerformClick()
            Assert.Same(w.TabPage29, Page(w))
            Assert.Equal(3, w.ComboBoxINType.SelectedIndex)
            Assert.Equal(1000D, w.NumericUpDownStopInput.Value)
            Assert.Equal(1, w.cmbMBon.SelectedIndex)
            Assert.Equal(7D, w.NumericUpDownModbusNewAddr2.Value)

            ' b.z204 is a copy of a.z204 that leaves out every line starting with STOP OUT I, so
            ' one key is missing.
            File.WriteAllLines(Path.Combine(dir, "b.z204"), File.ReadAllLines(Path.Combine(dir, "a.z204")).Where(Function(l) Not l.StartsWith("STOP OUT I")))
            w.btnIndietro.PerformClick()
            ' The answers are the file name and then OK for two messages. The second message must
            ' carry the load error, and afterwards the wizard must be on TabPage28.
            Answer(FileName(Path.Combine(dir, "b.z204")), Result(DialogResult.OK), Result(DialogResult.OK))
            w.btnLoadFile.PerformClick()
            Assert.Contains(R.ErrLoadFile, Seen(1))
            Assert.Same(w.TabPage28, Page(w))
        Finally
            Close(w)
        End Try
    End Sub

End Class
