' Supporto dei test: un solo thread dell'interfaccia per tutti i test, risposte automatiche ai
' messaggi e ai dialoghi dei file, e il dispositivo sostitutivo avviato con lo script di stubs/.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module UI
    Private ctl As Control
    Private ReadOnly pronto As New Threading.ManualResetEvent(False)

    ''' <summary>Testi dei messaggi mostrati dal programma, in ordine.</summary>
    Public ReadOnly Messaggi As New List(Of String)
    ''' <summary>Risposta ai messaggi di conferma: OK (True) o Annulla (False).</summary>
    Public RispostaOK As Boolean = True
    ''' <summary>Nome del file scritto nel dialogo di apertura o salvataggio.</summary>
    Public FileDaScegliere As String

    Private Sub avvia()
        SyncLock pronto
            If ctl IsNot Nothing Then Return
            Dim t As New Threading.Thread(Sub()
                                    ' System.Drawing prima del primo controllo: sotto Mono, lasciato a
                                    ' New Control(), a volte non finisce mai di avviarsi
                                    Using New Drawing.Bitmap(1, 1)
                                    End Using
                                    Dim c As New Control()
                                    c.CreateControl()
                                    Dim h As IntPtr = c.Handle
                                    Dim tm As New Windows.Forms.Timer With {.Interval = 100}
                                    AddHandler tm.Tick, AddressOf rispondi
                                    tm.Start()
                                    ctl = c
                                    pronto.Set()
                                    Application.Run()
                                End Sub)
            t.SetApartmentState(Threading.ApartmentState.STA)
            t.IsBackground = True
            t.Start()
            pronto.WaitOne()
        End SyncLock
    End Sub

    Public Function Esegui(Of T)(f As Func(Of T)) As T
        avvia()
        Return CType(ctl.Invoke(f), T)
    End Function

    Public Sub Esegui(a As Action)
        avvia()
        ctl.Invoke(a)
    End Sub

    ''' <summary>Attende (al massimo secondi) che la condizione, letta sul thread dell'interfaccia, sia vera.</summary>
    Public Function Attendi(condizione As Func(Of Boolean), secondi As Integer) As Boolean
        Dim fine As Date = Date.Now.AddSeconds(secondi)
        Do
            If Esegui(condizione) Then Return True
            Threading.Thread.Sleep(100)
        Loop While Date.Now < fine
        Return False
    End Function

    Public Function UltimoMessaggio() As String
        SyncLock Messaggi
            Return If(Messaggi.Count = 0, "", Messaggi(Messaggi.Count - 1))
        End SyncLock
    End Function

    Private Sub rispondi(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible Then Continue For
            If TypeOf f Is Controlli.frmVisualizzaMessaggio Then
                SyncLock Messaggi
                    Messaggi.Add(f.Controls.Find("lblMessaggio", True)(0).Text)
                End SyncLock
                f.DialogResult = If(RispostaOK, DialogResult.OK, DialogResult.Cancel)
            Else
                ' dialogo dei file di Mono: il campo del nome e il pulsante di conferma
                Dim dlg As Object = campoOggetto(f, "owner")
                If TypeOf dlg Is FileDialog Then
                    CType(campoOggetto(dlg, "fileNameComboBox"), ComboBox).Text = FileDaScegliere
                    CType(campoOggetto(dlg, "openSaveButton"), Button).PerformClick()
                End If
            End If
        Next
    End Sub

    Private Function campoOggetto(o As Object, nome As String) As Object
        Dim t As Type = o.GetType()
        While t IsNot Nothing
            Dim fi As FieldInfo = t.GetField(nome, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
            If fi IsNot Nothing Then Return fi.GetValue(o)
            t = t.BaseType
        End While
        Return Nothing
    End Function

    ''' <summary>Campo privato del form (stato, offline_Type, sw2_conf, ...).</summary>
    Public Function Campo(f As Procedura_guidata, nome As String) As Object
        Return Esegui(Function() campoOggetto(f, nome))
    End Function

    ''' <summary>Crea e mostra la procedura guidata come fa l'avvio del programma.</summary>
    Public Function NuovaFinestra() As Procedura_guidata
        SyncLock Messaggi
            Messaggi.Clear()
        End SyncLock
        RispostaOK = True
        ' i file di default stanno accanto all'eseguibile, qui accanto ai test (non accanto a testhost)
        Procedura_guidata.default_ini = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "default.s203t")
        Procedura_guidata.default_ini_ta = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "default.s203ta")
        Return Esegui(Function()
                          Dim f As New Procedura_guidata()
                          f.inifile = IO.Path.Combine(IO.Path.GetTempPath(), "EasyS203TTA-test.ini")
                          f.Show()
                          Return f
                      End Function)
    End Function

    Public Sub Chiudi(f As Procedura_guidata)
        Esegui(Sub()
                   f.Close()
                   f.Dispose()
               End Sub)
    End Sub

    ''' <summary>
    ''' Avvia il dispositivo sostitutivo (se dispositivo non e' Nothing) e la procedura guidata,
    ''' esegue la prova e chiude entrambi.
    ''' </summary>
    Public Sub ConFinestra(dispositivo As String, prova As Action(Of Procedura_guidata))
        Dim d As Dispositivo = If(dispositivo Is Nothing, Nothing, New Dispositivo(dispositivo))
        Try
            Dim f As Procedura_guidata = NuovaFinestra()
            Try
                prova(f)
            Finally
                Chiudi(f)
            End Try
        Finally
            If d IsNot Nothing Then d.Dispose()
        End Try
    End Sub

    ''' <summary>Pagina iniziale, Avanti, connessione manuale con i valori proposti, Avanti: il menu.</summary>
    Public Sub ConnettiManuale(f As Procedura_guidata)
        Clic(f.btnAvanti)
        Clic(f.btnRicercaMan)
        Clic(f.btnAvanti)
        Assert.Same(f.TabPage27, Pagina(f))
    End Sub

    ''' <summary>Clic su un pulsante del form, come lo fa l'utente: il pulsante prende il fuoco.</summary>
    Public Sub Clic(b As Button)
        Esegui(Sub()
                   b.Focus()
                   b.PerformClick()
               End Sub)
    End Sub

    ''' <summary>La pagina che il form mostra (una sola alla volta).</summary>
    Public Function Pagina(f As Procedura_guidata) As TabPage
        Return Esegui(Function() f.TabControl1.TabPages(0))
    End Function
End Module

''' <summary>Il dispositivo sostitutivo dietro porta (/dev/ttyUSB0), avviato con stubs/avvia_dispositivo.sh.</summary>
Public Class Dispositivo
    Implements IDisposable

    Private ReadOnly p As Process

    Public Sub New(argomenti As String, Optional porta As String = "/dev/ttyUSB0")
        Dim dir As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until IO.Directory.Exists(IO.Path.Combine(dir, "stubs"))
            dir = IO.Path.GetDirectoryName(dir.TrimEnd("/"c))
        Loop
        ' pronto quando il dispositivo scrive la sua prima riga (tipo, indirizzo, porta)
        Dim avviato As New Threading.ManualResetEvent(False)
        p = New Process With {.StartInfo = New ProcessStartInfo("bash", IO.Path.Combine(dir, "stubs", "avvia_dispositivo.sh") + " " + argomenti) With {.UseShellExecute = False, .RedirectStandardOutput = True}}
        AddHandler p.OutputDataReceived, Sub(s, e) avviato.Set()
        p.StartInfo.EnvironmentVariables("PORTA") = porta
        p.Start()
        p.BeginOutputReadLine()
        Assert.True(avviato.WaitOne(15000), "il dispositivo non si avvia")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Process.Start("kill", "-TERM " & p.Id).WaitForExit()
        p.WaitForExit(5000)
    End Sub
End Class

Public Module Switch
    ''' <summary>Valore di un banco di switch disegnato dal programma: lo switch k acceso vale 2^(k-1).</summary>
    Public Function Banco(ParamArray sw() As PictureBox) As Integer
        Return Esegui(Function()
                          Dim v As Integer = 0
                          For k As Integer = 0 To sw.Length - 1
                              If CType(sw(k).BackgroundImage, Drawing.Bitmap).GetPixel(0, 0) <> Global.EasyS203TTA.My.Resources.Resources.dip_generic_off.GetPixel(0, 0) Then v += 1 << k
                          Next
                          Return v
                      End Function)
    End Function
End Module
