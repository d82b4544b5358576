''' <summary>
''' Checks the wizard's navigation and menu commands: the page order under Avanti, Indietro and
''' Home, the configuration menu, the exit confirmation, the working folder, help, update checking
''' and the menu left by EasySetupInit. Every test but the exit test closes its form with Chiudi in
''' Finally; the exit test hides the form by exiting and then disposes it. Tests that write through
''' INI_SCRIVI delete f.inifile afterwards, so the written values do not carry over to later forms.
''' </summary>
Public Class NavigazioneTests

    <Fact>
    Sub J2_avanti_indietro_e_home_seguono_le_pagine()
        Dim f As Procedura_guidata = Avvia()
        Try
            f.btnAvanti.PerformClick()
            Assert.Equal(1, Pagina(f))
            ' Avanti is disabled on page 1, so leaving it takes a choice such as Offline.
            Assert.False(f.btnAvanti.Enabled)
            f.btnIndietro.PerformClick()
            Assert.Equal(0, Pagina(f))
            f.btnAvanti.PerformClick()
            f.btnOffline.PerformClick()
            f.btnNuovaCfg.PerformClick()
            Dim avanti As New List(Of Integer)
            For i As Integer = 1 To 5
                f.btnAvanti.PerformClick()
                avanti.Add(Pagina(f))
            Next
            ' The editing pages go forward in the order 3, 4, 5, 13, 12, 6, and page 6 disables
            ' Avanti.
            Assert.Equal({4, 5, 13, 12, 6}, avanti)
            Assert.False(f.btnAvanti.Enabled)
            Dim indietro As New List(Of Integer)
            For i As Integer = 1 To 6
                f.btnIndietro.PerformClick()
                indietro.Add(Pagina(f))
            Next
            ' Going back retraces those pages, then goes from 3 straight to page 1, skipping the
            ' menu page 7.
            Assert.Equal({12, 13, 5, 4, 3, 1}, indietro)
            f.btnOffline.PerformClick()
            ' Home from the menu returns to page 1 and shows not connected.
            f.ButtonHome.PerformClick()
            Assert.Equal(1, Pagina(f))
            Assert.Equal("Not connected", f.txtStato.Text)
        Finally
            Chiudi(f)
        End Try
    End Sub

    <Fact>
    Sub J14_menu_della_configurazione()
        Dim f As Procedura_guidata = Avvia()
        Try
            f.btnAvanti.PerformClick()
            f.btnOffline.PerformClick()
            f.btnModCfg.PerformClick()
            Assert.Equal(8, Pagina(f))
            ' Loading the default file from page 8 succeeds and opens page 9.
            Assert.Empty(Carica(f, Procedura_guidata.default_ini))
            Assert.Equal(9, Pagina(f))
            f.btnChangeCfg.PerformClick()
            Assert.Equal(3, Pagina(f))
            For i As Integer = 1 To 5
                f.btnAvanti.PerformClick()
            Next
            ' After five Avanti clicks from page 3 the form is on page 6, where ButtonTornaMenuCfg
            ' goes to the menu page 7.
            f.ButtonTornaMenuCfg.PerformClick()
            Assert.Equal(7, Pagina(f))
        Finally
            Chiudi(f)
        End Try
    End Sub

    <Fact>
    Sub J18_uscire_chiede_conferma_e_chiude_la_porta()
        Dim f As Procedura_guidata = Avvia()
        ' The private mCom port is opened directly, so the test can see whether exiting closes it.
        Dim com As clsSeriale = DirectCast(Campo(f, "mCom"), clsSeriale)
        com.Serial_Open(Porta, 9600, IO.Ports.Parity.None, 8, IO.Ports.StopBits.One, 100, IO.Ports.Handshake.None)
        ' Answering No keeps the form visible and the port open; answering Yes below hides the
        ' form and closes the port.
        Dim msg As List(Of String) = ConDialoghi(Sub() f.ExitToolStripMenuItem.PerformClick(), Function(w) Premi(w, False))
        Assert.Equal({"Do you want to exit the program?"}, msg)
        Assert.True(f.Visible)
        Assert.True(com.Serial_isOpen())
        ConDialoghi(Sub() f.ExitToolStripMenuItem.PerformClick(), Function(w) Premi(w, True))
        Assert.False(f.Visible)
        Assert.False(com.Serial_isOpen())
        f.Dispose()
    End Sub

    <Fact>
    Sub J20_la_cartella_di_lavoro_e_scritta_e_usata_dai_dialoghi()
        Dim f As Procedura_guidata = Avvia()
        Dim cartella As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "ezwd")
        Try
            Directory.CreateDirectory(Path.Combine(cartella, "scelta"))
            INI_SCRIVI(f.inifile, "GENERAL", "WORKING DIR", cartella)
            ' The dialog's folder tree is walked from Personal through ezwd to scelta, and OK is
            ' pressed.
            ConDialoghi(Sub() f.ToolStripMenuItem1.PerformClick(),
                        Function(w)
                            Dim albero As TreeView = w.Controls.OfType(Of TreeView)().First()
                            Dim nodo As TreeNode = albero.Nodes(0).Nodes.Cast(Of TreeNode)().First(Function(n) n.Text = "Personal")
                            For Each parte As String In {"ezwd", "scelta"}
                                nodo.Expand()
                                nodo = nodo.Nodes.Cast(Of TreeNode)().First(Function(n) n.Text = parte)
                            Next
                            albero.SelectedNode = nodo
                            w.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                            Return True
                        End Function)
            Dim scelta As String = Path.Combine(cartella, "scelta")
            ' The chosen folder replaces the WORKING DIR setting.
            Assert.Equal(scelta, INI_LEGGI(f.inifile, "GENERAL", "WORKING DIR", ""))
            f.btnAvanti.PerformClick()
            f.btnOffline.PerformClick()
            f.btnNuovaCfg.PerformClick()
            For i As Integer = 1 To 5
                f.btnAvanti.PerformClick()
            Next
            ' Saving a bare file name lands in the chosen folder, so the save dialog starts from
            ' the setting.
            ConDialoghi(Sub() f.btnSaveCfgFile.PerformClick(), Function(w) Scegli(w, "nuova.pdm4ai"))
            Assert.True(File.Exists(Path.Combine(scelta, "nuova.pdm4ai")))
        Finally
            File.Delete(f.inifile)
            Chiudi(f)
        End Try
    End Sub

    <Fact>
    Sub J16_aiuto_dal_pulsante_e_dal_menu()
        Dim f As Procedura_guidata = Avvia()
        Try
            ' Both help entries must open without any message box.
            Assert.Empty(ConDialoghi(Sub() f.btnHelp.PerformClick()))
            Assert.Empty(ConDialoghi(Sub() f.HelpToolStripMenuItem1.PerformClick()))
        Finally
            Chiudi(f)
        End Try
    End Sub

    <Fact>
    Sub J17_controllo_aggiornamenti()
        Dim f As Procedura_guidata = Avvia()
        Try
            ' Before UPDATE is written the command reports an error; once UPDATE is set to
            ' /bin/true it runs with no message.
            Assert.Equal("The update address could not be opened.", ConDialoghi(Sub() f.ControllaAggiornamentoToolStripMenuItem1.PerformClick())(0))
            INI_SCRIVI(f.inifile, "GENERAL", "UPDATE", "/bin/true")
            Assert.Empty(ConDialoghi(Sub() f.ControllaAggiornamentoToolStripMenuItem1.PerformClick()))
        Finally
            File.Delete(f.inifile)
            Chiudi(f)
        End Try
    End Sub

    <Fact>
    Sub J21_menu_ospitato()
        Dim f As Procedura_guidata = Avvia()
        Try
            f.EasySetupInit()
            ' After EasySetupInit the menu strip keeps only the File item.
            Assert.Equal({"File"}, f.MenuStrip1.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text).ToArray())
        Finally
            Chiudi(f)
        End Try
    End Sub

End Class
