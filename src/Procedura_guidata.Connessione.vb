Imports Controlli

Partial Public Class Procedura_guidata
    Inherits Form

    ' 0 inizio procedura guidata

    ' stato 1 pagina connessione off-line
    '   stato 11 si prova a stabilire connessione

    ' stato 2 pagina connessione automatica online

    ' stato 3 pagina connessione manuale online (selezione parametri di connessione

    ' stato 4 pagina selezione positivo o negativo
    ' stato 5 pagina selezione modbus on/off-line
    ' stato 6 pagina configurazione strumento

    ' stato 7 fine connessione off-line
    ' stato 9 fine procedura guidata
    ' stato 10 solo lettura dati

    ' stato 12 pagina configurazione gestione esterna compatibilita' rele'
    ' stato 13 configurazione vs. configuradzione da sistema a fischietto
    ' stato 14 finestra di configurazione NTC

    ' 0 s203t
    ' 1 s203ta - s203tda

    Public Function visualizzaConfermaMsg(s As String) As Boolean
        Dim f As frmVisualizzaMessaggio = New frmVisualizzaMessaggio(2, s, Me.Location, Me.Size)
        ' Any result other than OK, including closing the dialog, counts as not confirmed.
        If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Sub visualizzaMsg(s As String)
        Dim f As frmVisualizzaMessaggio = New frmVisualizzaMessaggio(1, s, Me.Location, Me.Size)
        f.ShowDialog()
    End Sub

    Public Sub visualizzaMsgErrore(s As String, ex As System.Exception)
        Dim f As frmVisualizzaMessaggio = New frmVisualizzaMessaggio(1, s, Me.Location, Me.Size)
        f.ShowDialog()

        ' The full exception text goes in a second dialog, and only when an exception is given.
        If ex IsNot Nothing Then
            f = New frmVisualizzaMessaggio(1, ex.ToString(), Me.Location, Me.Size)
            f.ShowDialog()
        End If
    End Sub

    Private Sub Procedura_guidata_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        inizializzazione()

        ' rimozione tab personal
        ReDim tabs(0 To TabControl1.TabCount - 1)

        For k As Integer = 0 To TabControl1.TabCount - 1
            ' Removing index 0 shifts the next page down, so each pass takes the first page left.
            ' After the loop the control is empty and tabs(n) is the page for stato n.
            tabs(k) = TabControl1.TabPages.Item(0)
            TabControl1.TabPages.RemoveAt(0)
        Next

        ' avvio della pagina iniziale
        stato = 0
        TabControl1.TabPages.Add(tabs(stato))
        '
        TabControl1.TabPages.Item(0).Text = ""
        btnIndietro.Enabled = False
        btnAvanti.Enabled = True
        ButtonHome.Enabled = False

        ' inizializzazione dei controlli parametrici
        cmbModbusParity.SelectedIndex = 0
        cmbModbusBaud.SelectedIndex = 0
        cmbFrequenzaRete.SelectedIndex = 0
        cmbMBon.SelectedIndex = 1

        txtStato.Text = My.Resources.StNonConnesso

        Dim v As System.Version = System.Reflection.Assembly.GetExecutingAssembly.GetName.Version
        ' Minor and build are joined with no separator, so version 1.2.3 shows as "VER 1.23".
        Label_version.Text = String.Format("VER {0}.{1}{2}", v.Major, v.Minor, v.Build)

        wkdir = clsINI.INI_LEGGI(inifile, sezGenerale, keyWkDir, "")
    End Sub

    Private Sub cambiaLingua(b As Boolean)
        Dim f As frmSelezioneLinguaggio = New frmSelezioneLinguaggio(cult)
        If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The language choice is only saved to the ini file. b controls whether the user is
            ' told that a restart is needed.
            clsINI.INI_SCRIVI(inifile, sezGenerale, keyLang, f.cult)

            If b Then
                visualizzaMsg(My.Resources.avvertimentoRestart)
            End If
        End If
    End Sub

    Private Sub buildWord(ByRef reply As Integer(), ByVal pos As Integer, ByVal s As String)
        ' completamento parola attuale
        If s.Length Mod 2 <> 0 Then
            ' The padding makes the length even, so the division in the loop bound is exact.
            s &= vbNullChar
        End If

        For k As Integer = 0 To ((s.Length / 2) - 1)
            ' Two characters go into one register, the second in the high byte. For "AB" that is
            ' 66 * 256 + 65 = 16961. reply needs room from pos up to pos + length / 2 - 1.
            reply(pos + k) = (Asc(s(2 * k + 1)) * 256) + Asc(s(2 * k))
        Next
    End Sub

    Private Function Right_Shift(ByVal valore As UInt32, ByVal nr_bit As Integer) As UInt32
        ' 2 ^ nr_bit is a Double, and the integer division truncates, so Right_Shift(4660, 8) = 18
        ' (&H1234 to &H12).
        Return CUInt(valore \ CLng(2 ^ nr_bit))
    End Function

    Private Function Left_Shift(ByVal valore As UInt32, ByVal nr_bit As Integer) As UInt32
        ' The product is a Double, and CUInt throws OverflowException when it goes past
        ' UInt32.MaxValue instead of dropping high bits. For example, Left_Shift(&H80000000, 1)
        ' throws.
        Return CUInt(valore * 2 ^ nr_bit)
    End Function

    Private Sub Procedura_guidata_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' chiusura porta seriale
        If mCom.Serial_isOpen() Then
            mCom.Serial_Close()
        End If
    End Sub

    Private Sub btnAvanti_Click(sender As Object, e As EventArgs) Handles btnAvanti.Click
        ' caso generico
        If stato = 0 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False

            txtStato.Text = My.Resources.StNonConnesso
            ButtonHome.Enabled = True
        ElseIf stato = 3 Then ' connessione manuale
            stato = 12
            btnAvanti.Enabled = True
            btnIndietro.Enabled = True
        ElseIf stato = 4 Then
            stato = 5
            btnAvanti.Enabled = True
            btnIndietro.Enabled = True
        ElseIf stato = 5 Then
            ' caso offline, avanzamento automatico, connessione automatica online
            stato = 7
            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            setOffline(True)
        ElseIf stato = 12 Then
            stato = 6
            stato6()
            btnAvanti.Enabled = False
            btnIndietro.Enabled = True
        ElseIf stato = 13 Then ' dalla pagina dello startup online
            If goTest Then
                stato = 10
                ' The new page is shown before the configuration is read and before Timer4 starts.
                nuovaTab()
                btnAvanti.Enabled = False
                btnIndietro.Enabled = True

                aggiornaConfigurazione_Da_SW2()

                Timer4.Start()
            Else
                stato = 9
                btnAvanti.Enabled = False
                btnIndietro.Enabled = True
            End If
        ElseIf stato = 14 Then ' Dalla pagina di configuraz NTC
            stato = 12
            btnAvanti.Enabled = True
            btnIndietro.Enabled = True
        ElseIf stato = 11 Then
            ' step finale: connessione online
            setOffline(False)

            Try
                Dim b As String = cmbModbusBaud.Items(cmbModbusBaud.SelectedIndex)
                ' The baud text is cut at its first space. Without a space, Substring throws and
                ' the Catch below shows the connection error.
                b = b.Substring(0, b.IndexOf(" "))

                If checkConnected(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), b, cmbModbusParity.SelectedIndex, numModbusAddr.Value) Then
                    ' confronto con la release
                    If check_fw_rel(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), b, cmbModbusParity.SelectedIndex, numModbusAddr.Value) Then
                        ' eseguo la connessione
                        Timer2.Stop()
                        stato = 7

                        btnAvanti.Enabled = False
                        btnIndietro.Enabled = True

                        ' visualizzo la schermata di connessione avvenuta con successo
                        If offline_Type = 0 Then
                            visualizzaMsg(My.Resources.ConnessoaS203T + " : " + cmbModbusCom.SelectedItem + " Addr : " + String.Format("{0}", numModbusAddr.Value) + " Baud : " + b + " Parity : " + cmbModbusParity.SelectedItem)
                        Else
                            visualizzaMsg(My.Resources.ConnessoaS203TA + " : " + cmbModbusCom.SelectedItem + " Addr : " + String.Format("{0}", numModbusAddr.Value) + " Baud : " + b + " Parity : " + cmbModbusParity.SelectedItem)
                        End If

                        showStatoConnesso()
                    Else
                        ' mostro messaggio di errore fw 
                        visualizzaMsg(My.Resources.FwError)

                        txtStato.Text = My.Resources.StNonConnesso
                        ' stato is set back to 11 so that pressing Next again retries with the
                        ' current settings.
                        stato = 11
                        btnAvanti.Enabled = True
                        btnIndietro.Enabled = True
                    End If
                Else
                    ' mostro messaggio di errore
                    visualizzaMsg(My.Resources.NonConnessoaZ)

                    txtStato.Text = My.Resources.StNonConnesso
                    stato = 11
                    btnAvanti.Enabled = True
                    btnIndietro.Enabled = True
                End If
            Catch ex As Exception
                ' mostro messaggio di errore
                visualizzaMsg(My.Resources.NonConnessoaZ)

                txtStato.Text = My.Resources.StNonConnesso
            End Try
        End If
        ' Every branch ends here, so after a click the page shown always matches stato. Branches
        ' that call nuovaTab earlier do so to show the page before the work that follows.
        nuovaTab()
    End Sub

    Private Sub stato12()
        ' Combo Funzionamento con suiversione esterna
        If cmbMBon.SelectedIndex = 0 Then
            DratefenGroupBoxProtocol.Enabled = False
        Else
            DratefenGroupBoxProtocol.Enabled = True
        End If
    End Sub

    Private Sub showStatoConnesso()
        If offline_Type = 0 Then
            txtStato.Text = My.Resources.StConnesso203T
        Else
            txtStato.Text = My.Resources.StConnesso203TA
        End If

        ' The firmware number is appended right after the model text.
        txtStato.Text &= String.Format("{0}", fw)
    End Sub

    Private Sub showStatoDisconnesso()
        txtStato.Text = My.Resources.StNonConnesso
    End Sub

    Private Sub nuovaTab()
        ' This assumes exactly one page is showing. The page stored at tabs(stato) replaces it, so
        ' every stato value must be a valid index into tabs. The focus leaves the old page first:
        ' under Mono, removing the page that holds the focus fails while the control has no page.
        Me.ActiveControl = TabControl1
        TabControl1.TabPages.RemoveAt(0)
        TabControl1.TabPages.Add(tabs(stato))

        TabControl1.TabPages.Item(0).Text = ""
    End Sub

    Private Function ricercaOffline() As Boolean
        ' scorro tutte le COM
        Dim c() As String = mCom.Get_Serial()

        ' ordino le COM in ordine inverso e le inserisco nella combo
        Array.Sort(c)
        Array.Reverse(c)

        If c.Length > 0 Then
            cmbModbusCom.Items.Clear()
            cmbModbusCom.Items.AddRange(c)
            cmbModbusCom.SelectedIndex = 0

            For k As Integer = 0 To c.Length - 1
                ' Each port is probed at 2400 baud, no parity, address 1.
                If checkConnected(c(k), 2400, 0, 1) Then
                    ' the send goes to the port where the device answered
                    cmbModbusCom.SelectedIndex = k
                    showStatoConnesso()

                    Return (True)
                End If
            Next
        End If

        txtStato.Text = My.Resources.StNonConnesso

        Return (False)
    End Function

