''' <summary>
''' Tests the wizard's live test page against the substitute device, which ConFinestra starts with
''' the given script arguments. Each test first goes through apriPaginaTest: manual connection, the
''' btnTestCfg click, then a wait for the first energy reading. Assertions read controls on the
''' interface thread through Esegui. The helpers turn drawn LEDs and the total text box into plain
''' values.
''' </summary>
Public Class PaginaTestTests

    ''' <summary>
    ''' A LED counts as lit when its top-left pixel differs from the same pixel of the off-LED
    ''' resource image.
    ''' </summary>
    Private Shared Function acceso(p As PictureBox) As Boolean
        Return Esegui(Function() CType(p.BackgroundImage, Drawing.Bitmap).GetPixel(0, 0) <> Global.EasyS203TTA.My.Resources.Resources.led_spento.GetPixel(0, 0))
    End Function

    ''' <summary>
    ''' Gives -1 while the total box is still empty, so callers can wait for a first reading with
    ''' energia(f) &gt;= 0.
    ''' </summary>
    Private Shared Function energia(f As Procedura_guidata) As Long
        Return Esegui(Function() If(f.TextBoxComplessivo.Text = "", -1L, CLng(f.TextBoxComplessivo.Text)))
    End Function

    Private Shared Sub apriPaginaTest(f As Procedura_guidata)
        ConnettiManuale(f)
        Clic(f.btnTestCfg)
        Assert.Same(f.TabPage33, Pagina(f))
        ' Waits up to 10 seconds, so later reads find real values rather than the empty starting
        ' box.
        Assert.True(Attendi(Function() energia(f) >= 0, 10))
    End Sub

    <Fact>
    Public Sub ValoriInDiretta_SeguonoIlDispositivo()
        ConFinestra("S203T 1 105 --errori 2 --fasi-bc",
            Sub(f)
                apriPaginaTest(f)
                Dim e1 As Long = energia(f)
                ' A total that grows past the first reading shows the page keeps polling the
                ' device.
                Assert.True(Attendi(Function() energia(f) > e1, 10))

                Dim valori As String() = Esegui(Function() New TextBox() {f.txtA1, f.txtB1, f.txtC1, f.txtT1, f.txtA8, f.txtT8, f.TextBoxComplessivo2}.Select(Function(t) t.Text).ToArray())
                Assert.All(valori, Sub(v) Assert.Matches("^\d+$", v))
                ' potenza reattiva della fase C negativa: valore con segno
                Assert.StartsWith("-", Esegui(Function() f.txtC4.Text))
                Assert.Equal({False, True, False, True}, {acceso(f.picLedErroreFaseA), acceso(f.picLedErroreFaseB), acceso(f.picLedErroreFaseC), acceso(f.picFlagFasiBeCinvertite)})
                Assert.Equal(100, Esegui(Function() f.pBarReading.Value))
            End Sub)
    End Sub

    <Fact>
    Public Sub AzzeraEnergia_AnnullaNonCambiaOKAzzera()
        ConFinestra("S203T 1 105",
            Sub(f)
                apriPaginaTest(f)
                Assert.True(Attendi(Function() energia(f) > 200, 15))

                ' With Cancel, azzeraEnergia stays False. With OK it turns True until the reading
                ' cycle clears it, and then the total falls back below 200.
                RispostaOK = False
                Clic(f.btnAzzeraEnergia)
                Assert.Equal("Reset the energy totals of the device?", UltimoMessaggio())
                Assert.False(Campo(f, "azzeraEnergia"))

                RispostaOK = True
                Clic(f.btnAzzeraEnergia)
                Assert.True(Campo(f, "azzeraEnergia"))
                Assert.True(Attendi(Function() Not Campo(f, "azzeraEnergia"), 5))
                Assert.True(Attendi(Function() energia(f) < 200, 5))
            End Sub)
    End Sub

    <Fact>
    Public Sub Diagnostica_MostraSW2_AvantiRiprendeIndietroMenu()
        ConFinestra("S203T 1 105 --sw2 181",
            Sub(f)
                apriPaginaTest(f)
                Clic(f.btnDiagnostica)
                Assert.Same(f.TabPage5, Pagina(f))
                ' Timer4 stops on the diagnostic page and restarts after Avanti. Banco reads the
                ' switches as bits, so the bank must equal the 181 passed with --sw2.
                Assert.False(Esegui(Function() f.Timer4.Enabled))
                Assert.Equal(181, Banco(f.picSW2_1, f.picSW2_2, f.picSW2_3, f.picSW2_4, f.picSW2_5, f.picSW2_6, f.picSW2_7, f.picSW2_8))

                Clic(f.btnAvanti)
                Assert.Same(f.TabPage33, Pagina(f))
                Assert.True(Esegui(Function() f.Timer4.Enabled))

                Clic(f.btnDiagnostica)
                Clic(f.btnIndietro)
                Assert.Same(f.TabPage27, Pagina(f))
            End Sub)
    End Sub

    <Fact>
    Public Sub DispositivoSparito_LetturaFermaErroreUnaVolta()
        ConFinestra(Nothing,
            Sub(f)
                ' The device is disposed right after the page opens, so the next read fails. After
                ' Timer4 stops, the 3-second sleep checks that the error is shown only once and
                ' that the port is closed.
                Using d As New Dispositivo("S203T 1 105")
                    apriPaginaTest(f)
                End Using
                Assert.True(Attendi(Function() Not f.Timer4.Enabled, 10))
                Threading.Thread.Sleep(3000)
                Assert.Equal(1, Esegui(Function() Messaggi.Where(Function(m) m = "Error while reading from the device").Count()))
                Assert.False(Esegui(Function() f.Timer4.Enabled OrElse CType(Campo(f, "mCom"), Controlli.clsSeriale).Serial_isOpen()))
            End Sub)
    End Sub

End Class
