''' <summary>
''' Drives the wizard form through its offline configuration path by clicking its buttons, then
''' checks the page reached, which controls are enabled and the field values after each step. Nuova
''' builds the shared starting point of start, next, offline and new configuration, and three tests
''' reuse it. Each test closes its forms in a Finally block, so a failed assertion does not leave a
''' form open. The default-file test renames the default file and the save test writes a temporary
''' file; both put back or delete these in Finally, so later tests see the files as they were.
''' </summary>
Public Class ConfigurazioneTests

    ''' <summary>Start, Next, Offline, New configuration: page 3 with the default file loaded.</summary>
    Private Shared Function Nuova() As Procedura_guidata
        Dim f As Procedura_guidata = Avvia()
        f.btnAvanti.PerformClick()
        f.btnOffline.PerformClick()
        f.btnNuovaCfg.PerformClick()
        Return f
    End Function

    <Fact>
    Sub J5_offline_porta_al_menu_senza_modulo()
        Dim f As Procedura_guidata = Avvia()
        Try
            f.btnAvanti.PerformClick()
            f.btnOffline.PerformClick()
            ' Offline from page 1 lands on the menu page 7, where btnTestCfg, btnLoadStrum and
            ' Btn_InviaCfg are disabled and only btnSendStrum stays enabled.
            Assert.Equal(7, Pagina(f))
            Assert.False(f.btnTestCfg.Enabled)
            Assert.False(f.btnLoadStrum.Enabled)
            Assert.False(f.Btn_InviaCfg.Enabled)
            Assert.True(f.btnSendStrum.Enabled)
        Finally
            Chiudi(f)
        End Try
    End Sub

    <Fact>
    Sub J6_nuova_configurazione_dal_file_predefinito()
        Dim f As Procedura_guidata = Nuova()
        Try
            Assert.Equal(3, Pagina(f))
            ' These are the values loaded by btnNuovaCfg: every combo at index 0, each scale from
            ' 0 to 10000, Modbus address 1 and all filters at 0.
            Assert.Equal({"ComboBoxIN1Type=0", "ComboBoxIN2Type=0", "ComboBoxIN3Type=0", "ComboBoxIN4Type=0", "cmbMBon=0", "ComboBoxNewBaud=0", "ComboBoxNewParity=0", "ComboBoxDelay=0", "ComboBoxSpeed=0",
                          "nudInizioScala1=0", "nudInizioScala2=0", "nudInizioScala3=0", "nudInizioScala4=0", "nudFineScala1=10000", "nudFineScala2=10000", "nudFineScala3=10000", "nudFineScala4=10000",
                          "nudInizioScalaIngresso1=0", "nudInizioScalaIngresso2=0", "nudInizioScalaIngresso3=0", "nudInizioScalaIngresso4=0",
                          "nudFineScalaIngresso1=10000", "nudFineScalaIngresso2=10000", "nudFineScalaIngresso3=10000", "nudFineScalaIngresso4=10000", "NumericUpDownModbusNewAddr=1",
                          "trbarLivelloFiltro1=0", "trbarLivelloFiltro2=0", "trbarLivelloFiltro3=0", "trbarLivelloFiltro4=0"}, Valori(f))
            ' Renaming the default file makes the next new-configuration load fail; the .via
            ' suffix is what Finally looks for to put the file back.
            File.Move(Procedura_guidata.default_ini, Procedura_guidata.default_ini & ".via")
            ' Home and then Offline return to the menu on the same form instance, so the failure
            ' case needs no restart.
            f.ButtonHome.PerformClick()
            f.btnOffline.PerformClick()
            Dim msg As List(Of String) = ConDialoghi(Sub() f.btnNuovaCfg.PerformClick())
            Assert.Equal("The default configuration (default.pdm4ai) could not be loaded.", msg(0))
            ' Even when the load fails, the wizard still moves on to page 3.
            Assert.Equal(3, Pagina(f))
        Finally
            If File.Exists(Procedura_guidata.default_ini & ".via") Then File.Move(Procedura_guidata.default_ini & ".via", Procedura_guidata.default_ini)
            Chiudi(f)
        End Try
    End Sub

    <Fact>
    Sub J7_regole_delle_pagine_di_modifica()
        Dim f As Procedura_guidata = Nuova()
        Try
            f.ComboBoxIN1Type.SelectedIndex = 1
            f.ComboBoxIN2Type.SelectedIndex = 2
            f.ComboBoxIN4Type.SelectedIndex = 2
            f.btnAvanti.PerformClick()
            ' Index 1 gives the unit uA on both fields, index 0 gives mV, and index 2 leaves the
            ' unit blank; inputs 2 and 4, at index 2, also get their limit groups disabled.
            Assert.Equal({"uA", "uA", "", "", "mV", ""}, {f.tbUnitaMisuraIn1.Text, f.tbUnitaMisuraFi1.Text, f.tbUnitaMisuraIn2.Text, f.tbUnitaMisuraFi2.Text, f.tbUnitaMisuraIn3.Text, f.tbUnitaMisuraIn4.Text})
            ' Choosing index 1 sets the start minimum to 0 and the end maximum to 20000, and it
            ' resets the scale to 4000 through 20000 uA.
            Assert.Equal({0D, 20000D, 4000D, 20000D, 4000D}, {f.nudInizioScala1.Minimum, f.nudFineScala1.Maximum, f.nudInizioScala1.Value, f.nudFineScala1.Value, f.nudInizioScalaIngresso1.Value})
            ' Input 3 (mV) spans -10000 to 10000, while input 4 at index 2 shows a -10000 minimum
            ' and a 20000 maximum.
            Assert.Equal({-10000D, 10000D, -10000D, 20000D}, {f.nudInizioScala3.Minimum, f.nudFineScala3.Maximum, f.nudInizioScala4.Minimum, f.nudFineScala4.Maximum})
            Assert.Equal({True, False, True, False}, {f.GroupBoxLimiti1.Enabled, f.GroupBoxLimiti2.Enabled, f.GroupBoxLimiti3.Enabled, f.GroupBoxLimiti4.Enabled})
            ' A start above the end is clamped: with the end at 5000, asking for a start of 8000
            ' leaves 5000.
            f.nudFineScala3.Value = 5000
            f.nudInizioScala3.Value = 8000
            Assert.Equal(5000D, f.nudInizioScala3.Value)
            ' The Ingresso pair is inverted here on purpose: a start of 900 over an end of 300
            ' reads 300 for both once page 5 is reached.
            f.nudFineScalaIngresso3.Value = 300
            f.nudInizioScalaIngresso3.Value = 900
            f.btnAvanti.PerformClick()
            Assert.Equal(5, Pagina(f))
            Assert.Equal({300D, 300D}, {f.nudInizioScalaIngresso3.Value, f.nudFineScalaIngresso3.Value})
            ' Page 5 shows the page 4 scale values with their unit, so input 3 reads 5000 mV at
            ' both ends, not the 300 set in its Ingresso fields.
            Assert.Equal({"4000 uA", "5000 mV", "5000 mV"}, {f.txtInizioScalaIngresso1.Text, f.txtInizioScalaIngresso3.Text, f.txtFineScalaIngresso3.Text})
            Assert.Equal({True, False, True, False}, {f.GroupBoxLimitiMisura1.Enabled, f.GroupBoxLimitiMisura2.Enabled, f.GroupBoxLimitiMisura3.Enabled, f.GroupBoxLimitiMisura4.Enabled})
            ' A filter level of 4 set on page 5 shows up as the text "4" on page 13.
            f.trbarLivelloFiltro1.Value = 4
            f.btnAvanti.PerformClick()
            Assert.Equal(13, Pagina(f))
            Assert.Equal({True, False, True, False}, {f.gbFiltraggioIng1.Enabled, f.gbFiltraggioIng2.Enabled, f.gbFiltraggioIng3.Enabled, f.gbFiltraggioIng4.Enabled})
            Assert.Equal("4", f.TextboxLivello1.Text)
            f.btnAvanti.PerformClick()
            Assert.Equal(12, Pagina(f))
            ' With cmbMBon at index 0, the protocol group on page 12 is disabled.
            Assert.False(f.DratefenGroupBoxProtocol.Enabled)
            f.btnAvanti.PerformClick()
            Assert.Equal(6, Pagina(f))
            ' While cmbMBon is at index 0, page 6 hides picSwitchAddr1 and shows LabelBaud; index
            ' 1 swaps them, as checked at the end.
            Assert.Equal({False, True}, {f.picSwitchAddr1.Visible, f.LabelBaud.Visible})
            Dim luce As Bitmap = Global.EasyZ4AI.My.Resources.dip_generic_on
            ' Only input 1's switch matches the dip_generic_on image here.
            Assert.Equal({True, False, False, False}, {f.picSwitchAnalog1, f.picSwitchAnalog2, f.picSwitchAnalog3, f.picSwitchAnalog4}.Select(Function(p) Acceso(p, luce)))
            f.btnIndietro.PerformClick()
            ' Back on page 12, choosing index 1 enables the protocol group at once.
            f.cmbMBon.SelectedIndex = 1
            Assert.True(f.DratefenGroupBoxProtocol.Enabled)
            f.btnAvanti.PerformClick()
            Assert.Equal({True, False}, {f.picSwitchAddr1.Visible, f.LabelBaud.Visible})
        Finally
            Chiudi(f)
        End Try
    End Sub

    <Fact>
    Sub J8_J9_salvare_e_ricaricare_un_file()
        Dim nome As String = Path.Combine(Path.GetTempPath(), "ezsalva.pdm4ai")
        ' The file is deleted up front, so the save starts with no file at this path.
        File.Delete(nome)
        Dim f As Procedura_guidata = Nuova()
        Dim g As Procedura_guidata = Nothing
        Try
            f.ComboBoxIN2Type.SelectedIndex = 1
            f.trbarLivelloFiltro3.Value = 3
            f.cmbMBon.SelectedIndex = 1
            f.NumericUpDownModbusNewAddr.Value = 17
            f.ComboBoxNewParity.SelectedIndex = 2
            f.ComboBoxNewBaud.SelectedIndex = 5
            f.ComboBoxDelay.SelectedIndex = 1
            f.ComboBoxSpeed.SelectedIndex = 1
            ' Five Avanti clicks pass pages 4, 5, 13 and 12 and stop on page 6, where the save
            ' button is clicked.
            For i As Integer = 1 To 5
                f.btnAvanti.PerformClick()
            Next
            ' Scegli answers the save dialog with the temporary path; an empty list means no
            ' message box appeared.
            Assert.Empty(ConDialoghi(Sub() f.btnSaveCfgFile.PerformClick(), Function(w) Scegli(w, nome)))
            Dim righe() As String = File.ReadAllLines(nome)
            Assert.Equal("[CONFIGURATION]", righe(0))
            ' The saved keys must equal those of the default file, with the first line skipped and
            ' order ignored, so saving neither drops nor adds a setting.
            Assert.Equal(File.ReadAllLines(Procedura_guidata.default_ini).Skip(1).Select(Function(r) r.Split("="c)(0)).OrderBy(Function(k) k), righe.Skip(1).Select(Function(r) r.Split("="c)(0)).OrderBy(Function(k) k))
            ' A value is written as its label plus its index, so index 1 for input 2 gives
            ' "Current (uA),1".
            Assert.Contains("INPUT2 TYPE=Current (uA),1", righe)
            g = Avvia()
            g.btnAvanti.PerformClick()
            g.btnOffline.PerformClick()
            ' btnModCfg opens page 8, where Carica loads a file; on success the wizard moves to
            ' page 9.
            g.btnModCfg.PerformClick()
            Assert.Empty(Carica(g, nome))
            Assert.Equal(9, Pagina(g))
            ' Every control value must come back unchanged through the file.
            Assert.Equal(Valori(f), Valori(g))
            File.WriteAllLines(nome, righe.Select(Function(r) If(r.StartsWith("MODBUS ADDRESS="), "MODBUS ADDRESS=x", r)))
            g.btnIndietro.PerformClick()
            ' A non-numeric Modbus address makes the whole load fail, and the wizard stays on page
            ' 8.
            Assert.Equal("The configuration file could not be loaded.", Carica(g, nome)(0))
            Assert.Equal(8, Pagina(g))
        Finally
            File.Delete(nome)
            Chiudi(f)
            If g IsNot Nothing Then Chiudi(g)
        End Try
    End Sub

End Class
