' Event handlers for a multi-step Modbus configuration wizard form. Most handlers set `stato` to a
' step number, call nuovaTab to show the matching page, and enable or disable the back/next
' buttons to suit that step. Settings go through INI_LEGGI/INI_SCRIVI against the ini file path
' built in the constructor. The language is also applied there, before InitializeComponent. Timer2
' keeps the serial-port combo refreshed while a connection page is open. Configuration is sent
' through sendModbus with a progress bar; in offline mode, ricercaOffline must locate the device
' first.
Imports System.Globalization
Imports System.Threading

Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

#Region "Campi generati dal progettista"

    ''' <summary>
    ''' Declared with the double-buffered tab page type so it paints like the other custom controls
    ''' on the form.
    ''' </summary>
    Friend WithEvents TabPage10 As DratefenTabPage = New DratefenTabPage()

#End Region

#Region "Campi privati"

    ''' <summary>
    ''' Serial helper; Timer2_action reads the available port names from it.
    ''' </summary>
    Dim mCom As New Controlli.clsSeriale
    Dim mRtu As New Controlli.clsModbus

    Private tabs As TabPage() = {}
    ''' <summary>
    ''' Current wizard step. nuovaTab uses it to pick the page, and showHelp uses it as the help
    ''' keyword key; handlers here set it to 1, 2, 6, 7, 8, 11 and 17.
    ''' </summary>
    Private stato As Integer = 0

    ''' <summary>
    ''' INI section name; the keys below name the per-input entries for inputs 1 to 4.
    ''' </summary>
    Private sezMain As String = "CONFIGURATION"

    Private KeyInputType1 As String = "INPUT1 TYPE"
    Private KeyInputType2 As String = "INPUT2 TYPE"
    Private KeyInputType3 As String = "INPUT3 TYPE"
    Private KeyInputType4 As String = "INPUT4 TYPE"

    Private KeyIScale1 As String = "INPUT1 MEASURE START SCALE"
    Private KeyIScale2 As String = "INPUT2 MEASURE START SCALE"
    Private KeyIScale3 As String = "INPUT3 MEASURE START SCALE"
    Private KeyIScale4 As String = "INPUT4 MEASURE START SCALE"

    Private KeyFScale1 As String = "INPUT1 MEASURE END SCALE"
    Private KeyFScale2 As String = "INPUT2 MEASURE END SCALE"
    Private KeyFScale3 As String = "INPUT3 MEASURE END SCALE"
    Private KeyFScale4 As String = "INPUT4 MEASURE END SCALE"

    Private KeyIST1 As String = "INPUT1 NORMALIZATION START SCALE"
    Private KeyIST2 As String = "INPUT2 NORMALIZATION START SCALE"
    Private KeyIST3 As String = "INPUT3 NORMALIZATION START SCALE"
    Private KeyIST4 As String = "INPUT4 NORMALIZATION START SCALE"

    Private KeyFST1 As String = "INPUT1 NORMALIZATION END SCALE"
    Private KeyFST2 As String = "INPUT2 NORMALIZATION END SCALE"
    Private KeyFST3 As String = "INPUT3 NORMALIZATION END SCALE"
    Private KeyFST4 As String = "INPUT4 NORMALIZATION END SCALE"

    Private KeyFilt1 As String = "INPUT1 FILTER LEVEL"
    Private KeyFilt2 As String = "INPUT2 FILTER LEVEL"
    Private KeyFilt3 As String = "INPUT3 FILTER LEVEL"
    Private KeyFilt4 As String = "INPUT4 FILTER LEVEL"

    Private KeySpeedConv As String = "CONVERSION SPEED"

    Private keyModConfiguration As String = "MODBUS CONFIGURATION"
    Private keyModAddr As String = "MODBUS ADDRESS"
    Private keyModBaud As String = "MODBUS BAUD"
    Private keyModParity As String = "MODBUS PARITY"
    Private keyModResponse As String = "MODBUS RESPONSE"

    Private VALIs As Integer() = {}
    Private dimVALIS As Integer = 0

    ''' <summary>
    ''' Working directory; ToolStripMenuItem1_Click reloads it from the INI each time, with an empty
    ''' default.
    ''' </summary>
    Private wkdir As String = ""

    Private ra_values As String() = {"0,0,1-15", "4,0,1-15", "2,0,1-15", "6,0,1-15"}
    Private ra_index As Integer = 0
    Private ra_addr As Integer = 0
    Private ra_addr_max As Integer = 0
    Private ra_total As Integer = 0
    Private ra_tent As Integer = 0
    Private ra_newAddr As Boolean = True
    ''' <summary>
    ''' When True, both send buttons call ricercaOffline first and stop if no device is found;
    ''' btnRicercaMan_Click resets it through setOffline(False).
    ''' </summary>
    Private offline As Boolean = False

