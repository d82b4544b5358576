' Handles the wizard's configuration work: an automatic device search across serial ports, saving
' and loading settings files, applying a default file, and starting a configuration test. The
' search runs on Timer3 and walks three nested levels: the address range inside a candidate
' setting, then the next setting in ra_values, then the next port in ricautComs. Combo boxes are
' stored as "text,index" and restored by index only. Each handler sets stato, calls nuovaTab(),
' then sets the Back/Forward buttons to fit the step.
Imports System.IO

Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    '--- attributi privati ---

#Region "Utility varie"

    ''' <summary>
    ''' Makes one connection attempt per tick. Each ra_values entry has the form
    ''' "baudIndex,parity,addrMin-addrMax". For example, "3,0,1-5" means baud combo item 3, parity
    ''' 0, and addresses 1 to 5.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' Stopped first so that a slow attempt cannot overlap the next tick. The timer is
        ' restarted only at the end of a failed attempt that still has candidates left.
        Timer3.Stop()
        ' Uses the attempt count before it is incremented. With ra_total = 40 and ra_tent = 10,
        ' the bar shows 25.
        pBarRicercaAut.Value = CInt(ra_tent * 100 / ra_total)
        ra_tent += 1
        'procedi con la ricerca
        Dim strTmp As String = ra_values(ra_index)
        ' The first field is an index into cmbModbusBaud's items, not a baud rate. It is kept as
        ' baudIdx so the same item can be selected on success.
        Dim baud As String = strTmp.Substring(0, strTmp.IndexOf(","))
        Dim baudIdx As Integer = Integer.Parse(baud)
        strTmp = strTmp.Substring(strTmp.IndexOf(",") + 1)
        baud = CStr(cmbModbusBaud.Items(baudIdx))
        ' Keeps only the text before the first space of the combo item. For example, "9600 bps"
        ' becomes "9600". The item text must contain a space, or Substring throws.
        baud = baud.Substring(0, baud.IndexOf(" "))
        Dim parity As String = strTmp.Substring(0, strTmp.IndexOf(","))
        strTmp = strTmp.Substring(strTmp.IndexOf(",") + 1)
        Dim addrMin As String = strTmp.Substring(0, strTmp.IndexOf("-"))
        Dim addrMax As String = strTmp.Substring(strTmp.IndexOf("-") + 1)
        ' ra_newAddr is False at the start of each entry. When it is False, the address bounds are
        ' reloaded from the entry. Otherwise the address carried over from the previous tick is
        ' kept.
        If Not ra_newAddr Then
            'inizializza
            ra_addr = CInt(addrMin)
            ra_addr_max = CInt(addrMax)
            ra_newAddr = True
        End If
        ' A device must first answer at this port, baud, parity and address. Only then is its
        ' firmware release checked.
        If checkConnected(ricautComs(ricautIndCom), CInt(baud), CInt(parity), ra_addr) Then
            If check_fw_rel(ricautComs(ricautIndCom), CInt(baud), CInt(parity), ra_addr) Then
                'fermo tutto, ho trovato lo strumento
                Timer2.Stop()
                'aggiorna le combo della tab connessione
                cmbModbusCom.Items.Clear()
                cmbModbusCom.Items.AddRange(ricautComs)
                cmbModbusCom.SelectedIndex = ricautIndCom
                cmbModbusBaud.SelectedIndex = baudIdx
                ' The parity field of the entry doubles as the index in cmbModbusParity.
                cmbModbusParity.SelectedIndex = CInt(parity)
                numModbusAddr.Value = ra_addr

                stato = 7
                btnIndietro.Enabled = True
                btnAvanti.Enabled = True
                nuovaTab()
                ' Built after the combos are updated, so the message reports the port and parity
                ' now selected. The baud text comes from the search entry.
                visualizzaMsg(My.Resources.ConnessoaZ + " : " + cmbModbusCom.SelectedItem + " Addr : " + String.Format("{0}", numModbusAddr.Value) + " Baud : " + baud + " Parity : " + cmbModbusParity.SelectedItem)
                showStatoConnesso()
            Else
                'firmware non supportato
                visualizzaMsg(My.Resources.FwError)
                ' A device that responds but has unsupported firmware ends the search. No other
                ' configuration or port is tried.
                txtStato.Text = My.Resources.StNonConnesso
                stato = 1
                nuovaTab()
                btnIndietro.Enabled = True
                btnAvanti.Enabled = False
            End If

        Else
            ' On failure, the next address in the range is tried first.
            ra_addr += 1
            ' Once the range is exhausted, the search moves to the next entry. ra_newAddr is
            ' cleared below so that the entry's own range is loaded on the next tick.
            If ra_addr > ra_addr_max Then
                ra_index += 1
                ' When every entry has been tried on this port, the search moves to the next port
                ' and starts again from entry 0.
                If ra_index = ra_values.Length Then
                    'ho provato tutte le configurazioni per ciuccia
                    ricautIndCom += 1
                    If ricautIndCom = ricautComs.Length Then
                        'non trovato sulle seriali disponibili
                        visualizzaMsg(My.Resources.NonTrovatoZ)
                        txtStato.Text = My.Resources.StNonConnesso
                        stato = 1
                        nuovaTab()
                        btnIndietro.Enabled = True
                        btnAvanti.Enabled = False
                        ' Returns without restarting Timer3, so the search ends here.
                        Return
                    Else
                        ra_index = 0
                    End If
                End If
                ra_newAddr = False
            End If

            ' Only reached when there is still a candidate to try. Each tick schedules the next
            ' one.
            Timer3.Start()
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Starts a new configuration from the default file. The defaults are loaded before nuovaTab()
    ''' so that the next tab opens with them in place.
    ''' </summary>
    Private Sub btnNuovaCfg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNuovaCfg.Click
        stato = 3
        btnIndietro.Enabled = True
        btnAvanti.Enabled = True
        'carica le impostazioni di default da file
        loadCfgDefFromFile()
        nuovaTab()
    End Sub

