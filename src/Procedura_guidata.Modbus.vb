' Partial form class that walks the user through configuring an instrument over Modbus RTU on a
' serial port, and also handles language, working folder, help and update-check menu actions.
' Navigation handlers set the shared stato field, call nuovaTab, and enable or disable
' btnAvanti/btnIndietro to match. sendModbus packs the form's controls into holding registers 2-11
' and then writes register 49. receiveModbus reads registers 2-11 back and unpacks them with the
' same layout, and Timer4 polls registers 46-47 for a live float reading. Each exchange opens mCom
' from the port, baud and parity combo boxes, binds it to mRtu, and closes it again on success or
' in the error path.
Imports System.IO.Ports
Imports Controlli
Partial Public Class Procedura_guidata

    'SERIALE
    Private mCom As New clsSeriale
    ''' <summary>
    ''' sendModbus, receiveModbus and Timer4_Tick each bind mRtu to mCom with Modbus_setSerial and
    ''' reset its Address, nRetry and Timeout, so settings left from an earlier exchange do not
    ''' carry over.
    ''' </summary>
    Private mRtu As New clsModbus

    Private tabs(-1) As TabPage

    'Stato e menu di navigazione
    'Questi parametri indicano dove ci troviamo all'interno della procedura
    Private stato As Integer = 0

    'Modbus
    '1)Configurato
    '2)Trasmesso

    Private Sub loadCfgDefFromFile()
        ' Keys are read from the CONFIGURATION section of default_ini in a fixed order. The first
        ' value that CDec cannot convert, or that falls outside a control's Minimum/Maximum,
        ' throws into the Catch. Controls set before that point keep their new values and the rest
        ' keep their old ones.
        Try
            Dim ifn As String = default_ini
            'Lettura file Configurazione di default

            decodeCmb(ComboBoxINType, INI_LEGGI(ifn, sezMain, KeyInputType, ""))
            decodeCmb(ComboBoxEnableUscitaAnalogica, INI_LEGGI(ifn, sezMain, KeyEnableUscitaAnalogica, ""))
            decodeCmb(ComboBoxTipoUscita, INI_LEGGI(ifn, sezMain, KeyTipoUscita, ""))

            NumericUpDownStartInput.Value = CDec(INI_LEGGI(ifn, sezMain, KeyStartInput, ""))
            NumericUpDownStopInput.Value = CDec(INI_LEGGI(ifn, sezMain, KeyStopInput, ""))
            NumericUpDownStartOutI.Value = CDec(INI_LEGGI(ifn, sezMain, KeyStartOutI, ""))
            NumericUpDownStopOutI.Value = CDec(INI_LEGGI(ifn, sezMain, KeyStopOutI, ""))
            NumericUpDownStartInput2.Value = CDec(INI_LEGGI(ifn, sezMain, KeyStartInput2, ""))
            NumericUpDownStopInput2.Value = CDec(INI_LEGGI(ifn, sezMain, KeyStopInput2, ""))
            NumericUpDownStartOutV.Value = CDec(INI_LEGGI(ifn, sezMain, KeyStartOutV, ""))
            NumericUpDownStopOutV.Value = CDec(INI_LEGGI(ifn, sezMain, KeyStopOutV, ""))

            decodeCmb(cmbMBon, INI_LEGGI(ifn, sezMain, keyModConfiguration, ""))
            NumericUpDownModbusNewAddr2.Value = CDec(INI_LEGGI(ifn, sezMain, keyModAddr, ""))
            decodeCmb(ComboBoxNewBaud, INI_LEGGI(ifn, sezMain, keyModBaud, ""))
            decodeCmb(ComboBoxNewParity, INI_LEGGI(ifn, sezMain, keyModParity, ""))
            NumericUpDownDelay.Value = CDec(INI_LEGGI(ifn, sezMain, keyModResponse, ""))

        Catch ex As Exception
            visualizzaMsgErrore(My.Resources.ErrLoadFileDef, ex)
        End Try
    End Sub


    Private Sub btnTestCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestCfg.Click
        ' State 10 starts Timer4, which reopens the port and polls the instrument on every tick
        ' until ButtonHome or a failed connection check stops it.
        stato = 10
        nuovaTab()
        btnAvanti.Enabled = False
        btnIndietro.Enabled = True

        Timer4.Start()

    End Sub


    ''' <summary>
    ''' Splits a value into two 16-bit words, high word first: 70000 gives reply(ind)=1 and
    ''' reply(ind+1)=4464. reply must have room for ind+1, and values of 2^32 or more leave more
    ''' than 16 bits in the first slot.
    ''' </summary>
    Private Sub setUnsignedLong(ByRef reply() As Integer, ByVal ind As Integer, ByVal v As ULong)
        reply(ind) = v \ (UShort.MaxValue + 1)
        reply(ind + 1) = v Mod (UShort.MaxValue + 1)
    End Sub

    ''' <summary>
    ''' Returns True only when every checked write gets a non-empty reply. An empty reply or an
    ''' exception closes the port through sendModbusError and returns False. pBar1 is advanced to
    ''' 100 as the writes progress.
    ''' </summary>
    Function sendModbus(ByRef pBar1 As ProgressBar, Optional ByVal sh As Boolean = True) As Boolean
        Try

            'Setup seriale modbus
            If mCom.Serial_isOpen() Then mCom.Serial_Close()
            ' The baud item's text up to its first space is taken as the rate, so an item such as
            ' "9600 baud" gives 9600. An item with no space makes Substring throw, which is
            ' handled by the Catch.
            Dim baud As String = cmbModbusBaud.Items(cmbModbusBaud.SelectedIndex)
            baud = baud.Substring(0, baud.IndexOf(" "))
            Dim par As Parity
            ' Parity index 0 maps to None and 2 maps to Even; any other index, including 1 or -1,
            ' maps to Odd.
            If cmbModbusParity.SelectedIndex = 0 Then
                par = Parity.None
            ElseIf cmbModbusParity.SelectedIndex = 2 Then
                par = Parity.Even
            Else
                par = Parity.Odd
            End If
            ' Opens the selected port name with 8 data bits, one stop bit and no handshake.
            mCom.Serial_Open(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), CInt(baud), par, 8, StopBits.One, 300, Handshake.None)

            'impostazione modbus
            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 3
            mRtu.Address = numModbusAddr.Value
            ' The write timeout of 3000 is larger than the 600 used for reading and the 1000 used
            ' for polling.
            mRtu.Timeout = 3000

            'Scrivi configurazione
            ' Only the first two elements are written at each step. The array is reused for
            ' registers 2-11 in pairs.
            Dim reply(2) As Integer

            ' Register 2 receives the combo index itself, so reordering that combo's items changes
            ' the value written.
            reply(0) = ComboBoxNewBaud.SelectedIndex
            Dim tmp As Integer = ComboBoxINType.SelectedIndex
            ' Register 3 packs two indices: input type in the low two bits and output type times 4
            ' above them. For example, input type 2 with output type 1 gives 2 + 4 = 6, which
            ' receiveModbus splits back with And 3 and And 4. This assumes the input-type index
            ' stays below 4.
            tmp += ComboBoxTipoUscita.SelectedIndex * 4
            reply(1) = tmp

            If mRtu.Write_Multiple_Register(2, 2, reply).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If


            ' Register 4 holds the response delay. Register 5 puts the new address in the high
            ' byte and the parity index in the low byte, so address 17 with parity 2 gives 17*256
            ' + 2 = 4354.
            reply(0) = NumericUpDownDelay.Value
            tmp = NumericUpDownModbusNewAddr2.Value * 256
            reply(1) = tmp + ComboBoxNewParity.SelectedIndex
            If mRtu.Write_Multiple_Register(4, 2, reply).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If

            ' Registers 6-7 hold input start and stop scaled by 10. They come from the plain
            ' controls when output-type index is 0 and from the "2" controls otherwise. For
            ' example, 4.5 is sent as 45; assigning to Integer rounds away any further decimals.
            If ComboBoxTipoUscita.SelectedIndex = 0 Then
                reply(0) = NumericUpDownStartInput.Value * 10
            Else
                reply(0) = NumericUpDownStartInput2.Value * 10
            End If
            pBar1.Value = 10
            If ComboBoxTipoUscita.SelectedIndex = 0 Then
                reply(1) = NumericUpDownStopInput.Value * 10
            Else
                reply(1) = NumericUpDownStopInput2.Value * 10
            End If
            If mRtu.Write_Multiple_Register(6, 2, reply).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            ' Registers 8-9 and 10-11 are sent unscaled, in the order OutI start/stop then OutV
            ' start/stop, which receiveModbus reads back as reply(1) to reply(4).
            reply(0) = NumericUpDownStartOutI.Value
            reply(1) = NumericUpDownStopOutI.Value

            If mRtu.Write_Multiple_Register(8, 2, reply).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If

            'uscita analogica 2
            reply(0) = NumericUpDownStartOutV.Value
            reply(1) = NumericUpDownStopOutV.Value
            If mRtu.Write_Multiple_Register(10, 2, reply).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If

            pBar1.Value = 20

            'nxt: preab comando 
            pBar1.Value = 30
            pBar1.Value = 90

            'Scrittura 49 (applicazione modifiche)
            If mRtu.Write_Single_Register(49, &HC1C0).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If

            'commit
            mRtu.Write_Single_Register(49, &HC1A0)

            ' Reached after the second write to register 49 whatever its reply, since only the
            ' first write to 49 is checked.
            pBar1.Value = 100
            mCom.Serial_Close()

            ' With sh False this message is skipped and sendModbusError also stays silent, so the
            ' caller learns the outcome only from the return value.
            If sh = True Then
                visualizzaMsg(My.Resources.SendOk)
            End If
            Return True
        Catch ex As Exception
            sendModbusError(ex, sh)
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Rebuilds a 32-bit float from two registers, high word at ind and low word at ind+1, laying
    ''' the bytes out least significant first for BitConverter on a little-endian machine. For
    ''' example, &amp;H3F80 and 0 give bytes 00 00 80 3F, which is 1.0. An empty reply returns
    ''' Nothing, which for Single is 0.
    ''' </summary>
    Private Function getFloat(ByRef reply() As Integer, ByVal ind As Integer) As Single
        Dim bRes(3) As Byte
        If reply.Length = 0 Then Return Nothing
        bRes(1) = reply(ind + 1) \ 256
        bRes(0) = reply(ind + 1) Mod 256
        bRes(3) = reply(ind + 0) \ 256
        bRes(2) = reply(ind + 0) Mod 256
        Return BitConverter.ToSingle(bRes, 0)
    End Function

    ''' <summary>
    ''' Inverse of getFloat: 1.0 gives bytes 00 00 80 3F from GetBytes, so reply(ind)=&amp;H3F80
    ''' (16256) and reply(ind+1)=0.
    ''' </summary>
    Private Sub setFloat(ByRef reply() As Integer, ByVal ind As Integer, ByVal s As Single)
        Dim bRes() As Byte = BitConverter.GetBytes(s)
        reply(ind + 1) = bRes(1) * 256 + bRes(0)
        reply(ind + 0) = bRes(3) * 256 + bRes(2)
    End Sub

    ''' <summary>
    ''' Closes the port if it is still open so the next exchange can reopen it. SendErr is shown
    ''' only when sh is True; ex is Nothing for empty-reply failures.
    ''' </summary>
    Private Sub sendModbusError(ByRef ex As Exception, ByVal sh As Boolean)
        If mCom.Serial_isOpen Then
            mCom.Serial_Close()
        End If
        If sh Then
            visualizzaMsgErrore(My.Resources.SendErr, ex)
        End If
    End Sub

    ''' <summary>
    ''' receiveModbus runs directly in this click handler while both load buttons are disabled.
    ''' Success moves to state 9 and failure to state 1 with the not-connected status; the buttons
    ''' and pBar2 are restored in both cases.
    ''' </summary>
    Private Sub btnLoadStrum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadStrum.Click
        btnLoadFile.Enabled = False
        btnLoadStrum.Enabled = False
        pBar2.Value = 0
        pBar2.Visible = True
        If receiveModbus() Then
            stato = 9
            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
        Else
            stato = 1
            txtStato.Text = My.Resources.StNonConnesso
            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
        End If
        btnLoadFile.Enabled = True
        btnLoadStrum.Enabled = True
        pBar2.Value = 0
        pBar2.Visible = False
    End Sub

    ''' <summary>
    ''' Inverse of setUnsignedLong: words 1 and 4464 give 1*65536 + 4464 = 70000. CLng widens the
    ''' high word first, so the product is computed as Long.
    ''' </summary>
    Private Function getUnsignedLong(ByRef reply() As Integer, ByVal ind As Integer) As ULong
        Return CLng(reply(ind)) * (UShort.MaxValue + 1) + reply(ind + 1)
    End Function

    ''' <summary>
    ''' Reads registers 2-6 and 7-11 in two requests and fills the controls using the inverse of
    ''' sendModbus's packing. Returns True only if both reads return data and nothing throws.
    ''' </summary>
    Private Function receiveModbus() As Boolean
        Try
            'Setup seriale modbus
            If mCom.Serial_isOpen() Then mCom.Serial_Close()
            Dim baud As String = cmbModbusBaud.Items(cmbModbusBaud.SelectedIndex)
            baud = baud.Substring(0, baud.IndexOf(" "))
            Dim par As Parity
            If cmbModbusParity.SelectedIndex = 0 Then
                par = Parity.None
            ElseIf cmbModbusParity.SelectedIndex = 2 Then
                par = Parity.Even
            Else
                par = Parity.Odd
            End If
            mCom.Serial_Open(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), CInt(baud), par, 8, StopBits.One, 300, Handshake.None)

            'impostazione modbus
            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 3
            mRtu.Address = numModbusAddr.Value
            mRtu.Timeout = 300

            'preab
            pBar2.Value = 10
            ' The timeout is raised to 600 before the first read, so the 300 set above never
            ' applies to a request.
            mRtu.Timeout = 600

            'leggi configurazione sens1
            ' Registers 2-6 map to baud, packed types, response delay, address/parity and the
            ' input start, the same layout sendModbus writes.
            Dim reply() As Integer = mRtu.Read_Holding_Registers(2, 5)
            If reply.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If

            ComboBoxNewBaud.SelectedIndex = reply(0)
            ' For example, register 3 = 6 gives input type 6 And 3 = 2 and output type (6 And 4)/4
            ' = 1.
            ComboBoxINType.SelectedIndex = reply(1) And 3
            ComboBoxTipoUscita.SelectedIndex = (reply(1) And 4) / 4
            NumericUpDownDelay.Value = reply(2)
            ' For example, 4354 gives address (4354 And &HFF00)/256 = 17 and parity 4354 And 3 =
            ' 2; only the low two bits are read for parity.
            NumericUpDownModbusNewAddr2.Value = (reply(3) And &HFF00) / 256
            ComboBoxNewParity.SelectedIndex = reply(3) And 3
            pBar2.Value = 30
            ' The single start register fills both the plain and the "2" input controls, divided
            ' by 10 so that 45 becomes 4.5; the stop register below is handled the same way.
            NumericUpDownStartInput.Value = reply(4) / 10
            NumericUpDownStartInput2.Value = reply(4) / 10
            ' This read starts at register 7, so reply(0) is register 7 and reply(1) to reply(4)
            ' are registers 8-11.
            reply = mRtu.Read_Holding_Registers(7, 5)
            If reply.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            NumericUpDownStopInput.Value = reply(0) / 10
            NumericUpDownStopInput2.Value = reply(0) / 10


            NumericUpDownStartOutI.Value = reply(1)
            NumericUpDownStopOutI.Value = reply(2)
            NumericUpDownStartOutV.Value = reply(3)
            NumericUpDownStopOutV.Value = reply(4)

            ' These two combos get fixed indices instead of values read from the instrument. When
            ' the indices change, their SelectedIndexChanged handlers run, and cmbMBon at 1 shows
            ' the protocol groups.
            ComboBoxEnableUscitaAnalogica.SelectedIndex = 0

            cmbMBon.SelectedIndex = 1

            pBar2.Value = 100
            mCom.Serial_Close()
            visualizzaMsg(My.Resources.ReadOk)
            Return True
        Catch ex As Exception
            rcvModbusError(ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Unlike sendModbusError, this always shows the message.
    ''' </summary>
    Private Sub rcvModbusError(ByVal ex As Exception)
        If mCom.Serial_isOpen Then mCom.Serial_Close()
        visualizzaMsgErrore(My.Resources.ReadErr, ex)
    End Sub

    ''' <summary>
    ''' When offline is set and ricercaOffline returns False, the send is abandoned. The state goes
    ''' to 1, parity and baud reset to their first items, and the port list is refreshed once and
    ''' then by Timer2.
    ''' </summary>
    Private Sub btnSendStrum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendStrum.Click
        If offline Then
            If Not ricercaOffline() Then
                stato = 1
                txtStato.Text = My.Resources.StNonConnesso
                nuovaTab()
                btnIndietro.Enabled = False
                btnAvanti.Enabled = True
                cmbModbusParity.SelectedIndex = 0
                cmbModbusBaud.SelectedIndex = 0
                Timer2_action()
                Timer2.Start()
                Exit Sub
            End If
        End If
        btnChangeCfg.Enabled = False
        btnSendStrum.Enabled = False
        pBar3.Value = 0
        pBar3.Visible = True
        ' The return value is ignored because sendModbus reports the outcome through its own
        ' messages; nuovaTab below runs without any change to stato.
        sendModbus(pBar3)
        btnChangeCfg.Enabled = True
        btnSendStrum.Enabled = True
        pBar3.Value = 0
        pBar3.Visible = False
        nuovaTab()
    End Sub

    Private Sub btnChangeCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeCfg.Click
        stato = 3
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = True
    End Sub

    ''' <summary>
    ''' On each tick the handler reopens the port, checks the connection, reads registers 46-47 as a
    ''' float into TextBoxIngresso, and closes the port. An exception only closes the port, so the
    ''' timer keeps ticking and tries again.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Try
            'Setup seriale modbus
            Dim baud As String = cmbModbusBaud.Items(cmbModbusBaud.SelectedIndex)
            baud = baud.Substring(0, baud.IndexOf(" "))
            Dim par As Parity
            If cmbModbusParity.SelectedIndex = 0 Then
                par = Parity.None
            ElseIf cmbModbusParity.SelectedIndex = 2 Then
                par = Parity.Even
            Else
                par = Parity.Odd
            End If
            mCom.Serial_Open(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), CInt(baud), par, 8, StopBits.One, 300, Handshake.None)
            'impostazione modbus
            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 3
            mRtu.Address = numModbusAddr.Value
            mRtu.Timeout = 1000

            'check connection attivazione disattivazione reset
            If Not checkConnected(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), CInt(baud), par, numModbusAddr.Value) Then
                ' A failed check stops the timer and returns to state 1, but this tick still goes
                ' on to the read below.
                Timer4.Stop()
                visualizzaMsg(My.Resources.CambioParModbus)

                stato = 1
                txtStato.Text = My.Resources.StNonConnesso
                btnAvanti.Enabled = False
                btnIndietro.Enabled = False
                nuovaTab()

            End If

            pBarReading.Value = 0
            ' An empty reply makes getFloat return 0, which is then shown as the reading.
            Dim reply() As Integer = mRtu.Read_Holding_Registers(46, 2)
            'Valore canale A in ingresso [mA/mV]
            TextBoxIngresso.Text = getFloat(reply, 0)
            pBarReading.Value = 10

            'totalizzatore 

            pBarReading.Value = 40
            pBarReading.Value = 50

            pBarReading.Value = 70


            pBarReading.Value = 80

            pBarReading.Value = 100
            mCom.Serial_Close()
        Catch ex As Exception
            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Every close, including Me.Close from the Exit menu item, asks for confirmation; declining
    ''' sets Cancel and the form stays open.
    ''' </summary>
    Private Sub Procedura_guidata_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not visualizzaConfermaMsg(My.Resources.FinePrg) Then
            e.Cancel = True
        End If
    End Sub
    

    ''' <summary>
    ''' Section and key names used by loadCfgDefFromFile. Changing a string means values stored
    ''' under the old key are no longer found.
    ''' </summary>
    Private sezMain As String = "CONFIGURATION"

    Private KeyInputType As String = "INPUT TYPE"
    Private KeyEnableUscitaAnalogica As String = "OUT ENABLE"
    Private KeyTipoUscita As String = "OUT TYPE"
    Private KeyStartInput As String = "START INPUT I"
    Private KeyStopInput As String = "STOP INPUT I"
    Private KeyStartOutI As String = "START OUT I"
    Private KeyStopOutI As String = "STOP OUT I"
    Private KeyStartInput2 As String = "START INPUT V"
    Private KeyStopInput2 As String = "STOP INPUT V"
    Private KeyStartOutV As String = "START OUT V"
    Private KeyStopOutV As String = "STOP OUT V"

    Private keyModConfiguration As String = "MODBUS CONFIGURATION"
    Private keyModAddr As String = "MODBUS ADDRESS"
    Private keyModBaud As String = "MODBUS BAUD"
    Private keyModParity As String = "MODBUS PARITY"
    Private keyModResponse As String = "MODBUS RESPONSE"


    'Variabili per la gestione del ricerca apparecchi
    Private VALIs(-1) As Integer
    Private dimVALIS As Integer = 0
    Private wkdir As String = ""

    Private ra_values() As String = {"0,0,1-15", "4,0,1-15", "2,0,1-15", "6,0,1-15"}
    Private ra_index As Integer = 0
    Private ra_addr As Integer = 0
    Private ra_addr_max As Integer = 0
    Private ra_total As Integer = 0
    Private ra_tent As Integer = 0
    Private ra_newAddr As Boolean = True
    ''' <summary>
    ''' When True, the three send handlers call ricercaOffline first and abandon the send if it
    ''' returns False.
    ''' </summary>
    Private offline As Boolean = False

    Sub New()
        ' The settings file lives under the user's Documents folder, in
        ' Dratefen\Easy_Z_204\Easy_Z_204.ini.
        inifile = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        inifile = IO.Path.Combine(inifile, "Dratefen")
        inifile = IO.Path.Combine(inifile, "Easy_Z_204")
        inifile = IO.Path.Combine(inifile, "Easy_Z_204.ini")

        'recupero linuga
        Try
            ' The language is applied to the thread's culture and UI culture before
            ' InitializeComponent, so the resources loaded by designer code come out in that
            ' language. An unreadable or unknown code throws and falls back to "en" in the Catch.
            cult = INI_LEGGI(inifile, sezGenerale, keyLang, "en")
            Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.CreateSpecificCulture(cult)
            Threading.Thread.CurrentThread.CurrentUICulture = Globalization.CultureInfo.CreateSpecificCulture(cult)
        Catch ex As Exception
            cult = "en"
            Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.CreateSpecificCulture(cult)
            Threading.Thread.CurrentThread.CurrentUICulture = Globalization.CultureInfo.CreateSpecificCulture(cult)
        End Try

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere il codice di inizializzazione dopo la chiamata InitializeComponent()
        'Performance issue of flickering
        Me.SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.EnableNotifyMessage Or ControlStyles.OptimizedDoubleBuffer, True)
        ' UpdateStyles applies the double-buffering styles set above to the already created
        ' window, which reduces flicker.
        Me.UpdateStyles()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' The dialog starts at the stored working folder, and the new folder is written back to
        ' the INI only when the user confirms with OK.
        wkdir = INI_LEGGI(inifile, sezGenerale, keyWkDir, "")
        Dim fol As New FolderBrowserDialog
        fol.Description = My.Resources.WorkDir
        fol.SelectedPath = wkdir 'impostazioni directory
        If fol.ShowDialog() = Windows.Forms.DialogResult.OK Then
            wkdir = fol.SelectedPath
            INI_SCRIVI(inifile, sezGenerale, keyWkDir, wkdir)
        End If
    End Sub

    Private Sub btnStopRicAut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStopRicAut.Click
        ' Stops the Timer3 search and returns to state 1 with both navigation buttons disabled.
        Timer3.Stop()
        stato = 1
        txtStato.Text = My.Resources.StNonConnesso
        nuovaTab()
        btnIndietro.Enabled = False
        btnAvanti.Enabled = False
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        showHelp()
    End Sub

    Private Sub ButtonHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHome.Click
        ' All three timers are stopped before the state change, so no poll or port-list refresh
        ' keeps running afterwards.
        Timer4.Stop()
        Timer3.Stop()
        Timer2.Stop()
        stato = 1
        txtStato.Text = My.Resources.StNonConnesso
        btnAvanti.Enabled = True
        btnIndietro.Enabled = True
        nuovaTab()
    End Sub

    Private Function convertVersionDratefen(ByVal s As String) As Version 'es: 1108
        ' Skips the first character and uses the next three as major, minor and build with
        ' revision 0, so "1108" becomes 1.0.8.0. A string shorter than four characters makes
        ' Substring throw.
        Return New Version(s.Substring(1, 1), s.Substring(2, 1), s.Substring(3, 1), 0)
    End Function

    Private Sub checkVersione()
        Dim version As Version = Nothing
        Dim pgurl As String = ""
        Dim MyXmlDoc As Xml.XmlTextReader = Nothing
        Try
            ' The update source and the expected root element name both come from the INI;
            ' clearing XmlResolver stops external DTDs and entities from being resolved.
            Dim ifn As String = INI_LEGGI(inifile, sezGenerale, keyUpdate, "")
            MyXmlDoc = New Xml.XmlTextReader(ifn)
            MyXmlDoc.XmlResolver = Nothing
            MyXmlDoc.MoveToContent()

            Dim actelement As String = ""
            ' Content is scanned only when the root element matches. The last element name seen
            ' decides whether a text node is the version or the url, so a later version or url
            ' element overwrites an earlier one.
            If MyXmlDoc.NodeType = Xml.XmlNodeType.Element And _
                MyXmlDoc.Name = INI_LEGGI(inifile, sezGenerale, keyUpdateName, "") Then
                While MyXmlDoc.Read()
                    If MyXmlDoc.NodeType = Xml.XmlNodeType.Element Then
                        actelement = MyXmlDoc.Name

                    ElseIf MyXmlDoc.NodeType = Xml.XmlNodeType.Text And MyXmlDoc.HasValue Then
                        If actelement = "version" Then
                            version = convertVersionDratefen(MyXmlDoc.Value)
                        ElseIf actelement = "url" Then
                            pgurl = MyXmlDoc.Value
                        End If

                    End If

                End While

            End If

            MyXmlDoc.Close()
            ' A missing version element, or a root name that does not match, is a failed check.
            If version Is Nothing Then
                visualizzaMsgErrore(My.Resources.Aggiornamento, Nothing)
            ElseIf Reflection.Assembly.GetExecutingAssembly.GetName.Version.CompareTo(version) < 0 Then
                If visualizzaConfermaMsg(My.Resources.nuovaVersione) Then
                    Process.Start(pgurl)
                End If

            Else
                visualizzaMsg(My.Resources.versioneAggiornata)
            End If
        Catch ex As Exception
            ' Closes the reader here as well, because the Close above is skipped when an earlier
            ' step throws.
            If MyXmlDoc IsNot Nothing Then MyXmlDoc.Close()
            visualizzaMsgErrore(My.Resources.Aggiornamento, ex)
        End Try

    End Sub

    Private Sub showHelp()
        Dim ifn As String
        Dim helpPath As String = IO.Path.Combine(IO.Path.GetDirectoryName(Application.ExecutablePath), My.Resources.HelpFile)
        Try
            ' The keyword comes from section sezHelp followed by the culture code, keyed by the
            ' current stato. For example, stato 9 under "en" reads key "9" from sezHelp & "en". If
            ' this lookup or the display throws, the help file, located next to the executable,
            ' opens without a keyword.
            ifn = INI_LEGGI(inifile, sezHelp & cult, String.Format("{0}", stato), "")
            Help.ShowHelp(Me, helpPath, HelpNavigator.KeywordIndex, ifn)
        Catch ex As Exception
            Help.ShowHelp(Me, helpPath)
        End Try

    End Sub


    ''' <summary>
    ''' Rebuilds the port list in descending text order: COM1, COM10, COM3 is sorted and reversed to
    ''' COM3, COM10, COM1. The previous index, not the previous name, is restored, so it can point
    ''' at a different port after the list changes. An out-of-range index throws and is ignored by
    ''' the empty Catch.
    ''' </summary>
    Private Sub Timer2_action()
        Try
            Dim tmpidx As Integer = cmbModbusCom.SelectedIndex

            Dim res() As String
            res = mCom.Get_Serial
            Array.Sort(res)
            Array.Reverse(res)
            cmbModbusCom.Items.Clear()
            For i As Integer = 0 To res.Length - 1
                cmbModbusCom.Items.Add(res(i))
            Next
            If res.Length > 0 Then cmbModbusCom.SelectedIndex = tmpidx

        Catch ex As Exception
            'nop
        End Try
    End Sub
    Private Sub Timer2_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2_action()
    End Sub

    Private Sub btnModCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModCfg.Click
        stato = 8
        btnAvanti.Enabled = False
        btnIndietro.Enabled = True
        nuovaTab()
    End Sub

    Private Sub ButtonTornaMenuCfg_Click(sender As Object, e As EventArgs) Handles ButtonTornaMenuCfg.Click
        stato = 7
        btnAvanti.Enabled = False
        btnIndietro.Enabled = True
        nuovaTab()
    End Sub

    Private Sub LinguaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinguaToolStripMenuItem1.Click
        cambiaLingua(True)
    End Sub

    Private Sub ControllaAggiornamentoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControllaAggiornamentoToolStripMenuItem1.Click
        checkVersione()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub btnRicercaMan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRicercaMan.Click
        ' Enters state 11 with parity at its first item and baud at index 4, starts the port-list
        ' refresh, and clears offline mode through setOffline(False).
        stato = 11
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = True
        cmbModbusParity.SelectedIndex = 0
        cmbModbusBaud.SelectedIndex = 4
        Timer2_action()
        Timer2.Start()
        setOffline(False)
    End Sub

    ''' <summary>
    ''' Forces cmbMBon to 1 and copies numAddrSendMult into the new-address control, so register 5
    ''' written by sendModbus carries that address. On failure the form goes to state 2 with baud
    ''' index 6 and restarts the port-list refresh.
    ''' </summary>
    Private Sub btn_sendClone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sendClone.Click
        If offline Then
            If Not ricercaOffline() Then
                visualizzaMsg(My.Resources.impostaAddrModbus1)
                Return
            End If
        End If
        cmbMBon.SelectedIndex = 1

        NumericUpDownModbusNewAddr2.Value = numAddrSendMult.Value

        pBarMult.Value = 0
        pBarMult.Visible = True
        Dim flagres As Boolean = sendModbus(pBarMult)
        pBarMult.Value = 0
        pBarMult.Visible = False
        If Not flagres Then
            stato = 2
            txtStato.Text = My.Resources.StNonConnesso
            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
            cmbModbusParity.SelectedIndex = 0
            cmbModbusBaud.SelectedIndex = 6
            Timer2_action()
            Timer2.Start()
        End If

    End Sub

    Private Sub btnSendMultipleStrum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendMultipleStrum.Click
        stato = 17
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = False
    End Sub

    Private Sub cmbMBon_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMBon.SelectedIndexChanged
        ' Index 0 disables the protocol group and hides both communication groups; any other
        ' index, including -1, enables and shows them.
        If cmbMBon.SelectedIndex = 0 Then
            DratefenGroupBoxProtocol.Enabled = False
            DratefenGroupBoxDipComunicazione.Visible = False
            DratefenGroupBoxDipComunicazioneNewz204.Visible = False
        Else
            DratefenGroupBoxProtocol.Enabled = True
            DratefenGroupBoxDipComunicazione.Visible = True
            DratefenGroupBoxDipComunicazioneNewz204.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Unlike btnSendStrum, an abandoned offline send fills parity and baud only when nothing is
    ''' selected (index -1), which keeps the user's earlier choice.
    ''' </summary>
    Private Sub Btn_InviaCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_InviaCfg.Click
        If offline Then
            If Not ricercaOffline() Then
                stato = 6
                nuovaTab()
                btnIndietro.Enabled = True
                btnAvanti.Enabled = False
                If cmbModbusParity.SelectedIndex = -1 Then
                    cmbModbusParity.SelectedIndex = 0
                End If
                If cmbModbusBaud.SelectedIndex = -1 Then
                    cmbModbusBaud.SelectedIndex = 0
                End If
                Timer2_action()
                Timer2.Start()
                Exit Sub
            End If
        End If
        pBar1.Value = 0
        pBar1.Visible = True
        sendModbus(pBar1)
        pBar1.Value = 0
        pBar1.Visible = False
    End Sub

    ''' <summary>
    ''' Maps a signed value to its 16-bit unsigned form: -1 becomes 65536 + (-1) = 65535.
    ''' Non-negative values pass through unchanged, so values above 65535 are not clipped.
    ''' </summary>
    Private Function Int32_To_UnsignedShort(ByVal val As Int32) As Integer
        If (val < 0) Then
            Return (UShort.MaxValue + 1) + val
        Else
            Return val
        End If
    End Function

    ''' <summary>
    ''' Inverse of Int32_To_UnsignedShort: 65535 has bit 15 set and becomes -1, 32768 becomes
    ''' -32768, and 32767 is returned as is. A nonzero And result counts as True.
    ''' </summary>
    Private Function getint(ByVal val As Int32) As Int32
        '16 bit nagative number to 32 bit negative number
        If (val And &H8000) Then
            Return val - (UShort.MaxValue + 1)
        Else
            Return val
        End If
    End Function

    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles HelpToolStripMenuItem1.Click
        showHelp()
    End Sub

    ''' <summary>
    ''' Abilita_Disabilita runs whenever this combo's index changes, including when receiveModbus
    ''' sets it to 0.
    ''' </summary>
    Private Sub ComboBoxEnableUscitaAnalogica_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEnableUscitaAnalogica.SelectedIndexChanged
        Abilita_Disabilita()
    End Sub

End Class