#Region "Timer2 Ricerca automatica online"

    Private Sub btnRicercaAut_Click(sender As System.Object, e As System.EventArgs) Handles btnRicercaAut.Click
        stato = 2
        nuovaTab()

        ' disabilitazione comandi
        setOffline(False)
        btnIndietro.Enabled = False
        btnAvanti.Enabled = False
        pBarRicercaAut.Value = 0

        ' inizializzazione valori
        ricautAddr = 1
        ricautBaud = 0
        ricautParity = 0

        ' scorro tutte le COM
        ricautComs = mCom.Get_Serial()

        ' ordino le COM in ordine inverso e le inserisco nella combo
        Array.Sort(ricautComs)
        Array.Reverse(ricautComs)

        If ricautComs.Length > 0 Then
            ricautIndCom = 0

            ' iniziallizzazione sequenza ricerca automatica
            ra_index = 0
            ra_newAddr = False
            Dim nValori As Integer = 0
            For k As Integer = 0 To ra_values.Length - 1
                Dim s As String = ra_values(k)
                ' Each entry needs a "low-high" range after its second comma, and the range adds
                ' high - low + 1 values. A missing dash makes Substring throw.
                s = s.Substring(s.IndexOf(",") + 1)
                s = s.Substring(s.IndexOf(",") + 1)
                Dim v1 As String
                Dim v2 As String
                v1 = s.Substring(0, s.IndexOf("-"))
                v2 = s.Substring(s.IndexOf("-") + 1)
                nValori += CInt(v2) - CInt(v1) + 1
            Next

            ' For example, 3 ports with ranges "1-10" and "1-5" give 3 * 15 = 45 attempts in all.
            ra_total = ricautComs.Length * nValori
            ra_tent = 1

            ' avvio timer di ricerca
            Timer3.Start()
        Else
            ' With no serial ports found, the wizard goes back to the page for stato 1.
            stato = 1
            txtStato.Text = My.Resources.StNonConnesso

            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
        End If
    End Sub

    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        Timer2_action()
    End Sub

