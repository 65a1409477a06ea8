Public Class ConnessioneTests

    ''' <summary>
    ''' Starts an automatic search from the start page and returns Attendi's result for the
    ''' condition below, with 30 as its limit; the tests assert that result is True.
    ''' </summary>
    Private Shared Function ricercaAutomatica(f As Procedura_guidata) As Boolean
        Clic(f.btnAvanti)
        Clic(f.btnRicercaAut)
        ' la ricerca cambia stato prima di mostrare il suo messaggio: finita quando il messaggio e' chiuso
        Return Attendi(Function() Campo(f, "stato") <> 2 AndAlso Not Application.OpenForms.OfType(Of Controlli.frmVisualizzaMessaggio)().Any(Function(m) m.Visible), 30)
    End Function

    ''' <summary>
    ''' Each row pairs the device address with the number of attempts expected to reach it. ra_tent
    ''' ends one above that number, so address 3 expects ra_tent 4.
    ''' </summary>
    <Theory>
    <InlineData(1, 1)>
    <InlineData(3, 3)>
    Public Sub RicercaAutomatica_TrovaIlDispositivo(indirizzo As Integer, tentativi As Integer)
        ConFinestra("S203T " & indirizzo & " 105",
            Sub(f)
                Assert.True(ricercaAutomatica(f))
                Assert.Equal("Connected to S203T : /dev/ttyUSB0 Addr : " & indirizzo & " Baud : 2400 Parity : None", UltimoMessaggio())
                Assert.Equal(tentativi + 1, Campo(f, "ra_tent"))
                Assert.True(Esegui(Function() f.pBarRicercaAut.Value > 0))
                Assert.Same(f.TabPage27, Pagina(f))
                Assert.Equal("Connected: S203T - FW 105", Esegui(Function() f.txtStato.Text))
            End Sub)
    End Sub

    <Fact>
    Public Sub RicercaAutomatica_SenzaDispositivo_NonTrovato()
        ConFinestra("S203T 200 105",
            Sub(f)
                Assert.True(ricercaAutomatica(f))
                Assert.Equal("No device found", UltimoMessaggio())
                Assert.Same(f.TabPage30, Pagina(f))
            End Sub)
    End Sub

    <Fact>
    Public Sub StopRicerca_TornaAllaPaginaDiConnessione()
        ConFinestra("S203T 200 105",
            Sub(f)
                Clic(f.btnAvanti)
                Clic(f.btnRicercaAut)
                ' Waiting for the progress bar to move makes sure the search is running when Stop
                ' is clicked.
                Assert.True(Attendi(Function() f.pBarRicercaAut.Value > 0, 5))
                Clic(f.btnStopRicAut)

                ' Stop must leave Timer3 off and the port closed, back on the connection page with
                ' Back enabled and Next disabled.
                Assert.False(Esegui(Function() f.Timer3.Enabled))
                Assert.False(Esegui(Function() CType(Campo(f, "mCom"), Controlli.clsSeriale).Serial_isOpen()))
                Assert.Same(f.TabPage30, Pagina(f))
                Assert.Equal("Not connected", Esegui(Function() f.txtStato.Text))
                Assert.True(Esegui(Function() f.btnIndietro.Enabled))
                Assert.False(Esegui(Function() f.btnAvanti.Enabled))
            End Sub)
    End Sub

    <Fact>
    Public Sub ConnessioneManuale_IndirizzoErratoPoiGiusto()
        ConFinestra("S203T 5 105",
            Sub(f)
                Clic(f.btnAvanti)
                Clic(f.btnRicercaMan)
                Assert.Same(f.TabPage1, Pagina(f))
                ' The manual connection page keeps Timer2 running, and the test expects it off
                ' again once connected.
                Assert.True(Esegui(Function() f.btnAvanti.Enabled And f.btnIndietro.Enabled And f.Timer2.Enabled))
                Assert.Equal("/dev/ttyUSB0", Esegui(Function() f.cmbModbusCom.SelectedItem))

                ' The device is at address 5, so address 4 gets no answer and the wizard stays on
                ' TabPage1 for the address to be corrected.
                Esegui(Sub() f.numModbusAddr.Value = 4)
                Clic(f.btnAvanti)
                Assert.Equal("Not connected: the device does not answer", UltimoMessaggio())
                Assert.Same(f.TabPage1, Pagina(f))

                Esegui(Sub() f.numModbusAddr.Value = 5)
                Clic(f.btnAvanti)
                Assert.Equal("Connected to S203T : /dev/ttyUSB0 Addr : 5 Baud : 2400 Parity : None", UltimoMessaggio())
                Assert.Same(f.TabPage27, Pagina(f))
                Assert.False(Esegui(Function() f.Timer2.Enabled))
            End Sub)
    End Sub

    <Fact>
    Public Sub ConnessioneManuale_S203TA()
        ConFinestra("S203TA 1 107",
            Sub(f)
                ConnettiManuale(f)
                Assert.StartsWith("Connected to S203TA : /dev/ttyUSB0 Addr : 1", UltimoMessaggio())
                Assert.Equal("Connected: S203TA - FW 107", Esegui(Function() f.txtStato.Text))
                ' A connected S203TA sets offline_Type to 1, the same value the offline S203TA
                ' choice gives.
                Assert.Equal(1, Campo(f, "offline_Type"))
            End Sub)
    End Sub

End Class
