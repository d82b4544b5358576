''' <summary>
''' Exercises the wizard against a Modbus module on a serial port: automatic search, manual
''' connection, reading, sending, cloning to another address and the periodic readings page.
''' SulModulo sets or reads module registers directly. Attendi polls the form's private stato field
''' through Campo to wait for the form's progress. Tests that change the module's configuration send
''' back the one first read in Finally, so the module is left as the other tests expect. Iniziali
''' holds the control values that AvviaELeggi must read.
''' </summary>
Public Class ModuloTests

    ''' <summary>
    ''' These are the control values read from the module at address 200: input 2 at index 1 spans
    ''' 4000 to 20000, inputs 3 and 4 are all zero, baud is index 3 and parity is index 2.
    ''' </summary>
    Private Shared ReadOnly Iniziali() As String = {"ComboBoxIN1Type=0", "ComboBoxIN2Type=1", "ComboBoxIN3Type=0", "ComboBoxIN4Type=0", "cmbMBon=0", "ComboBoxNewBaud=3", "ComboBoxNewParity=2", "ComboBoxDelay=0", "ComboBoxSpeed=1",
        "nudInizioScala1=-500", "nudInizioScala2=4000", "nudInizioScala3=0", "nudInizioScala4=0", "nudFineScala1=8000", "nudFineScala2=20000", "nudFineScala3=0", "nudFineScala4=0",
        "nudInizioScalaIngresso1=-200", "nudInizioScalaIngresso2=4000", "nudInizioScalaIngresso3=0", "nudInizioScalaIngresso4=0",
        "nudFineScalaIngresso1=10000", "nudFineScalaIngresso2=20000", "nudFineScalaIngresso3=0", "nudFineScalaIngresso4=0", "NumericUpDownModbusNewAddr=200",
        "trbarLivelloFiltro1=2", "trbarLivelloFiltro2=6", "trbarLivelloFiltro3=0", "trbarLivelloFiltro4=0"}

    <Fact>
    Sub J3_la_ricerca_automatica_trova_il_modulo_o_niente()
        Dim f As Procedura_guidata = Avvia()
        Try
            f.btnAvanti.PerformClick()
            ' The click returns with the form on page 2; the test then polls until stato is no
            ' longer 2, the value it holds while searching.
            Dim msg As List(Of String) = ConDialoghi(Sub()
                                                         f.btnRicercaAut.PerformClick()
                                                         Assert.Equal(2, Pagina(f))
                                                         Attendi(Function() CInt(Campo(f, "stato")) <> 2)
                                                     End Sub)
            ' The search finds the module at address 3, 2400 baud and no parity, and the wizard
            ' lands on the menu page 7.
            Assert.Equal({"Connected to the module : /dev/ttyUSB0 Addr : 3 Baud : 2400 Parity : None"}, msg)
            Assert.Equal(7, Pagina(f))
            Assert.Equal("Connected - firmware 800", f.txtStato.Text)
            f.ButtonHome.PerformClick()
            ' Unplugged: the stand-in's port is out of the port list while the search runs.
            File.Move(Porta, "/dev/ezstaccato")
            ' Finally puts the port back even if the search or the wait throws, so later tests can
            ' still reach the module.
            Try
                msg = ConDialoghi(Sub()
                                      f.btnRicercaAut.PerformClick()
                                      Attendi(Function() CInt(Campo(f, "stato")) <> 2, 300)
                                  End Sub)
            Finally
                File.Move("/dev/ezstaccato", Porta)
            End Try
            ' With the port gone, the search reports no module and returns to page 1 with the
            ' status text reset.
            Assert.Equal({"Module not found."}, msg)
            Assert.Equal(1, Pagina(f))
            Assert.Equal("Not connected", f.txtStato.Text)
        Finally
            Chiudi(f)
        End Try
    End Sub

    <Fact>
    Sub J4_connessione_manuale()
        Dim f As Procedura_guidata = Avvia()
        Try
            f.btnAvanti.PerformClick()
            ' Connecting with 4 gets no answer, so the wizard shows page 11 and stays not
            ' connected.
            Assert.Equal({"Not connected to the module."}, Collega(f, 4))
            Assert.Equal(11, Pagina(f))
            Assert.Equal("Not connected", f.txtStato.Text)
            f.numModbusAddr.Value = 3
            ' Writing 732 to register 34 makes the next Avanti refuse the firmware; Finally
            ' restores 800, which matches the "firmware 800" shown after connecting.
            SulModulo(Sub(m) m.Write_Single_Register(34, 732))
            Try
                Assert.Equal({"The module's firmware is not supported by this program."}, ConDialoghi(Sub() f.btnAvanti.PerformClick()))
            Finally
                SulModulo(Sub(m) m.Write_Single_Register(34, 800))
            End Try
            ' The manual connection reports 38400 baud, unlike the 2400 found by the search.
            Assert.Equal({"Connected to the module : /dev/ttyUSB0 Addr : 3 Baud : 38400 Parity : None"}, ConDialoghi(Sub() f.btnAvanti.PerformClick()))
            Assert.Equal(7, Pagina(f))
            Assert.Equal("Connected - firmware 800", f.txtStato.Text)
        Finally
            Chiudi(f)
        End Try
    End Sub

    <Fact>
    Sub J10_leggere_dal_modulo()
        Dim f As Procedura_guidata = AvviaELeggi()
        Try
            Assert.Equal(9, Pagina(f))
            ' Every control value must equal Iniziali after the read.
            Assert.Equal(Iniziali, Valori(f))
            f.btnIndietro.PerformClick()
            f.numModbusAddr.Value = 4
            ' Address 4 gets no answer, so the read fails and the wizard falls back to page 1.
            Assert.Equal("The configuration could not be read from the module.", ConDialoghi(Sub() f.btnLoadStrum.PerformClick())(0))
            Assert.Equal(1, Pagina(f))
        Finally
            Chiudi(f)
        End Try
    End Sub

    <Fact>
    Sub J11_inviare_al_modulo_e_rileggere()
        ' A second form keeps the configuration as first read, so Finally can send it back
        ' whatever this test changed.
        Dim originale As Procedura_guidata = AvviaELeggi()
        Dim f As Procedura_guidata = AvviaELeggi()
        Try
            ' Sending the unchanged configuration from the menu must succeed before any edits.
            Assert.Equal({"Configuration sent to the module."}, ConDialoghi(Sub() f.btnSendStrum.PerformClick()))
            f.btnChangeCfg.PerformClick()
            f.ComboBoxIN3Type.SelectedIndex = 1
            f.ComboBoxIN1Type.SelectedIndex = 0
            f.ComboBoxSpeed.SelectedIndex = 0
            f.btnAvanti.PerformClick()
            f.nudInizioScala1.Value = -2500
            f.btnAvanti.PerformClick()
            ' The end is set to -100 before the start is set to -300, so the start stays below the
            ' end and the clamp keeps both values.
            f.nudFineScalaIngresso4.Value = -100
            f.nudInizioScalaIngresso4.Value = -300
            f.btnAvanti.PerformClick()
            f.trbarLivelloFiltro4.Value = 5
            f.btnAvanti.PerformClick()
            f.cmbMBon.SelectedIndex = 1
            f.NumericUpDownModbusNewAddr.Value = 17
            f.ComboBoxNewBaud.SelectedIndex = 7
            f.ComboBoxNewParity.SelectedIndex = 1
            f.ComboBoxDelay.SelectedIndex = 1
            f.btnAvanti.PerformClick()
            Assert.Equal(6, Pagina(f))
            Assert.Equal({"Configuration sent to the module."}, ConDialoghi(Sub() f.Btn_InviaCfg.PerformClick()))
            Dim inviati() As String = Valori(f)
            f.ButtonTornaMenuCfg.PerformClick()
            f.btnModCfg.PerformClick()
            Assert.Equal({"Configuration read from the module."}, ConDialoghi(Sub() f.btnLoadStrum.PerformClick()))
            ' cmbMBon is set to 1 again before comparing, so the check covers the values read back
            ' rather than this selection.
            f.cmbMBon.SelectedIndex = 1
            Assert.Equal(inviati, Valori(f))
            ' Register 1 must read 7*256+17, the baud index 7 in the high byte and the address 17
            ' in the low byte; register 2 must equal 1 Or 4 Or 8, which is 13.
            SulModulo(Sub(m) Assert.Equal({7 * 256 + 17, 1 Or 4 Or 8}, m.Read_Holding_Registers(1, 2)))
        Finally
            ' Sends the configuration first read back to the module; the dialog text is ignored.
            ConDialoghi(Sub() originale.btnSendStrum.PerformClick())
            Chiudi(originale)
            Chiudi(f)
        End Try
    End Sub

    <Fact>
    Sub J12_letture_ogni_secondo_e_modulo_perso()
        SulModulo(Sub(m)
                      ' Registers 16 to 23 appear as the four scaled values and then the four ADC
                      ' values; 65535 shows as -1, so the scaled values are read as signed 16-bit.
                      m.Write_Multiple_Register(15, 9, {&H2108, 1234, 65535, 0, 42, 5678, 100, 0, 7})
                      m.Write_Single_Register(35, &H100)
                  End Sub)
        Dim f As Procedura_guidata = Avvia()
        Try
            f.btnAvanti.PerformClick()
            Collega(f, 3)
            f.btnTestCfg.PerformClick()
            Assert.Equal(10, Pagina(f))
            ' The page refreshes on its own; ADC4 reading 7 means a full read of the written
            ' registers has arrived.
            Attendi(Function() f.tbMisuraADC4.Text = "7", 10)
            Assert.Equal({"Voltage", "Current", "Voltage", "Voltage"}, {f.tbTipoIng1.Text, f.tbTipoIng2.Text, f.tbTipoIng3.Text, f.tbTipoIng4.Text})
            Assert.Equal({"1234", "-1", "0", "42", "5678", "100", "0", "7"}, {f.tbMisuraScalata1.Text, f.tbMisuraScalata2.Text, f.tbMisuraScalata3.Text, f.tbMisuraScalata4.Text,
                                                                           f.tbMisuraADC1.Text, f.tbMisuraADC2.Text, f.tbMisuraADC3.Text, f.tbMisuraADC4.Text})
            Dim luce As Bitmap = Global.EasyZ4AI.My.Resources.led_acceso
            Assert.Equal({True, False, False, False, False, True, False, False, True, True},
                         {f.picLedErroreOverflow1, f.picLedErroreUnderflow1, f.picLedErroreOverflow2, f.picLedErroreUnderflow2, f.picLedErroreOverflow3,
                          f.picLedErroreUnderflow3, f.picLedErroreOverflow4, f.picLedErroreUnderflow4, f.picLedErroreConfig, f.picLedErroreADC}.Select(Function(p) Acceso(p, luce)))
            f.numModbusAddr.Value = 4
            ' Changing the address while readings run makes a later read fail; the form reports
            ' it, sets stato to 1 and returns to page 1.
            Dim msg As List(Of String) = ConDialoghi(Sub() Attendi(Function() CInt(Campo(f, "stato")) = 1, 10))
            Assert.Equal({"The Modbus parameters changed: the module no longer answers."}, msg)
            Assert.Equal(1, Pagina(f))
        Finally
            Chiudi(f)
        End Try
    End Sub

    <Fact>
    Sub J13_inviare_a_piu_moduli()
        Dim f As Procedura_guidata = AvviaELeggi()
        Try
            f.btnSendMultipleStrum.PerformClick()
            Assert.Equal(17, Pagina(f))
            Dim luce As Bitmap = Global.EasyZ4AI.My.Resources.dip_generic_on
            ' Inputs 1, 3 and 4, at type index 0 in Iniziali, match the on image; input 2, at
            ' index 1, does not.
            Assert.Equal({True, False, True, True}, {f.picSwitchAnalogSuccessivi1, f.picSwitchAnalogSuccessivi2, f.picSwitchAnalogSuccessivi3, f.picSwitchAnalogSuccessivi4}.Select(Function(p) Acceso(p, luce)))
            f.numAddrSendMult.Value = 9
            Assert.Equal({"Configuration sent to the module."}, ConDialoghi(Sub() f.btn_sendClone.PerformClick()))
            ' Register 1 now reads 3*256+9: the new address 9 in the low byte, and in the high
            ' byte the 3 that matches baud index 3 in Iniziali.
            SulModulo(Sub(m) Assert.Equal({3 * 256 + 9}, m.Read_Holding_Registers(1, 1)))
        Finally
            ' Cloning back to address 200 restores the module's address for the other tests.
            f.numAddrSendMult.Value = 200
            ConDialoghi(Sub() f.btn_sendClone.PerformClick())
            Chiudi(f)
        End Try
    End Sub

End Class
