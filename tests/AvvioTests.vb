''' <summary>
''' Checks the wizard's start state and its first step: it opens on TabPage35 with a "VER n.n"
''' version label, status "Not connected", Back and Home disabled and Next enabled. Next moves to
''' TabPage30 and sets the form's stato field to 1, and Back returns to TabPage35 with stato 0.
''' </summary>
Public Class AvvioTests

    <Fact>
    Public Sub SiApreSullaPaginaIniziale_AvantiEIndietro()
        ConFinestra(Nothing,
            Sub(f)
                Assert.Same(f.TabPage35, Pagina(f))
                Assert.Matches("^VER \d+\.\d+$", Esegui(Function() f.Label_version.Text))
                Assert.Equal("Not connected", Esegui(Function() f.txtStato.Text))
                Assert.False(Esegui(Function() f.btnIndietro.Enabled Or f.ButtonHome.Enabled))
                Assert.True(Esegui(Function() f.btnAvanti.Enabled))

                Clic(f.btnAvanti)
                Assert.Same(f.TabPage30, Pagina(f))
                Assert.Equal(1, Campo(f, "stato"))

                Clic(f.btnIndietro)
                Assert.Same(f.TabPage35, Pagina(f))
                Assert.Equal(0, Campo(f, "stato"))
            End Sub)
    End Sub

End Class