#End Region

    ''' <summary>
    ''' Builds the settings file path under the user's documents folder, e.g.
    ''' Documents\Dratefen\EasyZ4AI\Easy_Z_4AI.ini.
    ''' </summary>
    Public Sub New()
        ' The Personal special folder is the user's documents folder, and the subfolders are
        ' appended one Combine call at a time.
        inifile = System.Environment.GetFolderPath(System.Environment.SpecialFolder.Personal)
        inifile = System.IO.Path.Combine(inifile, "Dratefen")
        inifile = System.IO.Path.Combine(inifile, "EasyZ4AI")
        inifile = System.IO.Path.Combine(inifile, "Easy_Z_4AI.ini")

        ' Culture must be set before InitializeComponent so the localized resources the designer
        ' code loads, and later My.Resources lookups, use the chosen language.
        Try
            cult = INI_LEGGI(inifile, sezGenerale, keyLang, "en")
            System.Threading.Thread.CurrentThread.CurrentCulture = CultureInfo.CreateSpecificCulture(cult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = CultureInfo.CreateSpecificCulture(cult)
        Catch ex As Exception
            ' Reached if the INI read fails or CreateSpecificCulture rejects the stored name; the
            ' form then falls back to English.
            cult = "en"
            System.Threading.Thread.CurrentThread.CurrentCulture = CultureInfo.CreateSpecificCulture(cult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = CultureInfo.CreateSpecificCulture(cult)
        End Try

        ' Chiamata richiesta dalla finestra di progettazione.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.EnableNotifyMessage, True)
        ' Applies the SetStyle flags to the already-created window handle.
        UpdateStyles()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' Reading the stored path first makes the dialog open there. The INI is rewritten only on
        ' OK, so Cancel leaves the saved value untouched.
        wkdir = INI_LEGGI(inifile, sezGenerale, keyWkDir, "")

        Dim cartella As New FolderBrowserDialog
        cartella.Description = My.Resources.WorkDir
        cartella.SelectedPath = wkdir
        If cartella.ShowDialog = DialogResult.OK Then
            wkdir = cartella.SelectedPath
            INI_SCRIVI(inifile, sezGenerale, keyWkDir, wkdir)
        End If
    End Sub

    ''' <summary>
    ''' Stopping Timer3 first keeps a pending tick from acting after the wizard returns to step 1
    ''' with both navigation buttons disabled.
    ''' </summary>
    Private Sub btnStopRicAut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStopRicAut.Click
        Timer3.Stop()

        stato = 1
        txtStato.Text = My.Resources.StNonConnesso()
        nuovaTab()

        btnIndietro.Enabled = False
        btnAvanti.Enabled = False
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        showHelp()
    End Sub

    ''' <summary>
    ''' All three timers are stopped so none can fire on the start page and change state after the
    ''' reset to step 1.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHome.Click
        Timer4.Stop()
        Timer3.Stop()
        Timer2.Stop()
        stato = 1
        txtStato.Text = My.Resources.StNonConnesso()
        btnAvanti.Enabled = True
        btnIndietro.Enabled = True
        nuovaTab()
    End Sub

    ''' <summary>
    ''' Reads the characters at positions 1, 2 and 3 as single-digit major, minor and build numbers.
    ''' For example, "v123" gives 1.2.3.0. A string shorter than four characters or with a non-digit
    ''' there throws.
    ''' </summary>
    Private Function convertVersionDratefen(ByVal s As String) As System.Version

        Return New System.Version(CInt(s.Substring(1, 1)), CInt(s.Substring(2, 1)), CInt(s.Substring(3, 1)), 0)

    End Function

    ''' <summary>
    ''' Opens whatever target is stored under keyUpdate with Process.Start. Any failure, including a
    ''' missing or unusable entry, is caught and shown through visualizzaMsgErrore.
    ''' </summary>
    Private Sub checkVersione()
        'function that checks if a new version is available
        Try
            Dim s As String = INI_LEGGI(inifile, sezGenerale, keyUpdate, "")
            Process.Start(s)

        Catch ex As Exception
            visualizzaMsgErrore(My.Resources.Aggiornamento, ex)
        End Try

    End Sub

    Private Sub showHelp()
        ' The help file is looked for next to the executable, under the localized file name from
        ' resources.
        Dim helpFile As String = System.IO.Path.Combine(System.IO.Path.GetDirectoryName(Application.ExecutablePath), My.Resources.HelpFile)

        Try
            ' The keyword comes from section sezHelp plus the culture, keyed by the step number;
            ' for example, step 11 in "en" reads key "11". If anything throws, the file opens
            ' without a keyword.
            Dim keyWord As String = INI_LEGGI(inifile, sezHelp & cult, String.Format("{0}", stato), "")
            System.Windows.Forms.Help.ShowHelp(Me, helpFile, HelpNavigator.KeywordIndex, keyWord)
        Catch ex As Exception
            ' File di Help...
            System.Windows.Forms.Help.ShowHelp(Me, helpFile)
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the port list in descending order and tries to keep the previous selection index.
    ''' For example, COM1, COM3, COM10 sort to COM1, COM10, COM3 and are shown as COM3, COM10, COM1.
    ''' If the old index no longer fits, the exception is swallowed and the list stays unselected.
    ''' </summary>
    Private Sub Timer2_action()
        Try
            Dim ind = cmbModbusCom.SelectedIndex
            Dim s As String() = mCom.Get_Serial()
            Array.Sort(s)
            Array.Reverse(s)
            cmbModbusCom.Items.Clear()
            For i = 0 To s.Length - 1
                cmbModbusCom.Items.Add(s(i))
            Next
            If s.Length > 0 Then cmbModbusCom.SelectedIndex = ind
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Timer2 runs only while a connection page is shown, so the port list tracks devices plugged
    ''' in or removed.
    ''' </summary>
    Private Sub Timer2_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2_action()
    End Sub

    ''' <summary>
    ''' Step 8 has no next page, so only back stays enabled.
    ''' </summary>
    Private Sub btnModCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModCfg.Click
        stato = 8
        btnAvanti.Enabled = False
        btnIndietro.Enabled = True

        nuovaTab()
    End Sub

    ''' <summary>
    ''' Returns to step 7 with the same button layout as step 8.
    ''' </summary>
    Private Sub ButtonTornaMenuCfg_Click(sender As System.Object, e As System.EventArgs) Handles ButtonTornaMenuCfg.Click
        stato = 7
        btnAvanti.Enabled = False
        btnIndietro.Enabled = True
        nuovaTab()
    End Sub


    'menu en
    Private Sub LinguaToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles LinguaToolStripMenuItem1.Click
        ' Passes True to cambiaLingua from the English menu entry.
        cambiaLingua(True)
    End Sub

    Private Sub ControllaAggiornamentoToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ControllaAggiornamentoToolStripMenuItem1.Click
        checkVersione()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Manual search opens step 11 with parity index 0 and baud index 4 preselected. The port list
    ''' is filled at once rather than waiting for the first Timer2 tick, and offline mode is
    ''' cleared.
    ''' </summary>
    Private Sub btnRicercaMan_Click(sender As System.Object, e As System.EventArgs) Handles btnRicercaMan.Click
        stato = 11
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = True
        cmbModbusParity.SelectedIndex = 0
        cmbModbusBaud.SelectedIndex = 4
        Timer2_action()
        Timer2.Start()
        setOffline(False)
    End Sub

    Private Sub btn_sendClone_Click(sender As System.Object, e As System.EventArgs) Handles btn_sendClone.Click
        If offline Then
            ' In offline mode a device must be found before sending; otherwise the user is told to
            ' set the Modbus address and nothing is sent.
            Dim found As Boolean = ricercaOffline()
            If Not found Then
                visualizzaMsg(My.Resources.impostaAddrModbus1)
                Exit Sub
            End If
        End If

        ' Index 1 turns Modbus on; its SelectedIndexChanged handler enables the protocol group.
        ' The clone address is then copied into the new-address field that sendModbus uses.
        cmbMBon.SelectedIndex = 1
        NumericUpDownModbusNewAddr.Value = numAddrSendMult.Value


        pBarMult.Value = 0
        pBarMult.Visible = True
        ' The bar is shown only during the blocking send and reset afterwards, so it never shows a
        ' stale percentage.
        Dim ris As Boolean = sendModbus(pBarMult, True)
        pBarMult.Value = 0
        pBarMult.Visible = False

        ' On failure the wizard drops back to the connection step 2 with baud index 6 preselected
        ' and port refreshing restarted, so the user can reconnect.
        If Not ris Then
            stato = 2
            txtStato.Text = My.Resources.StNonConnesso()
            nuovaTab()

            btnIndietro.Enabled = True
            btnAvanti.Enabled = True

            cmbModbusParity.SelectedIndex = 0
            cmbModbusBaud.SelectedIndex = 6

            Timer2_action()
            Timer2.Start()
        Else
            'ok invio
        End If
    End Sub


    Private Sub btnSendMultipleStrum_Click(sender As System.Object, e As System.EventArgs) Handles btnSendMultipleStrum.Click
        stato = 17
        ' Stato17 prepares the multiple-send page before nuovaTab shows it.
        Stato17()

        nuovaTab()

        btnIndietro.Enabled = True
        btnAvanti.Enabled = False

    End Sub
#Region "Gestione inizio fine scala"

    ''' <summary>
    ''' Any start or end scale change on inputs 1 to 4 re-runs stato4 for the whole page.
    ''' </summary>
    Private Sub nudInizioScala1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nudInizioScala1.ValueChanged
        stato4()
    End Sub

    Private Sub nudFineScala1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nudFineScala1.ValueChanged
        stato4()
    End Sub

    Private Sub nudInizioScala2_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nudInizioScala2.ValueChanged
        stato4()
    End Sub

    Private Sub nudFineScala2_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nudFineScala2.ValueChanged
        stato4()
    End Sub

    Private Sub nudInizioScala3_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nudInizioScala3.ValueChanged
        stato4()
    End Sub

    Private Sub nudFineScala3_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nudFineScala3.ValueChanged
        stato4()
    End Sub

    Private Sub nudInizioScala4_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nudInizioScala4.ValueChanged
        stato4()
    End Sub

    Private Sub nudFineScala4_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nudFineScala4.ValueChanged
        stato4()
    End Sub

#End Region

    ''' <summary>
    ''' Each filter slider re-runs stato13 on scroll, so the page reflects the new filter levels at
    ''' once.
    ''' </summary>
    Private Sub trbarLivelloFiltro1_Scroll(sender As System.Object, e As System.EventArgs) Handles trbarLivelloFiltro1.Scroll
        stato13()
    End Sub

    Private Sub trbarLivelloFiltro2_Scroll(sender As System.Object, e As System.EventArgs) Handles trbarLivelloFiltro2.Scroll
        stato13()
    End Sub

    Private Sub trbarLivelloFiltro3_Scroll(sender As System.Object, e As System.EventArgs) Handles trbarLivelloFiltro3.Scroll
        stato13()
    End Sub

    Private Sub trbarLivelloFiltro4_Scroll(sender As System.Object, e As System.EventArgs) Handles trbarLivelloFiltro4.Scroll
        stato13()
    End Sub

    Private Sub cmbMBon_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbMBon.SelectedIndexChanged
        ' Index 0 disables the protocol settings group; any other index, including -1, enables it.
        If cmbMBon.SelectedIndex = 0 Then Me.DratefenGroupBoxProtocol.Enabled = False Else Me.DratefenGroupBoxProtocol.Enabled = True
    End Sub

    Private Sub Btn_InviaCfg_Click(sender As System.Object, e As System.EventArgs) Handles Btn_InviaCfg.Click

        If offline Then
            Dim found As Boolean = ricercaOffline()
            ' If no offline device is found, the wizard moves to step 6 instead of sending. Parity
            ' and baud get index 0 only when nothing is selected, so earlier choices are kept.
            If Not found Then
                stato = 6
                stato6()
                nuovaTab()
                btnIndietro.Enabled = True
                btnAvanti.Enabled = False

                If cmbModbusParity.SelectedIndex = -1 Then
                    cmbModbusParity.SelectedIndex = 0
                End If

                If cmbModbusBaud.SelectedIndex = -1 Then
                    cmbModbusBaud.SelectedIndex = 0
                End If

                Timer2_action()
                Timer2.Start()
                Exit Sub
            End If


        End If

        pBar1.Value = 0
        pBar1.Visible = True
        ' Unlike the clone send, the result is not checked here, so a failed send leaves the
        ' wizard on the current page.
        sendModbus(pBar1, True)
        pBar1.Value = 0
        pBar1.Visible = False

    End Sub

#Region "Gestione Scale Ingresso"

    Private Sub ComboBoxIN1Type_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxIN1Type.SelectedIndexChanged
        ' Both values are zeroed before the limits are recomputed and the presets are set. Each
        ' change raises ValueChanged and so re-runs stato4. Index 0 gives 0 to 10000; any other
        ' index gives 4000 to 20000, mirrored into the input-scale fields.
        nudInizioScala1.Value = 0
        nudFineScala1.Value = 0

        ImpostaLimitiInizioFineScala()

        If ComboBoxIN1Type.SelectedIndex = 0 Then
            nudFineScala1.Value = 10000
            nudFineScalaIngresso1.Value = 10000
            nudInizioScala1.Value = 0
            nudInizioScalaIngresso1.Value = 0
        Else
            nudFineScala1.Value = 20000
            nudFineScalaIngresso1.Value = 20000
            nudInizioScala1.Value = 4000
            nudInizioScalaIngresso1.Value = 4000
        End If


    End Sub

    ''' <summary>
    ''' Same sequence as input 1, applied to input 2's controls.
    ''' </summary>
    Private Sub ComboBoxIN2Type_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxIN2Type.SelectedIndexChanged
        nudInizioScala2.Value = 0
        nudFineScala2.Value = 0

        ImpostaLimitiInizioFineScala()


        If ComboBoxIN2Type.SelectedIndex = 0 Then
            nudFineScala2.Value = 10000
            nudFineScalaIngresso2.Value = 10000
            nudInizioScala2.Value = 0
            nudInizioScalaIngresso2.Value = 0
        Else
            nudFineScala2.Value = 20000
            nudFineScalaIngresso2.Value = 20000
            nudInizioScala2.Value = 4000
            nudInizioScalaIngresso2.Value = 4000
        End If

    End Sub

    ''' <summary>
    ''' Same sequence as input 1, applied to input 3's controls.
    ''' </summary>
    Private Sub ComboBoxIN3Type_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxIN3Type.SelectedIndexChanged
        nudInizioScala3.Value = 0
        nudFineScala3.Value = 0

        ImpostaLimitiInizioFineScala()

        If ComboBoxIN3Type.SelectedIndex = 0 Then
            nudFineScala3.Value = 10000
            nudFineScalaIngresso3.Value = 10000
            nudInizioScala3.Value = 0
            nudInizioScalaIngresso3.Value = 0
        Else
            nudFineScala3.Value = 20000
            nudFineScalaIngresso3.Value = 20000
            nudInizioScala3.Value = 4000
            nudInizioScalaIngresso3.Value = 4000
        End If
    End Sub

    ''' <summary>
    ''' Same sequence as input 1, applied to input 4's controls.
    ''' </summary>
    Private Sub ComboBoxIN4Type_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxIN4Type.SelectedIndexChanged
        nudInizioScala4.Value = 0
        nudFineScala4.Value = 0

        ImpostaLimitiInizioFineScala()

        If ComboBoxIN4Type.SelectedIndex = 0 Then
            nudFineScala4.Value = 10000
            nudFineScalaIngresso4.Value = 10000
            nudInizioScala4.Value = 0
            nudInizioScalaIngresso4.Value = 0
        Else
            nudFineScala4.Value = 20000
            nudFineScalaIngresso4.Value = 20000
            nudInizioScala4.Value = 4000
            nudInizioScalaIngresso4.Value = 4000
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Maps a negative value to its 16-bit two's-complement form: -1 becomes 65535 and -32768
    ''' becomes 32768. Non-negative values are returned unchanged, with no upper bound check.
    ''' </summary>
    Private Function Int32_To_UnsignedShort(ByVal val As Integer) As Integer

        If val < 0 Then Return 65536 + val Else Return val

    End Function

#Region "help"
    Private Sub HelpToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles HelpToolStripMenuItem1.Click
        showHelp()
    End Sub

#End Region

    Private Sub Label54_Click(sender As System.Object, e As System.EventArgs) Handles Label54.Click

    End Sub

    Private Sub Label58_Click(sender As System.Object, e As System.EventArgs) Handles Label58.Click

    End Sub

    Private Sub Label97_Click(sender As System.Object, e As System.EventArgs) Handles Label97.Click

    End Sub

    Private Sub Label114_Click(sender As System.Object, e As System.EventArgs) Handles Label114.Click

    End Sub
End Class