#Region "Automazione save/load file e coding delle combo"
    ''' <summary>
    ''' Writes every setting of the four inputs and the Modbus section under sezMain in the chosen
    ''' file. Any exception, including one from encodeCmb, is reported through visualizzaMsgErrore.
    ''' </summary>
    Private Sub btnSaveCfgFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSaveCfgFile.Click
        Try
            Dim sfd As New SaveFileDialog
            sfd.Title = My.Resources.SelSaveFile
            sfd.InitialDirectory = wkdir
            sfd.Filter = ("(*.pdm4ai) | *.pdm4ai")

            If sfd.ShowDialog() = DialogResult.OK Then
                Dim nomefile As String = sfd.FileName
                ' Any existing file is removed and an empty one created, so the INI writes below
                ' start from a blank file. No keys from an earlier save remain.
                If File.Exists(nomefile) Then File.Delete(nomefile)
                Dim newFile As FileStream = File.Create(nomefile)
                ' The stream is closed straight away so that clsINI can open the file itself.
                newFile.Close()
                'scrive le impostazioni correnti
                clsINI.INI_SCRIVI(nomefile, sezMain, KeyInputType1, encodeCmb(ComboBoxIN1Type))
                clsINI.INI_SCRIVI(nomefile, sezMain, KeyInputType2, encodeCmb(ComboBoxIN2Type))
                clsINI.INI_SCRIVI(nomefile, sezMain, KeyInputType3, encodeCmb(ComboBoxIN3Type))
                clsINI.INI_SCRIVI(nomefile, sezMain, KeyInputType4, encodeCmb(ComboBoxIN4Type))
                clsINI.INI_SCRIVI(nomefile, sezMain, KeyIScale1, nudInizioScala1.Value)
                clsINI.INI_SCRIVI(nomefile, sezMain, KeyIScale2, nudInizioScala2.Value)
                clsINI.INI_SCRIVI(nomefile, sezMain, KeyIScale3, nudInizioScala3.Value)
                clsINI.INI_SCRIVI(nomefile, sezMain, KeyIScale4, nudInizioScala4.Value)
                clsINI.INI_SCRIVI(nomefile, sezMain, KeyFScale1, nudFineScala1.Value)
                clsINI.INI_SCRIVI(nomefile, sezMain, KeyFScale2, nudFineScala2.Value)
                clsINI.INI_SCRIVI(nomefile, sezMain, KeyFScale3, nudFineScala3.Value)
                clsINI.INI_SCRIVI(nomefile, sezMain, KeyFScale4, nudFineScala4.Value)
                clsINI.INI_SCRIVI(nomefile, sezMain, KeyIST1, nudInizioScalaIngresso1.Value)
                clsINI.INI_SCRIVI(nomefile, sezMain, KeyIST2, nudInizioScalaIngresso2.Value)
                clsINI.INI_SCRIVI(nomefile, sezMain, KeyIST3, nudInizioScalaIngresso3.Value)
                clsINI.INI_SCRIVI(nomefile, sezMain, KeyIST4, nudInizioScalaIngresso4.Value)
                clsINI.INI_SCRIVI(nomefile, sezMain, KeyFST1, nudFineScalaIngresso1.Value)
                clsINI.INI_SCRIVI(nomefile, sezMain, KeyFST2, nudFineScalaIngresso2.Value)
                clsINI.INI_SCRIVI(nomefile, sezMain, KeyFST3, nudFineScalaIngresso3.Value)
                clsINI.INI_SCRIVI(nomefile, sezMain, KeyFST4, nudFineScalaIngresso4.Value)
                clsINI.INI_SCRIVI(nomefile, sezMain, KeyFilt1, trbarLivelloFiltro1.Value)
                clsINI.INI_SCRIVI(nomefile, sezMain, KeyFilt2, trbarLivelloFiltro2.Value)
                clsINI.INI_SCRIVI(nomefile, sezMain, KeyFilt3, trbarLivelloFiltro3.Value)
                clsINI.INI_SCRIVI(nomefile, sezMain, KeyFilt4, trbarLivelloFiltro4.Value)
                ' The Modbus combos use the same "text,index" encoding as the input types. Numeric
                ' controls and track bars are written as raw values.
                clsINI.INI_SCRIVI(nomefile, sezMain, keyModConfiguration, encodeCmb(cmbMBon))
                clsINI.INI_SCRIVI(nomefile, sezMain, keyModAddr, NumericUpDownModbusNewAddr.Value)
                clsINI.INI_SCRIVI(nomefile, sezMain, keyModBaud, encodeCmb(ComboBoxNewBaud))
                clsINI.INI_SCRIVI(nomefile, sezMain, keyModParity, encodeCmb(ComboBoxNewParity))
                clsINI.INI_SCRIVI(nomefile, sezMain, keyModResponse, encodeCmb(ComboBoxDelay))
                clsINI.INI_SCRIVI(nomefile, sezMain, KeySpeedConv, encodeCmb(ComboBoxSpeed))
            End If
        Catch ex As Exception
            visualizzaMsgErrore(My.Resources.ErrSaveFile, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the selected item's text, then a comma, then its index. For example, item "9600" at
    ''' index 3 gives "9600,3". With no selection, SelectedIndex is -1, so Items(-1) throws and the
    ''' caller's Catch handles it.
    ''' </summary>
    Private Function encodeCmb(ByRef c As ComboBox) As String
        Dim res As String = ""
        res = CStr(c.Items(c.SelectedIndex))
        res = res & "," & String.Format("{0}", c.SelectedIndex)
        Return res
    End Function

    ''' <summary>
    ''' Restores a selection from the text after the first comma. The stored item text is ignored.
    ''' With no comma, IndexOf returns -1 and the whole string is parsed, so "3" selects index 3. An
    ''' empty string, as returned for a missing key, makes CInt throw.
    ''' </summary>
    Private Sub decodeCmb(ByRef c As ComboBox, ByVal s As String)
        Dim tmp As String = s.Substring(s.IndexOf(",") + 1)
        c.SelectedIndex = CInt(tmp)
    End Sub

    ''' <summary>
    ''' Reads back the keys written by the save handler. If one read or conversion fails, loading
    ''' stops at that key. Controls set before it keep the new values, and later ones keep their old
    ''' values.
    ''' </summary>
    Private Sub btnLoadFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLoadFile.Click
        Try
            Dim ofd As New OpenFileDialog
            ofd.CheckFileExists = True
            ofd.Multiselect = False
            ofd.Title = My.Resources.SelLoadFile
            ofd.InitialDirectory = wkdir
            ofd.Filter = ("(*.pdm4ai) | *.pdm4ai")

            If ofd.ShowDialog() = DialogResult.OK Then
                Dim nomefile As String = ofd.FileName
                'legge le impostazioni dal file
                decodeCmb(cmbMBon, clsINI.INI_LEGGI(nomefile, sezMain, keyModConfiguration, ""))
                ' A NumericUpDown throws if the value is outside its Minimum to Maximum range. A
                ' stored value beyond the control's current limits therefore ends the load.
                NumericUpDownModbusNewAddr.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, keyModAddr, ""))
                decodeCmb(ComboBoxNewBaud, clsINI.INI_LEGGI(nomefile, sezMain, keyModBaud, ""))
                decodeCmb(ComboBoxNewParity, clsINI.INI_LEGGI(nomefile, sezMain, keyModParity, ""))
                decodeCmb(ComboBoxDelay, clsINI.INI_LEGGI(nomefile, sezMain, keyModResponse, ""))
                decodeCmb(ComboBoxIN1Type, clsINI.INI_LEGGI(nomefile, sezMain, KeyInputType1, ""))
                decodeCmb(ComboBoxIN2Type, clsINI.INI_LEGGI(nomefile, sezMain, KeyInputType2, ""))
                decodeCmb(ComboBoxIN3Type, clsINI.INI_LEGGI(nomefile, sezMain, KeyInputType3, ""))
                decodeCmb(ComboBoxIN4Type, clsINI.INI_LEGGI(nomefile, sezMain, KeyInputType4, ""))
                nudInizioScala1.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, KeyIScale1, ""))
                nudInizioScala2.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, KeyIScale2, ""))
                nudInizioScala3.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, KeyIScale3, ""))
                nudInizioScala4.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, KeyIScale4, ""))
                nudFineScala1.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, KeyFScale1, ""))
                nudFineScala2.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, KeyFScale2, ""))
                nudFineScala3.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, KeyFScale3, ""))
                nudFineScala4.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, KeyFScale4, ""))
                nudInizioScalaIngresso1.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, KeyIST1, ""))
                nudInizioScalaIngresso2.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, KeyIST2, ""))
                nudInizioScalaIngresso3.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, KeyIST3, ""))
                nudInizioScalaIngresso4.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, KeyIST4, ""))
                nudFineScalaIngresso1.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, KeyFST1, ""))
                nudFineScalaIngresso2.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, KeyFST2, ""))
                nudFineScalaIngresso3.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, KeyFST3, ""))
                nudFineScalaIngresso4.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, KeyFST4, ""))
                ' A TrackBar likewise rejects values outside its range.
                trbarLivelloFiltro1.Value = CInt(clsINI.INI_LEGGI(nomefile, sezMain, KeyFilt1, ""))
                trbarLivelloFiltro2.Value = CInt(clsINI.INI_LEGGI(nomefile, sezMain, KeyFilt2, ""))
                trbarLivelloFiltro3.Value = CInt(clsINI.INI_LEGGI(nomefile, sezMain, KeyFilt3, ""))
                trbarLivelloFiltro4.Value = CInt(clsINI.INI_LEGGI(nomefile, sezMain, KeyFilt4, ""))
                decodeCmb(ComboBoxSpeed, clsINI.INI_LEGGI(nomefile, sezMain, KeySpeedConv, ""))
                ' After a successful load, Forward is disabled and only Back is enabled.
                stato = 9
                nuovaTab()
                btnIndietro.Enabled = True
                btnAvanti.Enabled = False
            End If
        Catch ex As Exception
            visualizzaMsgErrore(My.Resources.ErrLoadFile, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the same keys from default_ini. It does not change stato or the buttons; the caller
    ''' does that.
    ''' </summary>
    Private Sub loadCfgDefFromFile()
        Try
            'legge le impostazioni dal file di default
            Dim nomefile As String = default_ini
            decodeCmb(cmbMBon, clsINI.INI_LEGGI(nomefile, sezMain, keyModConfiguration, ""))
            NumericUpDownModbusNewAddr.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, keyModAddr, ""))
            decodeCmb(ComboBoxNewBaud, clsINI.INI_LEGGI(nomefile, sezMain, keyModBaud, ""))
            decodeCmb(ComboBoxNewParity, clsINI.INI_LEGGI(nomefile, sezMain, keyModParity, ""))
            decodeCmb(ComboBoxDelay, clsINI.INI_LEGGI(nomefile, sezMain, keyModResponse, ""))
            decodeCmb(ComboBoxIN1Type, clsINI.INI_LEGGI(nomefile, sezMain, KeyInputType1, ""))
            decodeCmb(ComboBoxIN2Type, clsINI.INI_LEGGI(nomefile, sezMain, KeyInputType2, ""))
            decodeCmb(ComboBoxIN3Type, clsINI.INI_LEGGI(nomefile, sezMain, KeyInputType3, ""))
            decodeCmb(ComboBoxIN4Type, clsINI.INI_LEGGI(nomefile, sezMain, KeyInputType4, ""))
            ' Called after the input-type combos are decoded and before any scale value is
            ' assigned. Whatever it sets from those combos is therefore in place before the
            ' NumericUpDown values below are checked against their limits.
            ImpostaLimitiInizioFineScala()
            nudInizioScala1.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, KeyIScale1, ""))
            nudInizioScala2.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, KeyIScale2, ""))
            nudInizioScala3.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, KeyIScale3, ""))
            nudInizioScala4.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, KeyIScale4, ""))
            nudFineScala1.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, KeyFScale1, ""))
            nudFineScala2.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, KeyFScale2, ""))
            nudFineScala3.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, KeyFScale3, ""))
            nudFineScala4.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, KeyFScale4, ""))
            nudInizioScalaIngresso1.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, KeyIST1, ""))
            nudInizioScalaIngresso2.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, KeyIST2, ""))
            nudInizioScalaIngresso3.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, KeyIST3, ""))
            nudInizioScalaIngresso4.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, KeyIST4, ""))
            nudFineScalaIngresso1.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, KeyFST1, ""))
            nudFineScalaIngresso2.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, KeyFST2, ""))
            nudFineScalaIngresso3.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, KeyFST3, ""))
            nudFineScalaIngresso4.Value = CDec(clsINI.INI_LEGGI(nomefile, sezMain, KeyFST4, ""))
            trbarLivelloFiltro1.Value = CInt(clsINI.INI_LEGGI(nomefile, sezMain, KeyFilt1, ""))
            trbarLivelloFiltro2.Value = CInt(clsINI.INI_LEGGI(nomefile, sezMain, KeyFilt2, ""))
            trbarLivelloFiltro3.Value = CInt(clsINI.INI_LEGGI(nomefile, sezMain, KeyFilt3, ""))
            trbarLivelloFiltro4.Value = CInt(clsINI.INI_LEGGI(nomefile, sezMain, KeyFilt4, ""))
            decodeCmb(ComboBoxSpeed, clsINI.INI_LEGGI(nomefile, sezMain, KeySpeedConv, ""))
        Catch ex As Exception
            ' Failures show a separate message from the one used for a user-chosen file.
            visualizzaMsgErrore(My.Resources.ErrLoadFileDef, ex)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Switches to the test step and locks Forward. Timer4 is started last, after the tab change
    ''' and the button states are set.
    ''' </summary>
    Private Sub btnTestCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestCfg.Click
        stato = 10
        nuovaTab()
        btnAvanti.Enabled = False
        btnIndietro.Enabled = True
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Splits v into two 16-bit words, high word first, at reply(ind) and reply(ind + 1). For
    ''' example, 70000 gives 1 and 4464. reply must have at least ind + 2 elements. A high part
    ''' above Integer.MaxValue (v of 2^47 or more) overflows when it is converted to Integer.
    ''' </summary>
    Private Sub setUnsignedLong(ByRef reply() As Integer, ByVal ind As Integer, ByVal v As ULong)
        reply(ind) = v \ 65536
        reply(ind + 1) = Convert.ToInt32(v Mod 65536)
    End Sub

End Class
