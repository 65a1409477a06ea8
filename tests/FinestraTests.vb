''' <summary>
''' Checks the commands available from any page. Home, pressed while a configuration is being
''' tested, gives back the start state that AvvioTests checks, with every timer stopped and the port
''' closed. Exit closes the window and the port, and Help, from both the button and the menu, shows
''' the same help text.
''' </summary>
Public Class FinestraTests

    <Fact>
    Public Sub Home_TornaAllaPaginaInizialeComeAllAvvio()
        ConFinestra("S203T 1 105",
            Sub(f)
                ConnettiManuale(f)
                Clic(f.btnTestCfg)
                ' Testing the configuration starts Timer4 and enables Home, so the Home click
                ' below has a running timer to stop.
                Assert.True(Esegui(Function() f.Timer4.Enabled And f.ButtonHome.Enabled))

                Clic(f.ButtonHome)
                Assert.Same(f.TabPage35, Pagina(f))
                Assert.False(Esegui(Function() f.Timer2.Enabled Or f.Timer3.Enabled Or f.Timer4.Enabled))
                Assert.False(Esegui(Function() CType(Campo(f, "mCom"), Controlli.clsSeriale).Serial_isOpen()))
                Assert.Equal("Not connected", Esegui(Function() f.txtStato.Text))
                Assert.False(Esegui(Function() f.btnIndietro.Enabled Or f.ButtonHome.Enabled))
                Assert.True(Esegui(Function() f.btnAvanti.Enabled))
            End Sub)
    End Sub

    <Fact>
    Public Sub Esci_ChiudeLaFinestraELaPorta()
        ConFinestra("S203T 1 105",
            Sub(f)
                ConnettiManuale(f)
                ' The port object is taken before Exit, since afterwards the form may already be
                ' disposed.
                Dim porta As Controlli.clsSeriale = Campo(f, "mCom")
                Assert.True(Esegui(Function() porta.Serial_isOpen()))

                Esegui(Sub() f.ExitToolStripMenuItem.PerformClick())
                ' Either outcome of Exit is accepted: a disposed form or a hidden one.
                Assert.True(Esegui(Function() f.IsDisposed OrElse Not f.Visible))
                Assert.False(Esegui(Function() porta.Serial_isOpen()))
            End Sub)
    End Sub

    <Fact>
    Public Sub Help_DalPulsanteEDalMenu()
        ConFinestra(Nothing,
            Sub(f)
                Clic(f.btnHelp)
                Esegui(Sub() f.HelpToolStripMenuItem1.PerformClick())
                ' Each route to Help adds one message, so two clicks give exactly two.
                Assert.Equal(2, Messaggi.Count)
                Assert.All(Messaggi, Sub(m) Assert.StartsWith("EasyS203TTA configures S203T and S203TA devices", m))
            End Sub)
    End Sub

End Class
