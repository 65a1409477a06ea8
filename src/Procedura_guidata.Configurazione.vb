' Runs a wizard whose current page is the integer stato: button handlers and a timer move it
' between states, set which navigation buttons are enabled, and then call nuovaTab. Timer3 scans
' COM ports, baud/parity entries and address ranges one attempt per tick until a device answers,
' then copies the settings it found into the manual connection controls. sendModbus and
' receiveModbus reopen the serial port, pack or unpack an eleven-register configuration block
' whose start depends on offline_Type, and close the port again. Helper functions split floats and
' 32-bit values across pairs of 16-bit registers.
Imports System.IO.Ports

Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Maps each state to its predecessor. States with no branch keep their value, but nuovaTab
    ''' still runs at the end. State 6 goes forward to 12 via stato12, and state 13 returns to 7 or
    ''' 8 depending on goTest.
    ''' </summary>
    Private Sub btnIndietro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIndietro.Click
        ' State 0 has no predecessor, so this branch only resets the buttons.
        If stato = 0 Then
            stato = 0
            btnIndietro.Enabled = False
            btnAvanti.Enabled = True
        ElseIf stato = 1 Then
            stato = 0
            btnIndietro.Enabled = False
            btnAvanti.Enabled = True
            txtStato.Text = My.Resources.StNonConnesso
            ButtonHome.Enabled = False
        ElseIf stato = 3 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 4 Then
            stato = 3
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
            aggiornaPaginaConfigurazione()
        ElseIf stato = 5 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 6 Then
            stato = 12
            stato12()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 7 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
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
            stato = 7
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            ' Leaving the test page stops Timer4, which btnTestCfg started, along with the scan
            ' timers.
            Timer2.Stop()
            Timer3.Stop()
            Timer4.Stop()
        ElseIf stato = 11 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            Timer2.Stop()
        ElseIf stato = 12 Then
            stato = 3
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
            aggiornaPaginaConfigurazione()
        ElseIf stato = 13 Then
            If goTest Then
                stato = 7
            Else
                stato = 8
            End If
            ' goTest is cleared so a later Back from state 13 defaults to state 8 unless a new
            ' test sets the flag again.
            goTest = False
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
        ElseIf stato = 14 Then
            stato = 13
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 17 Then
            stato = 9
            btnAvanti.Enabled = False
            btnIndietro.Enabled = True
            aggiornaPaginaConfigurazione()
        End If
        nuovaTab()
    End Sub

    Private Sub btnOffline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOffline.Click
        stato = 5
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = False
    End Sub

    ''' <summary>
    ''' In offline mode only sending to the instrument stays enabled; btnSendStrum is enabled in
    ''' both branches.
    ''' </summary>
    Private Sub setOffline(ByVal b As Boolean)
        offline = b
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

    ''' <summary>
    ''' Each tick makes one connection attempt. The timer is stopped first so a slow check cannot
    ''' overlap the next tick, and it is restarted only when the scan continues.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Timer3.Stop()
        ' Progress is ra_tent as a percentage of ra_total, e.g. 3 of 12 gives 25. The division
        ' yields a Double that is rounded on assignment, so ra_total must be nonzero and ra_tent
        ' must not exceed it.
        pBarRicercaAut.Value = (ra_tent * 100) / ra_total
        ra_tent += 1
        ' Each ra_values entry has the form "baudIndex,parityIndex,minAddr-maxAddr", e.g.
        ' "2,0,1-247". The baud index selects a cmbModbusBaud item, and only the text before that
        ' item's first space is passed on.
        Dim s As String = ra_values(ra_index)
        Dim bb As String = s.Substring(0, s.IndexOf(","))
        Dim mb As Integer = Integer.Parse(bb)
        s = s.Substring(s.IndexOf(",") + 1)
        bb = cmbModbusBaud.Items(mb)
        bb = bb.Substring(0, bb.IndexOf(" "))

        Dim pp As String = s.Substring(0, s.IndexOf(","))
        s = s.Substring(s.IndexOf(",") + 1)
        Dim aa As String = s.Substring(0, s.IndexOf("-"))
        Dim aa_max As String = s.Substring(s.IndexOf("-") + 1)
        ' The address range is loaded once when a new entry starts; after that ra_addr advances by
        ' one per tick.
        If ra_newAddr = False Then
            ra_addr = aa
            ra_addr_max = aa_max
            ra_newAddr = True
        End If

        If checkConnected(ricautComs(ricautIndCom), bb, pp, ra_addr) Then
            ' A device answered but failed the firmware check, so the scan ends and the wizard
            ' returns to state 1.
            If check_fw_rel(ricautComs(ricautIndCom), bb, pp, ra_addr) Then
            Else
                visualizzaMsg(My.Resources.FwError)
                txtStato.Text = My.Resources.StNonConnesso
                stato = 1
                nuovaTab()
                btnIndietro.Enabled = True
                btnAvanti.Enabled = False
                Exit Sub
            End If
            ' The port list is replaced with ricautComs so that ricautIndCom is a valid index. pp
            ' is a string assigned to SelectedIndex through implicit conversion.
            Timer2.Stop()
            cmbModbusCom.Items.Clear()
            cmbModbusCom.Items.AddRange(ricautComs)
            cmbModbusCom.SelectedIndex = ricautIndCom
            cmbModbusBaud.SelectedIndex = mb
            cmbModbusParity.SelectedIndex = pp
            numModbusAddr.Value = ra_addr
            stato = 7
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
            nuovaTab()
            If offline_Type = 0 Then
                visualizzaMsg(My.Resources.ConnessoaS203T + " : " + _
                          cmbModbusCom.SelectedItem + " Addr : " + String.Format("{0}", numModbusAddr.Value) _
                          + " Baud : " + bb + " Parity : " + cmbModbusParity.SelectedItem)
            Else
                visualizzaMsg(My.Resources.ConnessoaS203TA + " : " + _
                          cmbModbusCom.SelectedItem + " Addr : " + String.Format("{0}", numModbusAddr.Value) _
                          + " Baud : " + bb + " Parity : " + cmbModbusParity.SelectedItem)
            End If
            showStatoConnesso()
        Else
            ' Search order: the address changes fastest, then the ra_values entry, then the COM
            ' port. After the last address of the last entry on one port, the scan restarts at
            ' entry 0 on the next port. When every port is exhausted, it reports not found and
            ' stops without restarting the timer.
            ra_addr += 1
            If ra_addr > ra_addr_max Then
                ra_index += 1
                If ra_index = ra_values.Length Then
                    ricautIndCom += 1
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
                    End If
                End If
                ra_newAddr = False
            End If
            Timer3.Start()
        End If
    End Sub
    ''' <summary>
    ''' The defaults for the current offline_Type are loaded before the page is refreshed, so the
    ''' new configuration starts from the default file.
    ''' </summary>
    Private Sub btnNuovaCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuovaCfg.Click
        stato = 3
        btnIndietro.Enabled = True
        btnAvanti.Enabled = True
        loadCfgDefFromFile()
        nuovaTab()
        aggiornaPaginaConfigurazione()
    End Sub

    ''' <summary>
    ''' The target is deleted and recreated empty before saveCfgS203 writes it. Failures in the
    ''' dialog or the save are caught and shown to the user.
    ''' </summary>
    Private Sub btnSaveCfgFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveCfgFile.Click
        Try
            Dim save As New SaveFileDialog
            save.Title = My.Resources.SelSaveFile
            save.InitialDirectory = wkdir
            If offline_Type = 0 Then
                save.Filter = "(*.s203t) | *.s203t"
            Else
                save.Filter = "(*.s203ta) | *.s203ta"
            End If
            If save.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim nomefile As String = save.FileName
                If IO.File.Exists(nomefile) Then IO.File.Delete(nomefile)
                IO.File.Create(nomefile).Close()
                saveCfgS203(nomefile, offline_Type)
            End If
        Catch ex As Exception
            visualizzaMsgErrore(My.Resources.ErrSaveFile, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Produces "text,index", e.g. "9600,3". A selection must exist, because Items(-1) throws.
    ''' </summary>
    Private Function encodeCmb(ByRef c As ComboBox) As String
        Return CStr(c.Items(c.SelectedIndex)) + "," + String.Format("{0}", c.SelectedIndex)
    End Function
    ''' <summary>
    ''' Only the part after the first comma is used; the item text is ignored. If there is no comma,
    ''' IndexOf returns -1 and the whole string is parsed as the index.
    ''' </summary>
    Private Sub decodeCmb(ByRef c As ComboBox, ByVal s As String)
        Dim pos1 As Integer
        pos1 = s.IndexOf(",")
        s = s.Substring(pos1 + 1)
        c.SelectedIndex = s
    End Sub

    ''' <summary>
    ''' A successfully loaded file jumps straight to state 9.
    ''' </summary>
    Private Sub btnLoadFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadFile.Click
        Try
            Dim ldfile As New OpenFileDialog
            ldfile.CheckFileExists = True
            ldfile.Multiselect = False
            ldfile.Title = My.Resources.SelLoadFile
            ldfile.InitialDirectory = wkdir
            If offline_Type = 0 Then
                ldfile.Filter = "(*.s203t) | *.s203t"
            Else
                ldfile.Filter = "(*.s203ta) | *.s203ta"
            End If
            If ldfile.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim nomefile As String = ldfile.FileName
                loadFileS203(nomefile, offline_Type)
                stato = 9
                nuovaTab()
                btnIndietro.Enabled = True
                btnAvanti.Enabled = False
                aggiornaPaginaConfigurazione()
            End If
        Catch ex As Exception
            visualizzaMsgErrore(My.Resources.ErrLoadFile, ex)
        End Try
    End Sub
    ''' <summary>
    ''' The default file is chosen by offline_Type. A load failure only shows a message, so the
    ''' controls keep whatever values they already had.
    ''' </summary>
    Private Sub loadCfgDefFromFile()
        Try
            Dim nomefile As String
            If offline_Type = 0 Then
                nomefile = default_ini
            Else
                nomefile = default_ini_ta
            End If
            loadFileS203(nomefile, offline_Type)
        Catch ex As Exception
            visualizzaMsgErrore(My.Resources.ErrLoadFileDef, ex)
        End Try
    End Sub

    ''' <summary>
    ''' goTest records that state 13 was reached through the test, so Back from 13 returns to state
    ''' 7.
    ''' </summary>
    Private Sub btnTestCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestCfg.Click
        stato = 10
        nuovaTab()
        btnAvanti.Enabled = False
        btnIndietro.Enabled = True
        Timer4.Start()
        goTest = True
    End Sub

    ''' <summary>
    ''' Stores the high word first, e.g. 70000 becomes 1 and 4464.
    ''' </summary>
    Private Sub setUnsignedLong(ByRef reply() As Integer, ByVal ind As Integer, ByVal v As ULong)
        reply(ind) = v \ 65536
        reply(ind + 1) = v Mod 65536
    End Sub
    ''' <summary>
    ''' Writes the configuration block: 0 TA presence, 1 retransmitted phase, 2-3 TA ratio, 4-5 min
    ''' output, 6-7 max output, 8 mains frequency, 9 new address/parity, 10 new baud/response delay.
    ''' sh controls whether success and error messages are shown. The block starts at register 23
    ''' when offline_Type is 0 and at 15 otherwise.
    ''' </summary>
    Public Function sendModbus(ByRef pBar1 As ProgressBar, Optional ByVal sh As Boolean = True) As Boolean
        Try
            ' Any open port is closed first so apriSeriale always starts from a freshly opened
            ' port.
            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If
            apriSeriale()
            Dim sreply() As Byte

            pBar1.Value = 30

            Dim reply(10) As Integer
            ' The address goes in the high byte and the parity index in the low byte, e.g. address
            ' 5 and parity 2 give 1282.
            reply(9) = (NumericUpDownModbusNewAddr.Value * 256)
            reply(9) = reply(9) + ComboBoxNewParity.SelectedIndex
            reply(10) = ComboBoxNewBaud.SelectedIndex * 256
            reply(10) += NumericUpDownModbusDelayResponse.Value

            reply(0) = ComboBoxPresenzaTA.SelectedIndex
            setFloat(reply, 2, NumericUpDownTARatio.Value)
            reply(8) = ComboBoxFrequenzaRete.SelectedIndex
            reply(1) = ComboBoxFaseRitrasmessa.SelectedIndex
            setFloat(reply, 4, numMinOut.Value)
            setFloat(reply, 6, numMaxOut.Value)

            If offline_Type = 0 Then
                sreply = mRtu.Write_Multiple_Register(23, 11, reply)
            Else
                sreply = mRtu.Write_Multiple_Register(15, 11, reply)
            End If
            ' An empty reply counts as failure, and the error is reported without an exception.
            If sreply.Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar1.Value = 60
            ' This is the same write that receiveModbus issues before reading.
            mRtu.Write_Single_Register(130, 4660)

            pBar1.Value = 100
            mCom.Serial_Close()
            If sh Then visualizzaMsg(My.Resources.SendOk)
            Return True
        Catch ex As Exception
            sendModbusError(ex, sh)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reverses setFloat: register ind holds the upper 16 bits of the IEEE single and ind+1 the
    ''' lower 16, e.g. 16256 and 0 give 1.0. An empty array yields 0.0, but an array shorter than
    ''' ind+2 still throws.
    ''' </summary>
    Private Function getFloat(ByRef reply() As Integer, ByVal ind As Integer) As Single
        Dim b(3) As Byte
        Dim v As Single
        If reply.Length <> 0 Then
            b(1) = reply(ind + 1) \ 256
            b(0) = reply(ind + 1) Mod 256
            b(3) = reply(ind + 0) \ 256
            b(2) = reply(ind + 0) Mod 256
            v = BitConverter.ToSingle(b, 0)
        Else
            v = 0.0
        End If
        Return v
    End Function
    ''' <summary>
    ''' Splits the bytes from BitConverter.GetBytes so register ind gets bytes 3 and 2 and ind+1
    ''' gets bytes 1 and 0; for 1.0 that is 16256 and 0.
    ''' </summary>
    Private Sub setFloat(ByRef reply() As Integer, ByVal ind As Integer, ByVal s As Single)
        Dim b() As Byte
        b = BitConverter.GetBytes(s)
        reply(ind + 1) = b(1) * 256 + b(0)
        reply(ind + 0) = b(3) * 256 + b(2)
    End Sub
    ''' <summary>
    ''' ex is Nothing when the failure was an empty reply rather than an exception.
    ''' </summary>
    Private Sub sendModbusError(ByRef ex As Exception, ByVal sh As Boolean)
        If mCom.Serial_isOpen Then
            mCom.Serial_Close()
        End If
        If sh Then visualizzaMsgErrore(My.Resources.SendErr, ex)
    End Sub

    ''' <summary>
    ''' Both load sources are disabled during the blocking read. Success moves to state 9, and
    ''' failure falls back to the disconnected state 1.
    ''' </summary>
    Private Sub btnLoadStrum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadStrum.Click
        btnLoadFile.Enabled = False
        btnLoadStrum.Enabled = False
        pBar2.Value = 0
        pBar2.Visible = True

        If receiveModbus() Then
            stato = 9
            btnAvanti.Enabled = False
            btnIndietro.Enabled = True
            nuovaTab()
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
    ''' CLng widens before multiplying so the high word cannot overflow Integer, e.g. 1 and 4464
    ''' give 70000.
    ''' </summary>
    Private Function getUnsignedLong(ByRef reply() As Integer, ByVal ind As Integer) As ULong
        Return (reply(ind) * CLng(65536)) + reply(ind + 1)
    End Function
    ''' <summary>
    ''' Reads the block written by sendModbus and decodes it in mirror order, masking each index so
    ''' out-of-range bits cannot select a missing combo item.
    ''' </summary>
    Private Function receiveModbus() As Boolean
        Try
            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If

            apriSeriale()
            Dim reply() As Integer


            pBar2.Value = 10
            ' the read from the device waits longer than apriSeriale's 1000 ms
            mRtu.Timeout = 5000
            mRtu.Write_Single_Register(130, 4660)
            pBar2.Value = 22
            If offline_Type = 0 Then
                reply = mRtu.Read_Holding_Registers(23, 11)
            Else
                reply = mRtu.Read_Holding_Registers(15, 11)
            End If
            If reply.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ' The high and low bytes are split the way sendModbus packed them, e.g. 1282 gives
            ' address 5 and parity 2.
            ComboBoxNewParity.SelectedIndex = (reply(9)) And 3
            NumericUpDownModbusNewAddr.Value = reply(9) \ 256
            NumericUpDownModbusDelayResponse.Value = (reply(10) And 255)
            ComboBoxNewBaud.SelectedIndex = reply(10) \ 256

            pBar2.Value = 33

            ' NumericUpDown throws if a decoded float is outside its Minimum/Maximum; the Catch
            ' reports this as a read error.
            NumericUpDownTARatio.Value = CDec(getFloat(reply, 2))
            ComboBoxFrequenzaRete.SelectedIndex = reply(8) And 1
            ComboBoxFaseRitrasmessa.SelectedIndex = reply(1) And 3
            numMinOut.Value = CDec(getFloat(reply, 4))
            numMaxOut.Value = CDec(getFloat(reply, 6))

            pBar2.Value = 66
            ' Register 133: bit 0 sets TA presence, and the low byte is stored in sw2_conf and
            ' passed to aggiornaConfigurazione_Da_SW2.
            reply = mRtu.Read_Holding_Registers(133, 1)
            If reply.Length = 0 Then
                rcvModbusError(Nothing)
                Return False
            End If
            ComboBoxPresenzaTA.SelectedIndex = reply(0) And 1
            sw2_conf = reply(0) And 255
            aggiornaConfigurazione_Da_SW2()

            pBar2.Value = 100

            mCom.Serial_Close()
            aggiornaPaginaConfigurazione()
            visualizzaMsg(My.Resources.ReadOk)

            Return True
        Catch ex As Exception
            rcvModbusError(ex)
            Return False
        End Try

    End Function
    Private Sub rcvModbusError(ByVal ex As Exception)
        If mCom.Serial_isOpen Then
            mCom.Serial_Close()
        End If

        visualizzaMsgErrore(My.Resources.ReadErr, ex)
    End Sub


    ''' <summary>
    ''' In offline mode the device must first be found by ricercaOffline. If it is not, the wizard
    ''' returns to state 1 with the first baud and parity selected, and runs Timer2_action once
    ''' before starting Timer2. Otherwise the configuration is sent with messages shown, and the
    ''' state is unchanged.
    ''' </summary>
    Private Sub btnSendStrum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendStrum.Click
        If offline Then
            If ricercaOffline() = False Then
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
        sendModbus(pBar3)
        btnChangeCfg.Enabled = True
        btnSendStrum.Enabled = True
        pBar3.Value = 0
        pBar3.Visible = False
        nuovaTab()
    End Sub

    ''' <summary>
    ''' Returns to the configuration editing page, state 3.
    ''' </summary>
    Private Sub btnChangeCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeCfg.Click
        stato = 3
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = True
        aggiornaPaginaConfigurazione()
    End Sub


    ''' <summary>
    ''' Sign-extends a 16-bit register value: when bit 15 is set, 65536 is subtracted, e.g. 65535
    ''' gives -1 and 32768 gives -32768. The If treats a nonzero And result as True.
    ''' </summary>
    Private Function getint(ByVal val As Integer) As Integer
        If (val And 32768) Then
            Return val - 65536
        End If
        Return val
    End Function

End Class
