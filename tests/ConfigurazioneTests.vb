Public Class ConfigurazioneTests

    ''' <summary>
    ''' Deletes any file left by an earlier run at that path, so the later reads see only what the
    ''' test itself wrote.
    ''' </summary>
    Private Shared Function file(nome As String) As String
        Dim p As String = IO.Path.Combine(IO.Path.GetTempPath(), nome)
        If IO.File.Exists(p) Then IO.File.Delete(p)
        Return p
    End Function

    ''' <summary>Offline, S203T, nuova configurazione: la pagina di configurazione.</summary>
    Private Shared Sub nuovaOffline(f As Procedura_guidata)
        ' This is the same path that Offline_NuovaConfigurazione_Riepilogo checks page by page,
        ' with S203T in place of S203TA: start page, offline choice, device type, the
        ' configuration menu, then a new configuration.
        Clic(f.btnAvanti)
        Clic(f.btnOffline)
        Clic(f.btnS203T)
        Clic(f.btnAvanti)
        Clic(f.btnNuovaCfg)
    End Sub

    <Fact>
    Public Sub Offline_NuovaConfigurazione_Riepilogo()
        ConFinestra(Nothing,
            Sub(f)
                Clic(f.btnAvanti)
                Clic(f.btnOffline)
                Assert.Same(f.TabPage4, Pagina(f))
                ' Next stays disabled on the type page until a device type is chosen.
                Assert.False(Esegui(Function() f.btnAvanti.Enabled))
                Clic(f.btnS203TA)
                ' Choosing S203TA gives offline_Type 1, and a connected S203TA gives the same
                ' value in ConnessioneTests.
                Assert.Equal(1, Campo(f, "offline_Type"))
                Clic(f.btnAvanti)
                Assert.Same(f.TabPage27, Pagina(f))
                ' Offline, the configuration menu keeps the test button disabled.
                Assert.False(Esegui(Function() f.btnTestCfg.Enabled))

                ' nuova configurazione dal file default.s203ta
                Clic(f.btnNuovaCfg)
                Assert.Same(f.TabPage2, Pagina(f))
                Assert.Equal(1, Esegui(Function() f.ComboBoxPresenzaTA.SelectedIndex))
                Assert.Equal(100D, Esegui(Function() f.NumericUpDownTARatio.Value))
                Assert.Equal(3, Esegui(Function() f.ComboBoxTipoUscita.SelectedIndex))

                Clic(f.btnAvanti)
                Assert.Same(f.TabPage7, Pagina(f))
                ' The address set here must show up on the summary page, both on the switches and
                ' in LabelAddr.
                Esegui(Sub() f.NumericUpDownModbusNewAddr.Value = 5)
                Clic(f.btnAvanti)
                Assert.Same(f.TabPage26, Pagina(f))

                Assert.Equal(5, Banco(f.picSwitchAddr1, f.picSwitchAddr2, f.picSwitchAddr3, f.picSwitchAddr4, f.picSwitchAddr5, f.picSwitchAddr6, f.picSwitchAddr7, f.picSwitchAddr8))
                ' TA presente (bit 0) e uscita 4-20 mA (indice 3, bit 3-4)
                Assert.Equal(1 + (3 << 3), Banco(f.picSwitchConf1, f.picSwitchConf2, f.picSwitchConf3, f.picSwitchConf4, f.picSwitchConf5, f.picSwitchConf6, f.picSwitchConf7, f.picSwitchConf8))
                Assert.Equal("Addr : 5", Esegui(Function() f.LabelAddr.Text))
                ' The baud was never changed, so the summary shows the 2400 that the new
                ' configuration started with.
                Assert.Equal("Baud : 2400 baud", Esegui(Function() f.LabelBaud.Text))

                Clic(f.ButtonTornaMenuCfg)
                Assert.Same(f.TabPage27, Pagina(f))
            End Sub)
    End Sub

    <Fact>
    Public Sub PaginaConfigurazione_RapportoTASoloConTA()
        ConFinestra(Nothing,
            Sub(f)
                nuovaOffline(f)
                ' The new S203T configuration starts without a TA, so the ratio and its label are
                ' disabled until ComboBoxPresenzaTA is set to 1.
                Assert.False(Esegui(Function() f.NumericUpDownTARatio.Enabled Or f.LabelCoefficenteTA.Enabled))

                Esegui(Sub()
                           f.ComboBoxPresenzaTA.SelectedIndex = 1
                           f.NumericUpDownTARatio.Value = 20
                           f.numMinOut.Value = 1.5D
                           f.numMaxOut.Value = 5
                       End Sub)
                Assert.True(Esegui(Function() f.NumericUpDownTARatio.Enabled And f.LabelCoefficenteTA.Enabled))
                ' Start2 and End2 are never set here; the expected 30.0 equals 1.5 / 5 × 100.
                Assert.Equal({"1.5", "5", "30.0", "100"}, Esegui(Function() {f.TextBoxStart1.Text, f.TextBoxEnd1.Text, f.TextBoxStart2.Text, f.TextBoxEnd2.Text}))
            End Sub)
    End Sub

    <Fact>
    Public Sub SalvaSuFile_PoiModificaECaricaDaFile()
        Dim nome As String = file("prova.s203t")
        ConFinestra(Nothing,
            Sub(f)
                nuovaOffline(f)
                ' Each of the five values differs from its default, so a reload that fails to
                ' restore one of them is caught at the end.
                Esegui(Sub()
                           f.ComboBoxRitrasmissione.SelectedIndex = 2
                           f.numMaxOut.Value = 7.5D
                           f.cmbMaxCorrenteCT1000.SelectedIndex = 1
                           f.ComboBoxNewParity.SelectedIndex = 2
                           f.NumericUpDownModbusNewAddr.Value = 9
                       End Sub)
                ' The two Next clicks go from the configuration page to the summary page, where
                ' the save button is.
                Clic(f.btnAvanti)
                Clic(f.btnAvanti)
                FileDaScegliere = nome
                Clic(f.btnSaveCfgFile)

                Dim testo As String = IO.File.ReadAllText(nome)
                Assert.Contains("[MAIN]", testo)
                ' The entry is written as the item text, then a comma, then its index: index 2 is
                ' "Active power".
                Assert.Matches("GRANDEZZA_RITRASMESSA *= *Active power,2", testo)
                ' Counts lines that contain "=" after splitting on line feeds: the saved file
                ' holds 17 key=value entries.
                Assert.Equal(17, testo.Split(ControlChars.Lf).Count(Function(r) r.Contains("=")))

                ' l'utente cambia i valori, poi ricarica il file dal menu: Modifica, Da file
                Esegui(Sub()
                           f.ComboBoxRitrasmissione.SelectedIndex = 0
                           f.numMaxOut.Value = 1
                           f.cmbMaxCorrenteCT1000.SelectedIndex = 0
                           f.ComboBoxNewParity.SelectedIndex = 0
                           f.NumericUpDownModbusNewAddr.Value = 1
                       End Sub)
                ' From the menu, Modify leads to TabPage28, and loading from a file leads to
                ' TabPage29.
                Clic(f.ButtonTornaMenuCfg)
                Clic(f.btnModCfg)
                Assert.Same(f.TabPage28, Pagina(f))
                ' FileDaScegliere still holds nome from the save, so this load reads back the file
                ' written above.
                Clic(f.btnLoadFile)
                Assert.Same(f.TabPage29, Pagina(f))
                ' Integer indexes and Decimal values are compared together as Decimal, in the
                ' order they were set before saving.
                Assert.Equal({2D, 7.5D, 1D, 2D, 9D}, Esegui(Function() New Decimal() {f.ComboBoxRitrasmissione.SelectedIndex, f.numMaxOut.Value, f.cmbMaxCorrenteCT1000.SelectedIndex, f.ComboBoxNewParity.SelectedIndex, f.NumericUpDownModbusNewAddr.Value}))
            End Sub)
    End Sub

    <Fact>
    Public Sub CaricaDalDispositivo_LeggeBloccoESW2()
        ' SW2 = 181: TA, grandezza 2, uscita 2, alimentazione 1, inserzione 0, corrente 1
        ConFinestra("S203T 1 105 --sw2 181",
            Sub(f)
            ' The device was started with --sw2 181, which sets register 133 to 181; the SW2
            ' switches below must show that same byte.
            ConnettiManuale(f)
            Clic(f.btnModCfg)
            Clic(f.btnLoadStrum)
            Assert.Equal("Configuration read from the device", UltimoMessaggio())
            Assert.Same(f.TabPage29, Pagina(f))
            Assert.Equal(181, Banco(f.picSW2_1, f.picSW2_2, f.picSW2_3, f.picSW2_4, f.picSW2_5, f.picSW2_6, f.picSW2_7, f.picSW2_8))
            Assert.Equal({1, 2, 2, 1, 0, 1}, Esegui(Function() New Integer() {f.ComboBoxPresenzaTA.SelectedIndex, f.ComboBoxRitrasmissione.SelectedIndex, f.ComboBoxTipoUscita.SelectedIndex, f.cmbTipoAlimentazione.SelectedIndex, f.cmbTipoInserzione.SelectedIndex, f.cmbMaxCorrenteCT1000.SelectedIndex}))
            Assert.Equal(100D, Esegui(Function() f.numMaxOut.Value))

            ' la configurazione letta si salva per intero
            Dim nome As String = file("dal-dispositivo.s203t")
            ' After a read from the device, the save must still write all 17 entries, the same
            ' count as an offline save.
            Clic(f.btnChangeCfg)
            Clic(f.btnAvanti)
            Clic(f.btnAvanti)
            FileDaScegliere = nome
            Clic(f.btnSaveCfgFile)
            Assert.Equal(17, IO.File.ReadAllLines(nome).Count(Function(r) r.Contains("=")))
            End Sub)
    End Sub

    <Fact>
    Public Sub InviaAlDispositivo_PoiCaricaRestituisceIValori()
        ConFinestra("S203TA 1 105",
            Sub(f)
            ConnettiManuale(f)
            Clic(f.btnNuovaCfg)
            ' Eight values are changed from their defaults before they are sent.
            Esegui(Sub()
                       f.NumericUpDownTARatio.Value = 40
                       f.numMinOut.Value = 2.5D
                       f.ComboBoxFaseRitrasmessa.SelectedIndex = 3
                       f.ComboBoxFrequenzaRete.SelectedIndex = 1
                       f.NumericUpDownModbusNewAddr.Value = 7
                       f.ComboBoxNewBaud.SelectedIndex = 4
                       f.ComboBoxNewParity.SelectedIndex = 1
                       f.NumericUpDownModbusDelayResponse.Value = 20
                   End Sub)
            Clic(f.btnAvanti)
            Clic(f.btnAvanti)
            Clic(f.Btn_InviaCfg)
            Assert.Equal("Configuration sent to the device", UltimoMessaggio())

            ' These steps go back to the connection page and connect again, so the values checked
            ' below come from the device and not from the form.
            Clic(f.ButtonTornaMenuCfg)
            Clic(f.btnNuovaCfg)
            Clic(f.btnAvanti)
            Clic(f.btnIndietro)
            Clic(f.btnIndietro)
            Assert.Same(f.TabPage30, Pagina(f))
            Clic(f.btnRicercaMan)
            Clic(f.btnAvanti)
            Clic(f.btnModCfg)
            Clic(f.btnLoadStrum)
            Assert.Equal({40D, 2.5D, 3D, 1D, 7D, 4D, 1D, 20D}, Esegui(Function() New Decimal() {f.NumericUpDownTARatio.Value, f.numMinOut.Value, f.ComboBoxFaseRitrasmessa.SelectedIndex, f.ComboBoxFrequenzaRete.SelectedIndex, f.NumericUpDownModbusNewAddr.Value, f.ComboBoxNewBaud.SelectedIndex, f.ComboBoxNewParity.SelectedIndex, f.NumericUpDownModbusDelayResponse.Value}))
            End Sub)
    End Sub

    <Fact>
    Public Sub Offline_DaFileAlDispositivo_TrovaEInvia()
        Dim nome As String = file("offline.s203t")
        ' Copies default.s203t from the test's base directory with phase C (index 2) and MAX_OUT
        ' 7.5. If the default file lacks these exact lines, it is copied unchanged and the
        ' read-back below fails.
        IO.File.WriteAllText(nome, IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "default.s203t")).Replace("FASE_RITRASMESSA=Phase A,0", "FASE_RITRASMESSA=Phase C,2").Replace("MAX_OUT=5", "MAX_OUT=7.5"))
        ' /dev/ttyUSB1 e' provata per prima, ma li' risponde solo l'indirizzo 5: il dispositivo e'
        ' trovato su /dev/ttyUSB0 e l'invio va li'
        Using altro As New Dispositivo("S203T 5 105", "/dev/ttyUSB1")
            ConFinestra("S203T 1 105",
                Sub(f)
                Clic(f.btnAvanti)
                Clic(f.btnOffline)
                Clic(f.btnS203T)
                Clic(f.btnAvanti)
                Clic(f.btnModCfg)
                FileDaScegliere = nome
                Clic(f.btnLoadFile)
                ' Sending from an offline configuration first finds the device: the test expects
                ' to end up connected on /dev/ttyUSB0, the port of the device at address 1.
                Clic(f.btnSendStrum)
                Assert.Equal("Configuration sent to the device", UltimoMessaggio())
                Assert.Equal("Connected: S203T - FW 105", Esegui(Function() f.txtStato.Text))
                Assert.Equal("/dev/ttyUSB0", Esegui(Function() f.cmbModbusCom.SelectedItem))

                ' Home closes the port and resets the wizard, as FinestraTests checks, so the
                ' configuration is read back over a fresh connection.
                Clic(f.ButtonHome)
                ConnettiManuale(f)
                Clic(f.btnModCfg)
                Clic(f.btnLoadStrum)
                Assert.Equal({2D, 7.5D}, Esegui(Function() New Decimal() {f.ComboBoxFaseRitrasmessa.SelectedIndex, f.numMaxOut.Value}))
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub InvioAPiuDispositivi_IndirizzoCheNonRispondeEPoiQuelloGiusto()
        ConFinestra("S203T 1 105",
            Sub(f)
            ConnettiManuale(f)
            Clic(f.btnModCfg)
            Clic(f.btnLoadStrum)
            Clic(f.btnSendMultipleStrum)
            Assert.Same(f.TabPage10, Pagina(f))
            ' The clone page must show the configuration's sw2_conf byte on its switch pictures;
            ' the field is read inside Esegui, like the form's controls.
            Assert.Equal(Esegui(Function() CInt(Campo(f, "sw2_conf"))), Banco(f.PictureBoxDipConfClona1, f.PictureBoxDipConfClona2, f.PictureBoxDipConfClona3, f.PictureBoxDipConfClona4, f.PictureBoxDipConfClona5, f.PictureBoxDipConfClona6, f.PictureBoxDipConfClona7, f.PictureBoxDipConfClona8))

            ' The address typed here is mirrored on the clone page's address switches.
            Esegui(Sub() f.numAddrSendMult.Value = 6)
            Assert.Equal(6, Banco(f.PictureBox15, f.PictureBox16, f.PictureBox17, f.PictureBox18, f.PictureBox19, f.PictureBox20, f.PictureBox21, f.PictureBox22))
            Clic(f.btn_sendClone)
            ' Nothing answers at address 6, and the error message names the address it tried.
            Assert.Equal("Error while sending to the device : Addr : 6", UltimoMessaggio())

            Esegui(Sub() f.numAddrSendMult.Value = 1)
            Clic(f.btn_sendClone)
            Assert.Equal("Configuration sent to the device : Addr : 1", UltimoMessaggio())
            ' Sending to address 1 leaves the connection address unchanged.
            Assert.Equal(1D, Esegui(Function() f.numModbusAddr.Value))

            ' Back from the clone page returns to the loaded configuration page, TabPage29.
            Clic(f.btnIndietro)
            Assert.Same(f.TabPage29, Pagina(f))
            End Sub)
    End Sub

End Class
