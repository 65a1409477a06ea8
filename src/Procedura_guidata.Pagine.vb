Partial Public Class Procedura_guidata
    Inherits Form

    ''' <summary>
    ''' Eseguita una volta sola, all'inizio di Procedura_guidata_Load: porta seriale, protocollo,
    ''' sequenza della ricerca automatica e nomi delle chiavi dei file di configurazione.
    ''' </summary>
    Private Sub inizializzazione()
        ' Every handler below uses mCom and mRtu with no Nothing check, so both objects must exist
        ' before any of them runs; mRtu is bound to the port only later, in apriSeriale.
        mCom = New Controlli.clsSeriale()
        mRtu = New Controlli.clsModbus()

        ' ricerca automatica: "indice baud,indice parita',indirizzo min-max"; la prima voce e'
        ' l'impostazione di fabbrica (2400 baud, nessuna parita', indirizzo 1)
        ra_values = New String() {"0,0,1-1", "0,0,2-10", "2,0,1-10", "2,2,1-10"}

        ' These names are the INI keys that both saveCfgS203 and loadFileS203 use, all under
        ' section sezMain, so a value written by one is found by the other only while both read
        ' these same fields.
        sezMain = "MAIN"
        KeyTAonOff = "TA_ON_OFF"
        KeyTARatio = "TA_RATIO"
        KeyFrequenza = "FREQUENZA"
        KeyGrandezzaRitrasmessa = "GRANDEZZA_RITRASMESSA"
        KeyFaseRitrasmessa = "FASE_RITRASMESSA"
        KeyMinOut = "MIN_OUT"
        KeyMaxOut = "MAX_OUT"
        KeyTipoUscita = "TIPO_USCITA"
        KeyTipoAlimentazione = "TIPO_ALIMENTAZIONE"
        KeyTipoInserzione = "TIPO_INSERZIONE"
        KeyLineaFrequenza = "LINEA_FREQUENZA"
        KeyMaxCorrente = "MAX_CORRENTE"

        ' The Modbus settings go in the same sezMain section as the measurement settings, so one
        ' file holds the whole device configuration.
        keyModConfiguration = "MODBUS_CONFIGURAZIONE"
        keyModAddr = "MODBUS_INDIRIZZO"
        keyModBaud = "MODBUS_BAUD"
        keyModParity = "MODBUS_PARITA"
        keyModResponse = "MODBUS_RITARDO_RISPOSTA"
    End Sub

#Region "Pulsanti della finestra"

    Private Sub ButtonHome_Click(sender As Object, e As EventArgs) Handles ButtonHome.Click
        ' ritorno alla pagina iniziale come all'avvio
        Timer2.Stop()
        ' All three timers stop before the port closes, because Timer4_Tick calls apriSeriale and
        ' would reopen the port if it ran after the close.
        Timer3.Stop()
        Timer4.Stop()
        If mCom.Serial_isOpen() Then
            mCom.Serial_Close()
        End If
        goTest = False

        ' Every page change in this file sets stato first, then calls nuovaTab, then sets the
        ' navigation buttons.
        stato = 0
        nuovaTab()
        showStatoDisconnesso()
        btnIndietro.Enabled = False
        btnAvanti.Enabled = True
        ButtonHome.Enabled = False
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The button and the Help menu item share this handler, so both show the same resource text.
    ''' </summary>
    Private Sub btnHelp_Click(sender As Object, e As EventArgs) Handles btnHelp.Click, HelpToolStripMenuItem1.Click
        visualizzaMsg(My.Resources.TestoHelp)
    End Sub

#End Region

#Region "Connessione"

    Private Sub btnRicercaMan_Click(sender As Object, e As EventArgs) Handles btnRicercaMan.Click
        stato = 11
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = True

        ' elenco delle porte aggiornato subito e poi ad ogni tick di Timer2
        Timer2_action()
        ' Of the handlers shown, only ButtonHome_Click stops Timer2, so the port list keeps
        ' refreshing on the later pages too.
        Timer2.Start()
    End Sub

    ''' <summary>
    ''' Aggiorna l'elenco delle porte della connessione manuale, ordinate come nella ricerca
    ''' automatica, lasciando selezionata la porta scelta se c'e' ancora.
    ''' </summary>
    Private Sub Timer2_action()
        ' The selection is saved first because Items.Clear drops it; Contains then matches the
        ' saved port name by value among the new items.
        Dim sel As Object = cmbModbusCom.SelectedItem
        Dim c() As String = mCom.Get_Serial()

        ' Sort followed by Reverse gives descending text order, not numeric order: {"COM1",
        ' "COM3", "COM10"} sorts to COM1, COM10, COM3 and is shown as COM3, COM10, COM1.
        Array.Sort(c)
        Array.Reverse(c)

        cmbModbusCom.Items.Clear()
        cmbModbusCom.Items.AddRange(c)
        ' If the chosen port has vanished, the first item is selected instead; with no ports at
        ' all, the selection stays empty after Clear.
        If sel IsNot Nothing AndAlso cmbModbusCom.Items.Contains(sel) Then
            cmbModbusCom.SelectedItem = sel
        ElseIf c.Length > 0 Then
            cmbModbusCom.SelectedIndex = 0
        End If
    End Sub

    Private Sub btnStopRicAut_Click(sender As Object, e As EventArgs) Handles btnStopRicAut.Click
        ' Timer3 is stopped before the port is closed, so no tick of the automatic search runs on
        ' a closed port.
        Timer3.Stop()
        If mCom.Serial_isOpen() Then
            mCom.Serial_Close()
        End If

        stato = 1
        nuovaTab()
        showStatoDisconnesso()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = False
    End Sub

    ''' <summary>
    ''' One handler serves both buttons and tells them apart by comparing the sender by reference.
    ''' </summary>
    Private Sub btnS203T_Click(sender As Object, e As EventArgs) Handles btnS203T.Click, btnS203TA.Click
        ' tipo di dispositivo per il lavoro offline: 0 S203T, 1 S203TA
        If sender Is btnS203TA Then
            offline_Type = 1
        Else
            offline_Type = 0
        End If
        ' Avanti stays disabled on this page until one of the two device types has been picked.
        btnAvanti.Enabled = True
    End Sub

    ''' <summary>
    ''' Apre la porta con i parametri della connessione scelta, se non e' gia' aperta.
    ''' </summary>
    Private Sub apriSeriale()
        ' When the port is already open, the method returns before anything below is reapplied,
        ' including mRtu.Address. A new baud, parity or address takes effect only after
        ' ButtonHome_Click or btnStopRicAut_Click has closed the port.
        If mCom.Serial_isOpen() Then
            Exit Sub
        End If

        ' Only the text before the first space is kept, so an item such as "9600 bps" gives
        ' "9600". Each item must contain a space after the number, or Substring is given a length
        ' of -1 and throws.
        Dim b As String = cmbModbusBaud.Items(cmbModbusBaud.SelectedIndex)
        b = b.Substring(0, b.IndexOf(" "))
        Dim par As IO.Ports.Parity
        ' Index 0 means no parity and 2 means even; every other index, 1 included, opens the port
        ' with odd parity. The parity indexes 0 and 2 in ra_values follow the same mapping.
        If cmbModbusParity.SelectedIndex = 0 Then
            par = IO.Ports.Parity.None
        ElseIf cmbModbusParity.SelectedIndex = 2 Then
            par = IO.Ports.Parity.Even
        Else
            par = IO.Ports.Parity.Odd
        End If

        mCom.Serial_Open(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), b, par, 8, IO.Ports.StopBits.One, 300, IO.Ports.Handshake.None)
        ' mRtu is bound to the newly opened mCom, and its retry count, timeout and slave address
        ' are set again on every open.
        mRtu.Modbus_setSerial(mCom)
        mRtu.nRetry = 3
        mRtu.Timeout = 1000
        mRtu.Address = numModbusAddr.Value
    End Sub

#End Region

#Region "Configurazione"

    Private Sub btnModCfg_Click(sender As Object, e As EventArgs) Handles btnModCfg.Click
        stato = 8
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = False
    End Sub

    Private Sub ButtonTornaMenuCfg_Click(sender As Object, e As EventArgs) Handles ButtonTornaMenuCfg.Click
        stato = 7
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = False
    End Sub

    Private Sub Btn_InviaCfg_Click(sender As Object, e As EventArgs) Handles Btn_InviaCfg.Click
        ' The button stays disabled while sendModbus runs, so a second click cannot start an
        ' overlapping send.
        Btn_InviaCfg.Enabled = False
        pBar1.Value = 0
        ' pBar1 is reset both before and after the send, so the bar shows only the current
        ' transfer.
        sendModbus(pBar1)
        pBar1.Value = 0
        Btn_InviaCfg.Enabled = True
    End Sub

    ''' <summary>
    ''' Any of these four controls changing recomputes the page, including changes made from code in
    ''' loadFileS203 and aggiornaConfigurazione_Da_SW2.
    ''' </summary>
    Private Sub valoriConfigurazione_Changed(sender As Object, e As EventArgs) Handles ComboBoxPresenzaTA.SelectedIndexChanged, NumericUpDownTARatio.ValueChanged, numMinOut.ValueChanged, numMaxOut.ValueChanged
        aggiornaPaginaConfigurazione()
    End Sub

    ''' <summary>
    ''' Pagina di configurazione: rapporto TA attivo solo con TA presente, campo dell'uscita
    ''' (min - max) e lo stesso campo moltiplicato per il rapporto TA.
    ''' </summary>
    Private Sub aggiornaPaginaConfigurazione()
        ' TA present is combo index 1, the same value that calcolaSW2 puts in bit 0.
        Dim ta As Boolean = (ComboBoxPresenzaTA.SelectedIndex = 1)
        NumericUpDownTARatio.Enabled = ta
        LabelCoefficenteTA.Enabled = ta

        TextBoxStart1.Text = String.Format("{0}", numMinOut.Value)
        TextBoxEnd1.Text = String.Format("{0}", numMaxOut.Value)
        ' With min 4, max 20 and ratio 5, the second range reads 20 to 100. Disabling the ratio
        ' control does not change its Value, so the product is still computed when TA is absent.
        TextBoxStart2.Text = String.Format("{0}", numMinOut.Value * NumericUpDownTARatio.Value)
        TextBoxEnd2.Text = String.Format("{0}", numMaxOut.Value * NumericUpDownTARatio.Value)
    End Sub

    ''' <summary>
    ''' Byte del banco SW2 ricavato dalla configurazione: bit 0 TA presente, bit 1-2 grandezza
    ''' ritrasmessa, bit 3-4 tipo uscita, bit 5 tipo alimentazione, bit 6 tipo inserzione,
    ''' bit 7 corrente massima CT1000.
    ''' </summary>
    Private Function calcolaSW2() As Integer
        ' Each index must fit its field: 1 bit for TA, alimentazione, inserzione and CT1000, and 2
        ' bits for the other two fields. For example, TA 1, ritrasmissione 2, uscita 1,
        ' alimentazione 0, inserzione 1 and CT1000 0 give 1 + 4 + 8 + 64 = 77. An index of -1 (no
        ' selection) would set every bit.
        Return ComboBoxPresenzaTA.SelectedIndex Or Left_Shift(ComboBoxRitrasmissione.SelectedIndex, 1) _
            Or Left_Shift(ComboBoxTipoUscita.SelectedIndex, 3) Or Left_Shift(cmbTipoAlimentazione.SelectedIndex, 5) _
            Or Left_Shift(cmbTipoInserzione.SelectedIndex, 6) Or Left_Shift(cmbMaxCorrenteCT1000.SelectedIndex, 7)
    End Function

    ''' <summary>
    ''' Inverso di calcolaSW2: disegna il banco SW2 letto dal dispositivo (sw2_conf) e imposta
    ''' le combo che ne dipendono.
    ''' </summary>
    Private Sub aggiornaConfigurazione_Da_SW2()
        ' The switches are drawn from the raw byte before the combos change.
        disegnaSwitch(New PictureBox() {picSW2_1, picSW2_2, picSW2_3, picSW2_4, picSW2_5, picSW2_6, picSW2_7, picSW2_8}, sw2_conf)

        ' The masks match the field widths in calcolaSW2, so 77 decodes back to TA 1,
        ' ritrasmissione 2, uscita 1, alimentazione 0, inserzione 1 and CT1000 0. Each combo needs
        ' enough items for its field's largest value, or setting SelectedIndex throws. Changing
        ' ComboBoxPresenzaTA also fires valoriConfigurazione_Changed.
        ComboBoxPresenzaTA.SelectedIndex = sw2_conf And 1
        ComboBoxRitrasmissione.SelectedIndex = Right_Shift(sw2_conf, 1) And 3
        ComboBoxTipoUscita.SelectedIndex = Right_Shift(sw2_conf, 3) And 3
        cmbTipoAlimentazione.SelectedIndex = Right_Shift(sw2_conf, 5) And 1
        cmbTipoInserzione.SelectedIndex = Right_Shift(sw2_conf, 6) And 1
        cmbMaxCorrenteCT1000.SelectedIndex = Right_Shift(sw2_conf, 7) And 1
    End Sub

    ''' <summary>
    ''' Disegna un banco di otto switch: lo switch k (da 1) e' acceso se il bit k - 1 del valore e' 1.
    ''' </summary>
    Private Sub disegnaSwitch(sw() As PictureBox, valore As Integer)
        ' Bit k of the value drives box k, for as many boxes as the array holds; higher bits are
        ' ignored. A value of 5 (binary 101) turns on switches 1 and 3.
        For k As Integer = 0 To sw.Length - 1
            If (Right_Shift(valore, k) And 1) = 1 Then
                sw(k).BackgroundImage = My.Resources.Resources.dip_generic_on
            Else
                sw(k).BackgroundImage = My.Resources.Resources.dip_generic_off
            End If
        Next
    End Sub

    ''' <summary>
    ''' Riepilogo: indirizzo e baud scelti, banco indirizzo in binario e banco configurazione.
    ''' </summary>
    Private Sub stato6()
        ' The new address is drawn in binary, so address 10 turns on switches 2 and 4.
        disegnaSwitch(New PictureBox() {picSwitchAddr1, picSwitchAddr2, picSwitchAddr3, picSwitchAddr4, picSwitchAddr5, picSwitchAddr6, picSwitchAddr7, picSwitchAddr8}, NumericUpDownModbusNewAddr.Value)
        ' The configuration bank comes from the current combos through calcolaSW2, the same value
        ' that btnSendMultipleStrum_Click draws.
        disegnaSwitch(New PictureBox() {picSwitchConf1, picSwitchConf2, picSwitchConf3, picSwitchConf4, picSwitchConf5, picSwitchConf6, picSwitchConf7, picSwitchConf8}, calcolaSW2())

        LabelAddr.Text = "Addr : " + String.Format("{0}", NumericUpDownModbusNewAddr.Value)
        LabelBaud.Text = "Baud : " + ComboBoxNewBaud.SelectedItem
    End Sub

    Private Sub saveCfgS203(nomefile As String, tipo As Integer)
        ' Invariant culture writes decimals with a dot whatever the Windows locale, so 2.5 is
        ' stored as "2.5" and loadFileS203 parses it back with the same culture.
        Dim inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture

        clsINI.INI_SCRIVI(nomefile, sezMain, KeyTAonOff, encodeCmb(ComboBoxPresenzaTA))
        clsINI.INI_SCRIVI(nomefile, sezMain, KeyTARatio, NumericUpDownTARatio.Value.ToString(inv))
        clsINI.INI_SCRIVI(nomefile, sezMain, KeyFrequenza, encodeCmb(ComboBoxFrequenzaRete))
        clsINI.INI_SCRIVI(nomefile, sezMain, KeyGrandezzaRitrasmessa, encodeCmb(ComboBoxRitrasmissione))
        clsINI.INI_SCRIVI(nomefile, sezMain, KeyFaseRitrasmessa, encodeCmb(ComboBoxFaseRitrasmessa))
        clsINI.INI_SCRIVI(nomefile, sezMain, KeyMinOut, numMinOut.Value.ToString(inv))
        clsINI.INI_SCRIVI(nomefile, sezMain, KeyMaxOut, numMaxOut.Value.ToString(inv))
        clsINI.INI_SCRIVI(nomefile, sezMain, KeyTipoUscita, encodeCmb(ComboBoxTipoUscita))
        clsINI.INI_SCRIVI(nomefile, sezMain, KeyTipoAlimentazione, encodeCmb(cmbTipoAlimentazione))
        clsINI.INI_SCRIVI(nomefile, sezMain, KeyTipoInserzione, encodeCmb(cmbTipoInserzione))
        clsINI.INI_SCRIVI(nomefile, sezMain, KeyLineaFrequenza, encodeCmb(cmbFrequenzaRete))
        clsINI.INI_SCRIVI(nomefile, sezMain, KeyMaxCorrente, encodeCmb(cmbMaxCorrenteCT1000))

        ' The Modbus parameters written here are the ones chosen for the device, taken from the
        ' NewAddr, NewBaud and NewParity controls rather than from the current connection.
        clsINI.INI_SCRIVI(nomefile, sezMain, keyModConfiguration, encodeCmb(cmbMBon))
        clsINI.INI_SCRIVI(nomefile, sezMain, keyModAddr, NumericUpDownModbusNewAddr.Value.ToString(inv))
        clsINI.INI_SCRIVI(nomefile, sezMain, keyModBaud, encodeCmb(ComboBoxNewBaud))
        clsINI.INI_SCRIVI(nomefile, sezMain, keyModParity, encodeCmb(ComboBoxNewParity))
        clsINI.INI_SCRIVI(nomefile, sezMain, keyModResponse, NumericUpDownModbusDelayResponse.Value.ToString(inv))
    End Sub

    ''' <summary>
    ''' Inverso di saveCfgS203; una chiave mancante prende il primo elemento della combo o il
    ''' minimo del campo numerico.
    ''' </summary>
    Private Sub loadFileS203(nomefile As String, tipo As Integer)
        Dim inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture

        decodeCmb(ComboBoxPresenzaTA, clsINI.INI_LEGGI(nomefile, sezMain, KeyTAonOff, "0"))
        ' For a missing key, the default is the control's own Minimum, so the parse succeeds. A
        ' non-numeric value makes Decimal.Parse throw FormatException, and a number outside
        ' Minimum to Maximum makes the Value setter throw ArgumentOutOfRangeException. Nothing in
        ' this method catches either.
        NumericUpDownTARatio.Value = Decimal.Parse(clsINI.INI_LEGGI(nomefile, sezMain, KeyTARatio, NumericUpDownTARatio.Minimum.ToString(inv)), inv)
        decodeCmb(ComboBoxFrequenzaRete, clsINI.INI_LEGGI(nomefile, sezMain, KeyFrequenza, "0"))
        decodeCmb(ComboBoxRitrasmissione, clsINI.INI_LEGGI(nomefile, sezMain, KeyGrandezzaRitrasmessa, "0"))
        decodeCmb(ComboBoxFaseRitrasmessa, clsINI.INI_LEGGI(nomefile, sezMain, KeyFaseRitrasmessa, "0"))
        ' Min and max are loaded one after the other, and each change refreshes the configuration
        ' page through valoriConfigurazione_Changed.
        numMinOut.Value = Decimal.Parse(clsINI.INI_LEGGI(nomefile, sezMain, KeyMinOut, numMinOut.Minimum.ToString(inv)), inv)
        numMaxOut.Value = Decimal.Parse(clsINI.INI_LEGGI(nomefile, sezMain, KeyMaxOut, numMaxOut.Minimum.ToString(inv)), inv)
        decodeCmb(ComboBoxTipoUscita, clsINI.INI_LEGGI(nomefile, sezMain, KeyTipoUscita, "0"))
        decodeCmb(cmbTipoAlimentazione, clsINI.INI_LEGGI(nomefile, sezMain, KeyTipoAlimentazione, "0"))
        decodeCmb(cmbTipoInserzione, clsINI.INI_LEGGI(nomefile, sezMain, KeyTipoInserzione, "0"))
        decodeCmb(cmbFrequenzaRete, clsINI.INI_LEGGI(nomefile, sezMain, KeyLineaFrequenza, "0"))
        decodeCmb(cmbMaxCorrenteCT1000, clsINI.INI_LEGGI(nomefile, sezMain, KeyMaxCorrente, "0"))

        decodeCmb(cmbMBon, clsINI.INI_LEGGI(nomefile, sezMain, keyModConfiguration, "0"))
        NumericUpDownModbusNewAddr.Value = Decimal.Parse(clsINI.INI_LEGGI(nomefile, sezMain, keyModAddr, NumericUpDownModbusNewAddr.Minimum.ToString(inv)), inv)
        decodeCmb(ComboBoxNewBaud, clsINI.INI_LEGGI(nomefile, sezMain, keyModBaud, "0"))
        decodeCmb(ComboBoxNewParity, clsINI.INI_LEGGI(nomefile, sezMain, keyModParity, "0"))
        NumericUpDownModbusDelayResponse.Value = Decimal.Parse(clsINI.INI_LEGGI(nomefile, sezMain, keyModResponse, NumericUpDownModbusDelayResponse.Minimum.ToString(inv)), inv)
    End Sub

#End Region

#Region "Invio a piu' dispositivi"

    Private Sub btnSendMultipleStrum_Click(sender As Object, e As EventArgs) Handles btnSendMultipleStrum.Click
        stato = 17
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = False

        ' The configuration bank drawn here comes from the current combos, not from a value read
        ' from a device.
        disegnaSwitch(New PictureBox() {PictureBoxDipConfClona1, PictureBoxDipConfClona2, PictureBoxDipConfClona3, PictureBoxDipConfClona4, PictureBoxDipConfClona5, PictureBoxDipConfClona6, PictureBoxDipConfClona7, PictureBoxDipConfClona8}, calcolaSW2())
        ' ValueChanged fires only when the value changes, so the handler is called directly to
        ' draw the address bank for the value already set.
        numAddrSendMult_ValueChanged(Nothing, Nothing)
    End Sub

    Private Sub numAddrSendMult_ValueChanged(sender As Object, e As EventArgs) Handles numAddrSendMult.ValueChanged
        disegnaSwitch(New PictureBox() {PictureBox15, PictureBox16, PictureBox17, PictureBox18, PictureBox19, PictureBox20, PictureBox21, PictureBox22}, numAddrSendMult.Value)
    End Sub

    ''' <summary>
    ''' Invia la configurazione al dispositivo all'indirizzo numAddrSendMult sulla porta connessa;
    ''' l'indirizzo della connessione torna quello di prima.
    ''' </summary>
    Private Sub btn_sendClone_Click(sender As Object, e As EventArgs) Handles btn_sendClone.Click
        ' numModbusAddr holds the target address only while sendModbus runs and is then put back.
        ' apriSeriale copies that control into mRtu.Address when it opens the port.
        Dim addr As Decimal = numModbusAddr.Value
        btn_sendClone.Enabled = False
        pBarMult.Value = 0

        numModbusAddr.Value = numAddrSendMult.Value
        Dim ok As Boolean = sendModbus(pBarMult, False)
        numModbusAddr.Value = addr

        pBarMult.Value = 0
        btn_sendClone.Enabled = True
        ' The message shows the target address, because numModbusAddr has already been restored.
        If ok Then
            visualizzaMsg(My.Resources.SendOk + " : Addr : " + String.Format("{0}", numAddrSendMult.Value))
        Else
            visualizzaMsg(My.Resources.SendErr + " : Addr : " + String.Format("{0}", numAddrSendMult.Value))
        End If
    End Sub

#End Region

#Region "Pagina di test"

    ''' <summary>
    ''' Ogni tick azzera l'energia se richiesto, legge il blocco delle misure (registri 200-236)
    ''' e aggiorna la pagina. Se il dispositivo non risponde la lettura si ferma.
    ''' </summary>
    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
        ' The timer is restarted only after a complete read, so ticks never overlap. Every early
        ' exit and the Catch leave it stopped.
        Timer4.Stop()
        Try
            pBarReading.Value = 0
            apriSeriale()

            ' The flag is cleared only after the write succeeds. After a failure it stays set, so
            ' the next tick that runs tries the reset again.
            If azzeraEnergia Then
                ' i due totali (registri 232-235) scritti a zero
                Dim z(3) As Integer
                ' The four zeros cover registers 232 to 235, two registers for each total. An
                ' empty reply counts as no answer.
                If mRtu.Write_Multiple_Register(232, 4, z).Length = 0 Then
                    rcvModbusError(Nothing)
                    Exit Sub
                End If
                azzeraEnergia = False
            End If
            pBarReading.Value = 30

            ' The 37 registers hold 32 single values (indexes 0 to 31), two totals (32 to 33 and
            ' 34 to 35) and the status flags (36).
            Dim reply() As Integer = mRtu.Read_Holding_Registers(200, 37)
            If reply.Length = 0 Then
                rcvModbusError(Nothing)
                Exit Sub
            End If
            pBarReading.Value = 60

            ' otto grandezze per fase A, B, C e totale
            Dim valori() As TextBox = {txtA1, txtA2, txtA3, txtA4, txtA5, txtA6, txtA7, txtA8,
                                       txtB1, txtB2, txtB3, txtB4, txtB5, txtB6, txtB7, txtB8,
                                       txtC1, txtC2, txtC3, txtC4, txtC5, txtC6, txtC7, txtC8,
                                       txtT1, txtT2, txtT3, txtT4, txtT5, txtT6, txtT7, txtT8}
            ' Box k shows register 200 + k; for example, txtB1 is index 8, register 208.
            For k As Integer = 0 To valori.Length - 1
                valori(k).Text = String.Format("{0}", getint(reply(k)))
            Next
            ' These totals read the same registers 232 to 235 that the energy reset writes to
            ' zero.
            TextBoxComplessivo.Text = String.Format("{0}", getUnsignedLong(reply, 32))
            TextBoxComplessivo2.Text = String.Format("{0}", getUnsignedLong(reply, 34))

            ' The low four bits of register 236 drive the four LEDs. A value of 5 (binary 0101)
            ' lights phase A and phase C and leaves the other two off.
            statoFaseA = (reply(36) And 1) <> 0
            statoFaseB = (reply(36) And 2) <> 0
            statoFaseC = (reply(36) And 4) <> 0
            statoFasiBeC = (reply(36) And 8) <> 0
            accendiLed(picLedErroreFaseA, statoFaseA)
            accendiLed(picLedErroreFaseB, statoFaseB)
            accendiLed(picLedErroreFaseC, statoFaseC)
            accendiLed(picFlagFasiBeCinvertite, statoFasiBeC)

            ' The bar advances in steps of 0, 30, 60 and 100 as each stage of the tick completes.
            pBarReading.Value = 100
            Timer4.Start()
        Catch ex As Exception
            rcvModbusError(ex)
        End Try
    End Sub

    Private Sub accendiLed(led As PictureBox, acceso As Boolean)
        If acceso Then
            led.BackgroundImage = My.Resources.Resources.led_acceso
        Else
            led.BackgroundImage = My.Resources.Resources.led_spento
        End If
    End Sub

    Private Sub btnAzzeraEnergia_Click(sender As Object, e As EventArgs) Handles btnAzzeraEnergia.Click
        ' l'azzeramento e' scritto al dispositivo dal prossimo tick di Timer4
        If visualizzaConfermaMsg(My.Resources.ConfermaAzzeraEnergia) Then
            azzeraEnergia = True
        End If
    End Sub

    Private Sub btnDiagnostica_Click(sender As Object, e As EventArgs) Handles btnDiagnostica.Click
        ' Timer4 stops so that no tick uses the port during this read, and this handler does not
        ' restart it.
        Timer4.Stop()
        Try
            apriSeriale()
            Dim reply() As Integer = mRtu.Read_Holding_Registers(133, 1)
            If reply.Length = 0 Then
                rcvModbusError(Nothing)
                Exit Sub
            End If
            ' Only the low byte of register 133 is kept, so a reply of 0x014D gives 0x4D (77),
            ' which aggiornaConfigurazione_Da_SW2 then decodes.
            sw2_conf = reply(0) And 255
            aggiornaConfigurazione_Da_SW2()

            ' The page changes only after a successful read; on any error, rcvModbusError runs and
            ' the page stays as it was.
            stato = 13
            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        Catch ex As Exception
            rcvModbusError(ex)
        End Try
    End Sub

#End Region

End Class
