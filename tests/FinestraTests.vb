Public Class FinestraTests

    <Fact>
    Public Sub Home_TornaAllaPaginaInizialeComeAllAvvio()
        Using d As New Dispositivo("S203T 1 105")
            Dim f As Procedura_guidata = NuovaFinestra()
            Try
                Clic(f.btnAvanti)
                Clic(f.btnRicercaMan)
                Clic(f.btnAvanti)
                Clic(f.btnTestCfg)
                Assert.True(Esegui(Function() f.Timer4.Enabled And f.ButtonHome.Enabled))

                Clic(f.ButtonHome)
                Assert.Same(f.TabPage35, Pagina(f))
                Assert.False(Esegui(Function() f.Timer2.Enabled Or f.Timer3.Enabled Or f.Timer4.Enabled))
                Assert.False(Esegui(Function() CType(Campo(f, "mCom"), Controlli.clsSeriale).Serial_isOpen()))
                Assert.Equal("Not connected", Esegui(Function() f.txtStato.Text))
                Assert.False(Esegui(Function() f.btnIndietro.Enabled Or f.ButtonHome.Enabled))
                Assert.True(Esegui(Function() f.btnAvanti.Enabled))
            Finally
                Chiudi(f)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Esci_ChiudeLaFinestraELaPorta()
        Using d As New Dispositivo("S203T 1 105")
            Dim f As Procedura_guidata = NuovaFinestra()
            Clic(f.btnAvanti)
            Clic(f.btnRicercaMan)
            Clic(f.btnAvanti)
            Dim porta As Controlli.clsSeriale = Campo(f, "mCom")
            Assert.True(Esegui(Function() porta.Serial_isOpen()))

            Esegui(Sub() f.ExitToolStripMenuItem.PerformClick())
            Assert.True(Esegui(Function() f.IsDisposed OrElse Not f.Visible))
            Assert.False(Esegui(Function() porta.Serial_isOpen()))
        End Using
    End Sub

    <Fact>
    Public Sub Help_DalPulsanteEDalMenu()
        Dim f As Procedura_guidata = NuovaFinestra()
        Try
            Clic(f.btnHelp)
            Esegui(Sub() f.HelpToolStripMenuItem1.PerformClick())
            Assert.Equal(2, Messaggi.Count)
            Assert.All(Messaggi, Sub(m) Assert.StartsWith("EasyS203TTA configures S203T and S203TA devices", m))
        Finally
            Chiudi(f)
        End Try
    End Sub

End Class