#End Region

    Private Function checkConnected(com As String, baud As Integer, p As Integer, addr As Integer) As Boolean
        Try
            ' chiusura a priori
            If mCom.Serial_isOpen() Then
                mCom.Serial_Close()
            End If

            ' apertura porta seriale
            Dim par As IO.Ports.Parity
            ' Parity index 0 means None and 2 means Even. Any other value, 1 included, means Odd,
            ' so the parity combo must keep this item order.
            If p = 0 Then
                par = IO.Ports.Parity.None
            ElseIf p = 2 Then
                par = IO.Ports.Parity.Even
            Else
                par = IO.Ports.Parity.Odd
            End If

            mCom.Serial_Open(com, baud, par, 8, IO.Ports.StopBits.One, 100, IO.Ports.Handshake.None)
            ' mRtu must be given the opened port before any register read.
            mRtu.Modbus_setSerial(mCom)

            ' impostazione timeout minimo
            mRtu.nRetry = 1
            mRtu.Timeout = 300
            mRtu.Address = addr

            ' richiesta dati
            Dim reply() As Integer = mRtu.Read_Holding_Registers(0, 1)

            If reply.Length = 1 Then
                ' calcolo ID
                Dim device As Integer = reply(0) \ 256
                ' fw is set here even if the device code below is rejected.
                fw = reply(0) Mod 256

                ' controllo device
                If device = 26 Then
                    offline_Type = 0
                    getfwcode()
                    Return (True)
                ElseIf device = 41 Then
                    offline_Type = 1
                    getfwcode()
                    Return (True)
                End If
            End If
        Catch ex As Exception
            ' chiusura porta seriale
            If mCom.Serial_isOpen() Then
                mCom.Serial_Close()
            End If
        End Try

        Return (False)
    End Function

    Private Sub getfwcode()
        ' richiesta dati
        Dim reply() As Integer = mRtu.Read_Holding_Registers(&H384, 1)

        ' Only values from 1 to &H3F3E are taken. Hex then turns the value into text that is
        ' stored back into the Integer, so &H0123 becomes 123, not 291.
        If reply.Length = 1 AndAlso reply(0) > 0 AndAlso reply(0) < &H3F3F Then
            fw = Hex(reply(0))
        End If
    End Sub

    Private Function check_fw_rel(com As String, baud As Integer, p As Integer, addr As Integer) As Boolean
        Return (True)
    End Function

End Class
