Imports EasyZ204
Imports R = EasyZ204.My.Resources.Resources

' The jobs that talk to the board, against its stand-in on Port.
Public Class BoardTest

    ' From the welcome page through the manual connection, to the board at this address.
    Private Shared Sub Connect(ByVal w As Procedura_guidata, ByVal address As Integer)
        w.btnAvanti.PerformClick()
        w.btnRicercaMan.PerformClick()
        w.cmbModbusCom.SelectedItem = Port
        w.numModbusAddr.Value = address
        ' Answer clears Seen and queues OK for the dialog that the next click opens, so Seen(0)
        ' afterwards holds that dialog's text.
        Answer(Result(DialogResult.OK))
        w.btnAvanti.PerformClick()
    End Sub

    <Fact>
    Public Sub AutomaticSearchFindsTheBoard()
        Board("start 7 3 200 0")
        Dim w As Procedura_guidata = NewWizard()
        Try
            w.btnAvanti.PerformClick()
            Answer(Result(DialogResult.OK))
            w.btnRicercaAut.PerformClick()
            ' The search page is already on show when the click returns; the search goes on while
            ' WaitFor polls for the connected page.
            Assert.Same(w.TabPage31, Page(w))
            WaitFor(Function() Page(w) Is w.TabPage27, 30)
            Assert.Contains(R.ConnessoaZ, Seen(0))
            Assert.Equal(Port, w.cmbModbusCom.SelectedItem)
            ' Index 0 for baud and parity: the board was found with the first entry of both lists.
            Assert.Equal(0, w.cmbModbusBaud.SelectedIndex)
            Assert.Equal(0, w.cmbModbusParity.SelectedIndex)
            Assert.Equal(3D, w.numModbusAddr.Value)
            Assert.Equal(R.StConnesso & "200", w.txtStato.Text)
        Finally
            Close(w)
            Board("stop 7")
        End Try
    End Sub

    <Fact>
    Public Sub AutomaticSearchWithNoBoardAnsweringSaysSoAndTheStopButtonEndsIt()
        Dim w As Procedura_guidata = NewWizard()
        Try
            ' p.Requests counts the requests that reach the port; waiting for the first proves the
            ' search is running before Stop is clicked.
            Using p As New Peer(AddressOf OtherAddress)
                w.btnAvanti.PerformClick()
                w.btnRicercaAut.PerformClick()
                WaitFor(Function() p.Requests > 0, 5)
                w.btnStopRicAut.PerformClick()
                Assert.Same(w.TabPage30, Page(w))
                ' Stop must end the search itself, not only change the page: no request may arrive
                ' in the next 500 ms.
                Dim asked As Integer = p.Requests
                Dim clock As Stopwatch = Stopwatch.StartNew()
                WaitFor(Function() clock.ElapsedMilliseconds > 500, 1)
                Assert.Equal(asked, p.Requests)

                ' OK answers the message that ends the second, full search.
                Answer(Result(DialogResult.OK))
                w.btnRicercaAut.PerformClick()
                ' Every address on every port, /dev/ttyS0 too where there is one.
                WaitFor(Function() Page(w) Is w.TabPage30, 120)
                Assert.Contains(R.NonTrovatoZ, Seen(0))
                Assert.Equal(R.StNonConnesso, w.txtStato.Text)
            End Using
        Finally
            Close(w)
        End Try
    End Sub

    <Fact>
    Public Sub ManualConnectionChecksTheBoardAndItsFirmware()
        Board("start 7 3 200 0")
        Dim w As Procedura_guidata = NewWizard()
        Try
            Connect(w, 3)
            Assert.Same(w.TabPage27, Page(w))
            Assert.Contains(R.ConnessoaZ, Seen(0))
            Assert.Equal(R.StConnesso & "200", w.txtStato.Text)

            w.ButtonHome.PerformClick()
            w.btnIndietro.PerformClick()
            Connect(w, 4)
            Assert.Same(w.TabPage1, Page(w))
            Assert.Contains(R.NonConnessoaZ, Seen(0))
            Assert.Equal(R.StNonConnesso, w.txtStato.Text)
        Finally
            Close(w)
            Board("stop 7")
        End Try
    End Sub

    ''' <summary>
    ''' Assert.Equal on these arrays compares them item by item, so a single differing field fails
    ''' the check.
    ''' </summary>
    Private Shared Function Fields(ByVal w As Procedura_guidata) As Object()
        Return {w.ComboBoxNewBaud.SelectedIndex, w.ComboBoxINType.SelectedIndex, w.ComboBoxTipoUscita.SelectedIndex, w.NumericUpDownDelay.Value,
                w.NumericUpDownModbusNewAddr2.Value, w.ComboBoxNewParity.SelectedIndex, w.NumericUpDownStartInput.Value, w.NumericUpDownStopInput.Value,
                w.NumericUpDownStartOutI.Value, w.NumericUpDownStopOutI.Value, w.NumericUpDownStartOutV.Value, w.NumericUpDownStopOutV.Value}
    End Function

    <Fact>
    Public Sub SentConfigurationLoadsBackFromTheBoard()
        Board("start 7 3 200 0")
        Dim w As Procedura_guidata = NewWizard()
        Dim again As Procedura_guidata = Nothing
        Try
            Connect(w, 3)
            w.btnNuovaCfg.PerformClick()
            w.ComboBoxINType.SelectedIndex = 2
            w.NumericUpDownStartInput.Value = 10
            w.NumericUpDownStopInput.Value = 500
            w.NumericUpDownStartOutI.Value = 2000
            w.NumericUpDownStopOutI.Value = 18000
            w.NumericUpDownStartOutV.Value = 100
            w.NumericUpDownStopOutV.Value = 9000
            w.btnAvanti.PerformClick()
            w.cmbMBon.SelectedIndex = 1
            w.NumericUpDownModbusNewAddr2.Value = 9
            w.ComboBoxNewBaud.SelectedIndex = 3
            w.ComboBoxNewParity.SelectedIndex = 2
            w.NumericUpDownDelay.Value = 7
            w.btnAvanti.PerformClick()
            Answer(Result(DialogResult.OK))
            w.Btn_InviaCfg.PerformClick()
            Assert.Contains(R.SendOk, Seen(0))

            ' A second wizard whose fields, as the NotEqual below shows, differ from w's until
            ' they are read from the board.
            again = Shown(New Procedura_guidata())
            Connect(again, 3)
            Assert.NotEqual(Fields(w), Fields(again))
            again.btnModCfg.PerformClick()
            Answer(Result(DialogResult.OK))
            again.btnLoadStrum.PerformClick()
            Assert.Contains(R.ReadOk, Seen(0))
            Assert.Same(again.TabPage29, Page(again))
            Assert.Equal(Fields(w), Fields(again))

            ' The delay sent from the second wizard and read back through the first shows that the
            ' write reached the board.
            again.NumericUpDownDelay.Value = 11
            Answer(Result(DialogResult.OK))
            again.btnSendStrum.PerformClick()
            Assert.Contains(R.SendOk, Seen(0))
            w.ButtonTornaMenuCfg.PerformClick()
            w.btnModCfg.PerformClick()
            Answer(Result(DialogResult.OK))
            w.btnLoadStrum.PerformClick()
            Assert.Equal(11D, w.NumericUpDownDelay.Value)
        Finally
            If again IsNot Nothing Then Close(again)
            Close(w)
            Board("stop 7")
        End Try
    End Sub

    <Fact>
    Public Sub OfflineSendingFindsTheBoardAndSends()
        Board("start 7 1 200 0")
        Dim w As Procedura_guidata = NewWizard()
        Try
            ToMenu(w)
            w.btnModCfg.PerformClick()
            ' FileName types the default.z204 path that NewWizard set and accepts the open dialog.
            Answer(FileName(EasyZ204.Procedura_guidata.default_ini))
            w.btnLoadFile.PerformClick()
            ' No board is connected here, so the send has to find it first: the checks after it
            ' show the port and firmware it found.
            Answer(Result(DialogResult.OK))
            w.btnSendStrum.PerformClick()
            Assert.Contains(R.SendOk, Seen(0))
            Assert.Equal(Port, w.cmbModbusCom.SelectedItem)
            Assert.Equal(R.StConnesso & "200", w.txtStato.Text)
        Finally
            Close(w)
            Board("stop 7")
        End Try
    End Sub

    <Fact>
    Public Sub SendingToSeveralBoardsGivesEachItsNewAddress()
        Board("start 7 3 200 0")
        Dim w As Procedura_guidata = NewWizard()
        Try
            Connect(w, 3)
            w.btnModCfg.PerformClick()
            Answer(Result(DialogResult.OK))
            w.btnLoadStrum.PerformClick()
            w.btnSendMultipleStrum.PerformClick()
            Assert.Same(w.TabPage10, Page(w))
            w.numAddrSendMult.Value = 12
            Answer(Result(DialogResult.OK))
            w.btn_sendClone.PerformClick()
            Assert.Contains(R.SendOk, Seen(0))
            Assert.Equal(12, Master(3).Read_Holding_Registers(5, 1)(0) >> 8)
            ' Back from the several-boards page leads to the configuration page, TabPage29.
            w.btnIndietro.PerformClick()
            Assert.Same(w.TabPage29, Page(w))
        Finally
            Close(w)
            Board("stop 7")
        End Try
    End Sub

    <Fact>
    Public Sub TestPageShowsTheBoardsLiveInput()
        Board("start 7 3 200 12.5")
        Dim w As Procedura_guidata = NewWizard()
        Try
            Connect(w, 3)
            w.btnTestCfg.PerformClick()
            Assert.Same(w.TabPage33, Page(w))
            ' CStr(12.5F) formats with the current culture, as the wizard's text is expected to.
            WaitFor(Function() w.TextBoxIngresso.Text = CStr(12.5F), 5)
            w.ButtonHome.PerformClick()
        Finally
            Close(w)
            Board("stop 7")
        End Try
    End Sub

End Class
