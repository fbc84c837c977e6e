' Runs a step-by-step wizard form that talks to a Modbus RTU device over a serial port. The
' integer stato picks which stored tab page is shown. Load moves every page into the tabs array,
' and each button or timer handler sets stato, enables the back and forward buttons, and calls
' nuovaTab to swap the single visible page. A connection is found in one of three ways: by
' checking the chosen port settings, by a timer-driven scan over ports, baud, parity and address
' ranges taken from ra_values, or by a fixed quick probe. checkConnected and check_fw_rel share
' mCom and mRtu and leave the port open when they succeed. Configurations are saved to and loaded
' from INI-style .z204 files, with each combo box stored as "text,index".
Imports System.IO
Imports System.IO.Ports

Imports Controlli

Partial Public Class Procedura_guidata

    ''' <summary>
    ''' Section name used for the program's own settings in inifile, such as the working directory
    ''' and the language.
    ''' </summary>
    Public Shared sezGenerale As String = "GENERAL"
    Public Shared sezHelp As String = "HELP-"

    ' chiavi di inizializzazione
    Public Shared keyWkDir As String = "WORKING DIR"
    ''' <summary>
    ''' Written by cambiaLingua with the culture chosen in the language dialog.
    ''' </summary>
    Public Shared keyLang As String = "LANGUAGE"
    Public Shared keyStart As String = "FIRSTSTART"
    Public Shared keyUpdate As String = "UPDATE"
    Public Shared keyUpdateName As String = "UPDATE-NAME"


    ''' <summary>
    ''' Shared field, so it is computed once when the class is first used: default.z204 in the
    ''' executable's own folder.
    ''' </summary>
    Public Shared default_ini As String = Path.Combine(Path.GetDirectoryName(Application.ExecutablePath()), "default.z204")

    ''' <summary>
    ''' Only FileToolStripMenuItem1 stays in the menu strip; every other top-level item is removed.
    ''' </summary>
    Public Sub EasySetupInit()
        ' sovrascrive il menu in modo specifico per la procedura guidata
        Me.MenuStrip1.Items.Clear()
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1})
    End Sub

    ''' <summary>
    ''' Returns True only when the message dialog is closed with OK; any other close counts as a
    ''' refusal.
    ''' </summary>
    Public Function visualizzaConfermaMsg(s As String) As Boolean

        Dim f_sub As New frmVisualizzaMessaggio(2, s, Me.Location, Me.Size)
        Return f_sub.ShowDialog = Windows.Forms.DialogResult.OK
    End Function

    Public Sub visualizzaMsg(s As String)

        Dim f_sub As New frmVisualizzaMessaggio(1, s, Me.Location, Me.Size)
        f_sub.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows the message first, then the full exception text (type, message and stack) in a second
    ''' dialog; with ex Nothing only the first appears.
    ''' </summary>
    Public Sub visualizzaMsgErrore(s As String, ex As Exception)

        Dim f_sub As New frmVisualizzaMessaggio(1, s, Me.Location, Me.Size)
        f_sub.ShowDialog()
        If Not ex Is Nothing Then
            Dim f_sub_3 As New frmVisualizzaMessaggio(1, ex.ToString, Me.Location, Me.Size)
            f_sub_3.ShowDialog()
        End If

    End Sub


    ''' <summary>
    ''' Each pass removes page 0, so tabs(i) ends up holding the page that was at index i in the
    ''' designer. The tab control then holds exactly one page, and stato can be used as an index
    ''' into tabs.
    ''' </summary>
    Private Sub Procedura_guidata_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' memorizzo a tab
        Dim i As Integer
        ReDim tabs(Tab.TabCount - 1)
        For i = 0 To Tab.TabCount - 1
            tabs(i) = Tab.TabPages(0)
            Tab.TabPages.RemoveAt(0)
        Next
        stato = 0
        Tab.TabPages.Add(tabs(stato))
        Tab.TabPages(0).Text = ""

        btnIndietro.Enabled = False
        btnAvanti.Enabled = True
        ButtonHome.Enabled = True

        cmbModbusParity.SelectedIndex = 0
        cmbModbusBaud.SelectedIndex = 0
        txtStato.Text = My.Resources.StNonConnesso


        Dim v As Version = System.Reflection.Assembly.GetExecutingAssembly().GetName().Version
        ' Minor and Build are joined with no separator, so version 2.1.5 is shown as "VER 2.15".
        Label_version.Text = String.Format("VER {0}.{1}{2}", v.Major, v.Minor, v.Build)


        ' An empty string is kept when the key is missing; the file dialogs then get no starting
        ' folder.
        wkdir = clsINI.INI_LEGGI(inifile, sezGenerale, keyWkDir, "")

    End Sub

    ''' <summary>
    ''' b controls only whether the restart warning is shown; the chosen culture is written to the
    ''' ini whenever the dialog returns OK.
    ''' </summary>
    Private Sub cambiaLingua(b As Boolean)
        Dim f As New frmSelezioneLinguaggio(cult)
        If (f.ShowDialog = Windows.Forms.DialogResult.OK) Then
            ' scrivo nel file ini la lingua 
            clsINI.INI_SCRIVI(inifile, sezGenerale, keyLang, f.cult)


            If b Then
                visualizzaMsg(My.Resources.avvertimentoRestart)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Packs s two characters per Integer starting at reply(pos): the second character goes in the
    ''' high byte and the first in the low byte. For "AB" that gives 66*256+65 = 16961. reply must
    ''' have room for pos plus half the padded length.
    ''' </summary>
    Private Sub buildWord(ByRef reply As Integer(), ByVal pos As Integer, ByVal s As String)
        ' pos è posizione (1 bassi; 0 alti) in reply 
        ' in s c'è la stringa da convertire
        Dim k As Integer

        ' An odd length gets a null character added, so "ABC" becomes two words and the last one
        ' has 0 in its high byte.
        If s.Length Mod 2 Then
            ' aggiungo un zero
            s = s + vbNullChar
        End If
        For k = 0 To s.Length / 2 - 1
            reply(pos + k) = Asc(s(2 * k + 1)) * 256 + Asc(s(2 * k))
        Next
    End Sub

    Private Function Right_Shift(valore As UInt32, nr_bit As Integer) As UInt32

        ' 2 ^ nr_bit is a Double and \ does integer division, so Right_Shift(1000, 3) = 1000 \ 8 =
        ' 125.
        Right_Shift = valore \ (2 ^ nr_bit)
    End Function

    Private Function Left_Shift(valore As UInt32, nr_bit As Integer) As UInt32

        ' The Double product is converted back to UInt32; a result above UInt32.MaxValue raises
        ' OverflowException.
        Left_Shift = valore * 2 ^ nr_bit
    End Function

    Private Sub Procedura_guidata_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the serial port, which may still be open after a successful probe.
        If mCom.Serial_isOpen Then
            mCom.Serial_Close()
        End If
    End Sub


    '''''''''''''''' BOTTONI DELLA PROCEDURA
    Private Sub btnAvanti_Click(sender As System.Object, e As System.EventArgs) Handles btnAvanti.Click
        ' Forward moves: 0→1, 3→12, 12→6, and 11→7 only after a working connection. For any other
        ' stato nothing changes here and nuovaTab just rebuilds the same page.
        If stato = 0 Then
            ' dalle modalita di scelta aggiornamento / programmazione
            ' alla ricerca offline
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso

        ElseIf stato = 3 Then
            ' dalla scelta di creare una nuova config
            stato = 12
            btnAvanti.Enabled = True
            btnIndietro.Enabled = True
        ElseIf stato = 12 Then
            ' configurazione protocollo vecchio easy
            stato = 6
            btnAvanti.Enabled = False
            btnIndietro.Enabled = True

        ElseIf stato = 11 Then
            ' esegue la ricerca online
            ' se la ricerca è andata a buon termine va alla seguente modalita
            ' ricerca online

            setOffline(False)
            Try
                ' Only the text before the first space is used as the baud number, so every baud
                ' item must have a space after the number.
                Dim b As String = cmbModbusBaud.Items(cmbModbusBaud.SelectedIndex)

                b = b.Substring(0, b.IndexOf(" "))
                ' The parity index is passed straight through; checkConnected maps 0 to None, 2 to
                ' Even and any other value to Odd.
                If checkConnected(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), CType(b, Integer), cmbModbusParity.SelectedIndex, CType(numModbusAddr.Value, Integer)) Then
                    ' se è connesso controllo che abbia il firmware v2.00, legga quella vr e abbilit il baudrate

                    If check_fw_rel(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), CType(b, Integer), cmbModbusParity.SelectedIndex, CType(numModbusAddr.Value, Integer)) _
                    Then
                        ' se è la versione corretta

                        Timer2.Stop()
                        stato = 7
                        btnAvanti.Enabled = False
                        btnIndietro.Enabled = True
                        ' visualizza messaggio di avvenuta connessione

                        visualizzaMsg(My.Resources.ConnessoaZ + " : " + cmbModbusCom.SelectedItem + " Addr : " + String.Format("{0}", numModbusAddr.Value) + " Baud : " + b + " Parity : " + cmbModbusParity.SelectedItem)

                        showStatoConnesso()
                    Else
                        txtStato.Text = My.Resources.StNonConnesso

                        ' The device answered the identity check but not the register-1 read, so
                        ' the wizard stays on the manual connection page.
                        stato = 11
                        btnAvanti.Enabled = True
                        btnIndietro.Enabled = True
                    End If
                Else
                    visualizzaMsg(My.Resources.NonConnessoaZ)
                    txtStato.Text = My.Resources.StNonConnesso

                    stato = 11
                    btnAvanti.Enabled = True
                    btnIndietro.Enabled = True
                End If
            Catch ex As Exception
                ' Reached when, for example, no port is selected (SelectedIndex -1 makes Items
                ' throw); stato is left as it was.
                visualizzaMsg(My.Resources.NonConnessoaZ)
                txtStato.Text = My.Resources.StNonConnesso
            End Try
        End If


        ' Always runs, so the page is redrawn even when stato did not change.
        nuovaTab()

    End Sub

    Private Sub stato12()

        ' protocolli di tipo Dratefen 
        If cmbMBon.SelectedIndex = 0 Then

            ' Protocol options can be edited only when an entry other than the first is chosen in
            ' cmbMBon.
            DratefenGroupBoxProtocol.Enabled = False

        Else

            DratefenGroupBoxProtocol.Enabled = True

        End If

    End Sub

    Private Sub stato13()

    End Sub

    Private Sub AggiornaDipSwitches()

        Dim s As Integer = ComboBoxINType.SelectedIndex

    End Sub

    Private Sub showStatoConnesso()
        txtStato.Text = My.Resources.StConnesso
        ' fw holds the value read from register 1 by check_fw_rel and is appended in decimal.
        txtStato.Text = txtStato.Text & String.Format("{0}", fw)
    End Sub

    Private Sub showStatoDisconnesso()

        txtStato.Text = My.Resources.StNonConnesso

    End Sub

    ''' <summary>
    ''' Relies on the tab control holding exactly one page (set up by Load), which is replaced by
    ''' tabs(stato).
    ''' </summary>
    Private Sub nuovaTab()
        ' sostituire la tab corrente con una nuova
        Tab.TabPages.RemoveAt(0)
        Tab.TabPages.Add(tabs(stato))
        Tab.TabPages(0).Text = ""
    End Sub

    Private Function ricercaOffline() As Boolean
        Dim possible_com() As String = mCom.Get_Serial()
        Array.Sort(possible_com)
        ' String sort followed by reverse, so COM1, COM10, COM3 are tried as COM3, COM10, COM1.
        Array.Reverse(possible_com)

        If possible_com.Length > 0 Then
            ' elenca la prima, vado su del prossimo step
            'elenca le com
            cmbModbusCom.Items.Clear()
            cmbModbusCom.Items.AddRange(possible_com)
            cmbModbusCom.SelectedIndex = 0
            For k As Integer = 0 To possible_com.Length - 1 Step 1
                ' Fixed probe: 2400 baud, parity index 0 (None), address 1. The first port that
                ' answers wins and its port stays open.
                If checkConnected(possible_com(k), 2400, 0, 1) Then
                    ' se è connesso mostro stato e vado avanti
                    cmbModbusCom.SelectedIndex = k
                    ' Its result is not checked; it is called so that fw is filled before
                    ' showStatoConnesso shows it.
                    check_fw_rel(possible_com(k), 2400, 0, 1)
                    showStatoConnesso()
                    Return True
                End If
            Next
        End If
        txtStato.Text = My.Resources.StNonConnesso
        Return False
    End Function
    Private Sub btnRicercaAut_Click(sender As System.Object, e As System.EventArgs) Handles btnRicercaAut.Click


        ' Shows the search-progress page and disables both navigation buttons while Timer3 runs
        ' the scan.
        stato = 2
        nuovaTab()
        setOffline(False)
        btnIndietro.Enabled = False
        btnAvanti.Enabled = False

        ' inizializzo ricerca
        pBarRicercaAut.Value = 0
        ricautAddr = 1
        ricautBaud = 0
        ricautParity = 0
        ricautComs = mCom.Get_Serial

        Array.Sort(ricautComs)
        Array.Reverse(ricautComs)
        ' si fa un foreach delle porte seriali su cui iterare per
        ' baudrate  / comport 
        ' per ogni combinazione si fa un foreach delle parita / addr
        If ricautComs.Length > 0 Then
            ricautIndCom = 0
            ra_index = 0
            ra_newAddr = False

            ' si calcolano il n. totale di prove
            Dim pos, k As Integer


            pos = 0
            ' The two Substring calls drop the baud-index and parity-index fields, leaving
            ' "from-to". Each entry adds to-from+1 addresses.
            For k = 0 To ra_values.Length - 1
                Dim s, s1, m As String
                s = ra_values(k) ' formato #baud,#parita,addrfrom-addrto

                'estrapolo end_addr
                s = s.Substring(s.IndexOf(",") + 1)
                'estrapolo start_addr
                s = s.Substring(s.IndexOf(",") + 1)
                s1 = s.Substring(0, s.IndexOf("-"))
                m = s.Substring(s.IndexOf("-") + 1)
                pos = pos + CType(m, Integer) - CType(s1, Integer) + 1
            Next

            ' pos è il numero totale di indirizzi che è necessario analizzare
            ra_total = ricautComs.Length * pos
            ra_tent = 1            ' contatore della percentuale di esecuzione

            Timer3.Start()
        Else
            ' No serial ports found, so the wizard goes back to page 1 without starting the timer.
            stato = 1
            txtStato.Text = My.Resources.StNonConnesso
            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
        End If

    End Sub

    ' timer2: interviene solo in stato 12
    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs)
        'gestione timer 2 in stato 12
        Timer2_action()
    End Sub

    ' controlla se è connessa la scheda Z
    Private Function checkConnected(com As String, baud As Integer, p As Integer, addr As Integer) As Boolean
        ' restituisce vero se solo se un modbusrtu che ha la giusta sequenza di indirizzi è connesso 
        Dim parity As System.IO.Ports.Parity


        ' Closes any port left open by an earlier probe, because mCom holds only one port at a
        ' time.
        Try
            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If

            If p = 0 Then
                parity = Ports.Parity.None
            ElseIf p = 2 Then
                parity = Ports.Parity.Even
            Else
                parity = Ports.Parity.Odd
            End If
            mCom.Serial_Open(com, baud, parity, 8, Ports.StopBits.One, 100, Ports.Handshake.None)
            mRtu.Modbus_setSerial(mCom)
            ' Three retries with a 300 ms timeout each, so an address that does not answer holds
            ' up the UI thread for about a second per probe.
            mRtu.nRetry = 3
            mRtu.Timeout = 300
            mRtu.Address = addr ' indirizzo della scheda di prova
            Dim reply() As Integer = mRtu.Read_Holding_Registers(0, 1)
            ' Reads holding register 0. The register divided by 256, rounded to Integer, must
            ' equal 73 (Asc("I")); for example 18761 / 256 ≈ 73.29 gives 73 and passes.
            If (reply.Length = 1 AndAlso CType(reply(0) / 256, Integer) = Asc("I")) Then
                checkConnected = True
            Else
                ' On a wrong answer or an exception the port is closed; only a True result leaves
                ' it open for check_fw_rel.
                mCom.Serial_Close()
                checkConnected = False
            End If

        Catch ex As Exception
            If mCom.Serial_isOpen() Then
                mCom.Serial_Close()
            End If
            checkConnected = False
        End Try


    End Function

    ' controlla se il firmware di Z è aggiornato alla v2.00
    Private Function check_fw_rel(com As String, baud As Integer, p As Integer, addr As Integer) As Boolean


        Dim parity As System.IO.Ports.Parity

        Try
            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If

            If p = 0 Then
                parity = Ports.Parity.None
            ElseIf p = 2 Then
                parity = Ports.Parity.Even
            Else
                parity = Ports.Parity.Odd
            End If
            mCom.Serial_Open(com, baud, parity, 8, Ports.StopBits.One, 100, Ports.Handshake.None)
            mRtu.Modbus_setSerial(mCom)
            ' Only one retry here, unlike the three used for the identity check.
            mRtu.nRetry = 1
            mRtu.Timeout = 300
            mRtu.Address = addr ' indirizzo della scheda di prova
            Dim reply() As Integer = mRtu.Read_Holding_Registers(1, 1)
            If reply.Length = 1 Then
                ' Stored in the shared fw field, which showStatoConnesso displays. The value is
                ' only stored, not compared.
                fw = reply(0)
                check_fw_rel = True
            Else

                check_fw_rel = False
            End If

        Catch ex As Exception
            If mCom.Serial_isOpen() Then
                mCom.Serial_Close()
            End If

            check_fw_rel = False
        End Try


    End Function

    Private Sub btnIndietro_Click(sender As System.Object, e As System.EventArgs) Handles btnIndietro.Click

        ' Backward moves: 1→0, 3→1, 4→3, 5→4, 6→12, 12→3, 7→1, 8→1, 9→8, 10→7, 11→1, 14→13, 17→9.
        ' Any other stato stays the same.
        If stato = 0 Then
            stato = 0
            btnIndietro.Enabled = False
            btnAvanti.Enabled = True
        ElseIf stato = 1 Then
            stato = 0
            btnIndietro.Enabled = False
            btnAvanti.Enabled = True
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 3 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 4 Then
            stato = 3
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 5 Then
            stato = 4
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 6 Then
            stato = 12

            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 12 Then
            stato = 3
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 7 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 8 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 9 Then
            stato = 8
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
        ElseIf stato = 10 Then
            ' Leaving page 10 stops Timer2, Timer3 and Timer4 so that none of their handlers keeps
            ' running behind the earlier page.
            stato = 7
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            Timer2.Stop()
            Timer3.Stop()
            Timer4.Stop()
        ElseIf stato = 11 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            Timer2.Stop()
        ElseIf stato = 14 Then
            stato = 13
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 17 Then
            stato = 9
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
        End If

        nuovaTab()

    End Sub


    Private Sub btnOffline_Click(sender As System.Object, e As System.EventArgs) Handles btnOffline.Click
        'connessione in offline
        ' E' possibile accedere a tutti gli elementi
        stato = 7
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = False

        ' Called after nuovaTab, so the page is already shown when its buttons are enabled or
        ' disabled.
        setOffline(True)
    End Sub

    Private Sub setOffline(ByVal b As Boolean)
        offline = b
        ' Offline disables sending, testing and loading from the device; btnSendStrum stays
        ' enabled in both modes.
        If b Then
            btnTestCfg.Enabled = False
            btnLoadStrum.Enabled = False
            btnSendStrum.Enabled = True

            Btn_InviaCfg.Enabled = False
        Else
            Btn_InviaCfg.Enabled = True
            btnTestCfg.Enabled = True
            btnLoadStrum.Enabled = True
            btnSendStrum.Enabled = True
        End If
    End Sub

    Private Sub Timer3_Tick(sender As System.Object, e As System.EventArgs) Handles Timer3.Tick


        ' Stopped for the whole tick, because the blocking probe and ShowDialog would otherwise
        ' let more ticks start. It is restarted at the end only when the scan goes on.
        Timer3.Stop()

        Dim s, s1, m, addr_form, addr_to As String
        Dim sb1 As Integer

        ' ra_tent starts at 1 and reaches ra_total on the last probe. With ra_total 30 the first
        ' tick shows 1*100/30 = 3 and the last shows 100.
        pBarRicercaAut.Value = ra_tent * 100 / ra_total
        ra_tent = ra_tent + 1

        s = ra_values(ra_index) ' #baud,#parita,addrfrom-addrto

        'estrapolo indice dei Baud Rate
        s1 = s.Substring(0, s.IndexOf(","))
        ' sb1 is the baud combo index from the entry; s1 is then replaced by that item's number
        ' before the space.
        sb1 = Integer.Parse(s1)

        'estrapolo indice delle parita
        s = s.Substring(s.IndexOf(",") + 1)
        s1 = cmbModbusBaud.Items(Integer.Parse(s1))
        s1 = s1.Substring(0, s1.IndexOf(" "))

        m = s.Substring(0, s.IndexOf(",")) 'indice della parita

        'estrapolo addr_from
        s = s.Substring(s.IndexOf(",") + 1)
        addr_form = s.Substring(0, s.IndexOf("-"))
        addr_to = s.Substring(s.IndexOf("-") + 1)


        ' ra_newAddr False marks the start of a new entry, so its address range is loaded only
        ' once per entry and ra_addr then counts upward across ticks.
        If ra_newAddr = False Then
            ra_addr = CType(addr_form, Integer)
            ra_addr_max = CType(addr_to, Integer)

            ra_newAddr = True

        End If
        ' a questo punto ho: porta seriale da interrogare, sb1=indice del baud, s1=baud , m=indice della parita, ra_addr = indirizzo da interrogare
        If checkConnected(ricautComs(ricautIndCom), CType(s1, Integer), CType(m, Integer), ra_addr) Then
            ' verifico accesso a loader_ver
            If check_fw_rel(ricautComs(ricautIndCom), CType(s1, Integer), CType(m, Integer), ra_addr) Then
                ' Copies the found port, baud index, parity index and address into the
                ' manual-connection controls, so the later pages use the same settings.
                Timer2.Stop()
                cmbModbusCom.Items.Clear()
                cmbModbusCom.Items.AddRange(ricautComs)
                cmbModbusCom.SelectedIndex = ricautIndCom

                cmbModbusBaud.SelectedIndex = sb1
                cmbModbusParity.SelectedIndex = CType(m, Integer)
                numModbusAddr.Value = ra_addr

                ' provare ad inviare i dati e quindi andare in modalita 7
                stato = 7
                btnIndietro.Enabled = True
                btnAvanti.Enabled = True
                nuovaTab()
                visualizzaMsg(My.Resources.ConnessoaZ + " : " + cmbModbusCom.SelectedItem + " Addr : " + String.Format("{0}", numModbusAddr.Value) + " Baud : " + s1 + " Parity : " + cmbModbusParity.SelectedItem)

                showStatoConnesso()

            Else
                txtStato.Text = My.Resources.StNonConnesso

                ' The device answered register 0 but not register 1. The scan ends here without
                ' restarting Timer3.
                stato = 1
                nuovaTab()
                btnIndietro.Enabled = True
                btnAvanti.Enabled = False
                Exit Sub

            End If


        Else

            ' Address is the innermost loop, then the ra_values entry, then the port. With the
            ' example above, port 0 tries addresses 1–10, then 1–5, and then port 1 starts again
            ' at the first entry.
            ra_addr = ra_addr + 1
            If ra_addr > ra_addr_max Then
                ' devo passare al prossimo gruppo di indirizzi
                ra_index = ra_index + 1
                If ra_index = ra_values.Length Then
                    ' devo passare al prossimo COMPORT
                    ricautIndCom = ricautIndCom + 1
                    ' Every combination has been tried without an answer, so the scan stops and
                    ' the wizard returns to page 1.
                    If ricautIndCom = ricautComs.Length Then
                        visualizzaMsg(My.Resources.NonTrovatoZ)
                        txtStato.Text = My.Resources.StNonConnesso
                        stato = 1
                        nuovaTab()
                        btnIndietro.Enabled = True
                        btnAvanti.Enabled = False
                        Exit Sub
                    Else
                        ra_index = 0
                        ' prossimo ciclo
                    End If
                End If
                ' The next tick loads the next entry's address range.
                ra_newAddr = False
            End If
            Timer3.Start()
        End If
    End Sub

    ' gestione inizializzazione check nuovo stato
    Private Sub btnNuovaCfg_Click(sender As System.Object, e As System.EventArgs) Handles btnNuovaCfg.Click
        ' stato is set before loadCfgDefFromFile and nuovaTab, so the page for a new configuration
        ' is the one shown.
        stato = 3
        btnIndietro.Enabled = True
        btnAvanti.Enabled = True
        ' inizializzo tutti gli elementi di configurazione di default di scheda
        ' alle voci di default
        loadCfgDefFromFile()

        nuovaTab()
    End Sub

    Private Sub btnSaveCfgFile_Click(sender As System.Object, e As System.EventArgs) Handles btnSaveCfgFile.Click
        Try

            Dim dlg As New SaveFileDialog()

            dlg.Title = My.Resources.SelSaveFile
            dlg.InitialDirectory = wkdir
            dlg.Filter = "(*.z204) | *.z204"

            ' Show the dialog and get result.
            If dlg.ShowDialog() = DialogResult.OK Then

                ' anche se il file esiste lo cancello
                Dim i As String = dlg.FileName
                ' The old file is deleted and an empty one created, so no keys from an earlier
                ' file survive next to the new values.
                If File.Exists(i) Then
                    File.Delete(i)
                End If
                File.Create(i).Close()
                ' Combo boxes are stored through encodeCmb as "text,index"; numeric boxes are
                ' stored as their decimal Value.
                clsINI.INI_SCRIVI(i, sezMain, KeyInputType, encodeCmb(ComboBoxINType))
                clsINI.INI_SCRIVI(i, sezMain, KeyEnableUscitaAnalogica, encodeCmb(ComboBoxEnableUscitaAnalogica))
                clsINI.INI_SCRIVI(i, sezMain, KeyTipoUscita, encodeCmb(ComboBoxTipoUscita))
                clsINI.INI_SCRIVI(i, sezMain, KeyStartInput, NumericUpDownStartInput.Value)
                clsINI.INI_SCRIVI(i, sezMain, KeyStopInput, NumericUpDownStopInput.Value)
                clsINI.INI_SCRIVI(i, sezMain, KeyStartOutI, NumericUpDownStartOutI.Value)
                clsINI.INI_SCRIVI(i, sezMain, KeyStopOutI, NumericUpDownStopOutI.Value)
                clsINI.INI_SCRIVI(i, sezMain, KeyStartInput2, NumericUpDownStartInput2.Value)
                clsINI.INI_SCRIVI(i, sezMain, KeyStopInput2, NumericUpDownStopInput2.Value)
                clsINI.INI_SCRIVI(i, sezMain, KeyStartOutV, NumericUpDownStartOutV.Value)
                clsINI.INI_SCRIVI(i, sezMain, KeyStopOutV, NumericUpDownStopOutV.Value)

                clsINI.INI_SCRIVI(i, sezMain, keyModConfiguration, encodeCmb(cmbMBon))
                clsINI.INI_SCRIVI(i, sezMain, keyModAddr, NumericUpDownModbusNewAddr2.Value)
                clsINI.INI_SCRIVI(i, sezMain, keyModBaud, encodeCmb(ComboBoxNewBaud))
                clsINI.INI_SCRIVI(i, sezMain, keyModParity, encodeCmb(ComboBoxNewParity))
                clsINI.INI_SCRIVI(i, sezMain, keyModResponse, NumericUpDownDelay.Value)

            End If
        Catch ex As Exception
            ' Any failure, including a combo with nothing selected, is shown with the exception
            ' text; the file may then be only partly written.
            visualizzaMsgErrore(My.Resources.ErrSaveFile, ex)
        End Try
    End Sub

    Private Function encodeCmb(ByRef c As ComboBox) As String
        ' For item "9600" at index 2 this gives "9600,2". With SelectedIndex -1, Items(-1) throws.
        Return c.Items(c.SelectedIndex) & "," & String.Format("{0}", c.SelectedIndex)
    End Function

    Private Sub decodeCmb(ByRef c As ComboBox, ByVal s As String)
        ' la stringa s contiene sempre valore, simbolo
        ' estrae l'elemento che mi interessa
        Dim k As String
        ' Only the index after the first comma is used and the text is ignored. A missing key ("")
        ' or item text that contains a comma makes the conversion throw.
        k = s.Substring(s.IndexOf(",") + 1)
        c.SelectedIndex = CType(k, Integer)
    End Sub

    Private Sub btnLoadFile_Click(sender As System.Object, e As System.EventArgs) Handles btnLoadFile.Click
        Try
            ' bisogna caricare il file in tutti gli elementi della grafica
            Dim dlg As New OpenFileDialog()

            dlg.CheckFileExists = True
            dlg.Multiselect = False
            dlg.Title = My.Resources.SelLoadFile
            dlg.InitialDirectory = wkdir
            dlg.Filter = "(*.z204) | *.z204"



            ' Show the dialog and get result.
            If dlg.ShowDialog() = DialogResult.OK Then
                Dim k As String = dlg.FileName ' acquisisco il nome del file 

                ' Controls are filled in file order. If a key is missing or bad, the exception
                ' stops loading there: earlier controls are already changed, and stato stays the
                ' same.
                decodeCmb(ComboBoxINType, clsINI.INI_LEGGI(k, sezMain, KeyInputType, ""))
                decodeCmb(ComboBoxEnableUscitaAnalogica, clsINI.INI_LEGGI(k, sezMain, KeyEnableUscitaAnalogica, ""))
                decodeCmb(ComboBoxTipoUscita, clsINI.INI_LEGGI(k, sezMain, KeyTipoUscita, ""))

                ' The string read from the file is converted to Decimal implicitly; an empty
                ' string or a value outside the control's Minimum–Maximum throws.
                NumericUpDownStartInput.Value = clsINI.INI_LEGGI(k, sezMain, KeyStartInput, "")
                NumericUpDownStopInput.Value = clsINI.INI_LEGGI(k, sezMain, KeyStopInput, "")
                NumericUpDownStartOutI.Value = clsINI.INI_LEGGI(k, sezMain, KeyStartOutI, "")
                NumericUpDownStopOutI.Value = clsINI.INI_LEGGI(k, sezMain, KeyStopOutI, "")

                NumericUpDownStartInput2.Value = clsINI.INI_LEGGI(k, sezMain, KeyStartInput2, "")
                NumericUpDownStopInput2.Value = clsINI.INI_LEGGI(k, sezMain, KeyStopInput2, "")
                NumericUpDownStartOutV.Value = clsINI.INI_LEGGI(k, sezMain, KeyStartOutV, "")
                NumericUpDownStopOutV.Value = clsINI.INI_LEGGI(k, sezMain, KeyStopOutV, "")


                decodeCmb(cmbMBon, clsINI.INI_LEGGI(k, sezMain, keyModConfiguration, ""))
                NumericUpDownModbusNewAddr2.Value = clsINI.INI_LEGGI(k, sezMain, keyModAddr, "")

                decodeCmb(ComboBoxNewBaud, clsINI.INI_LEGGI(k, sezMain, keyModBaud, ""))
                decodeCmb(ComboBoxNewParity, clsINI.INI_LEGGI(k, sezMain, keyModParity, ""))

                NumericUpDownDelay.Value = clsINI.INI_LEGGI(k, sezMain, keyModResponse, "")

                ' Only a complete load moves the wizard to page 9.
                stato = 9
                nuovaTab()
                btnIndietro.Enabled = True
                btnAvanti.Enabled = False
            End If
        Catch ex As Exception
            visualizzaMsgErrore(My.Resources.ErrLoadFile, ex)
        End Try
    End Sub


End Class
