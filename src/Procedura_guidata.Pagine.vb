' Drives the pages of a step-by-step wizard form: an integer stato picks the current page,
' nuovaTab swaps the single visible tab for tabs(stato), and the statoN routines refresh a page's
' controls from choices made on other pages, chiefly each input's type combo (ComboBoxIN1Type to
' ComboBoxIN4Type) and the cmbMBon selection. Serial ports come from mCom.Get_Serial and are
' probed with Modbus holding-register reads through the shared mCom and mRtu objects, which
' checkConnected and check_fw_rel reopen with the wanted port settings on each call. The automatic
' search button prepares counters and a progress total, then hands the work to Timer3. The back
' button maps each page to its predecessor and re-shows it. setOffline toggles the offline flag
' and which device buttons can be used.
Imports System.IO.Ports

Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    Private Sub stato5() 'Limiti Misura
        ' The Decimal value is turned into text by implicit conversion and the unit is appended on
        ' the next line, so a start of 4000 with unit "mV" shows as "4000 mV"; the unit text comes
        ' from ImpostaLimitiInizioFineScala, so that routine must have run for the units to match
        ' the input type.
        txtInizioScalaIngresso1.Text = nudInizioScala1.Value
        txtInizioScalaIngresso1.Text = txtInizioScalaIngresso1.Text + " " + tbUnitaMisuraIn1.Text
        txtInizioScalaIngresso2.Text = nudInizioScala2.Value
        txtInizioScalaIngresso2.Text = txtInizioScalaIngresso2.Text + " " + tbUnitaMisuraIn2.Text
        txtInizioScalaIngresso3.Text = nudInizioScala3.Value
        txtInizioScalaIngresso3.Text = txtInizioScalaIngresso3.Text + " " + tbUnitaMisuraIn3.Text
        txtInizioScalaIngresso4.Text = nudInizioScala4.Value
        txtInizioScalaIngresso4.Text = txtInizioScalaIngresso4.Text + " " + tbUnitaMisuraIn4.Text

        txtFineScalaIngresso1.Text = nudFineScala1.Value
        txtFineScalaIngresso1.Text = txtFineScalaIngresso1.Text + " " + tbUnitaMisuraIn1.Text
        txtFineScalaIngresso2.Text = nudFineScala2.Value
        txtFineScalaIngresso2.Text = txtFineScalaIngresso2.Text + " " + tbUnitaMisuraIn2.Text
        txtFineScalaIngresso3.Text = nudFineScala3.Value
        txtFineScalaIngresso3.Text = txtFineScalaIngresso3.Text + " " + tbUnitaMisuraIn3.Text
        txtFineScalaIngresso4.Text = nudFineScala4.Value
        txtFineScalaIngresso4.Text = txtFineScalaIngresso4.Text + " " + tbUnitaMisuraIn4.Text

        ' Each pair of checks keeps start no greater than end on the
        ' nudInizioScalaIngresso/nudFineScalaIngresso controls: with start 500 and end 200 the
        ' first check pulls start down to 200, after which the second check finds them equal and
        ' leaves them alone.
        If nudInizioScalaIngresso1.Value > nudFineScalaIngresso1.Value Then
            nudInizioScalaIngresso1.Value = nudFineScalaIngresso1.Value
        End If
        If nudFineScalaIngresso1.Value < nudInizioScalaIngresso1.Value Then
            nudFineScalaIngresso1.Value = nudInizioScalaIngresso1.Value
        End If

        If nudInizioScalaIngresso2.Value > nudFineScalaIngresso2.Value Then
            nudInizioScalaIngresso2.Value = nudFineScalaIngresso2.Value
        End If
        If nudFineScalaIngresso2.Value < nudInizioScalaIngresso2.Value Then
            nudFineScalaIngresso2.Value = nudInizioScalaIngresso2.Value
        End If

        If nudInizioScalaIngresso3.Value > nudFineScalaIngresso3.Value Then
            nudInizioScalaIngresso3.Value = nudFineScalaIngresso3.Value
        End If
        If nudFineScalaIngresso3.Value < nudInizioScalaIngresso3.Value Then
            nudFineScalaIngresso3.Value = nudInizioScalaIngresso3.Value
        End If

        If nudInizioScalaIngresso4.Value > nudFineScalaIngresso4.Value Then
            nudInizioScalaIngresso4.Value = nudFineScalaIngresso4.Value
        End If
        If nudFineScalaIngresso4.Value < nudInizioScalaIngresso4.Value Then
            nudFineScalaIngresso4.Value = nudInizioScalaIngresso4.Value
        End If

        ' An input whose type is at index 2 gets no measure limits, so its group is greyed out;
        ' any other index, including no selection (-1), enables it.
        If ComboBoxIN1Type.SelectedIndex = 2 Then
            GroupBoxLimitiMisura1.Enabled = False
        Else
            GroupBoxLimitiMisura1.Enabled = True
        End If

        If ComboBoxIN2Type.SelectedIndex = 2 Then
            GroupBoxLimitiMisura2.Enabled = False
        Else
            GroupBoxLimitiMisura2.Enabled = True
        End If

        If ComboBoxIN3Type.SelectedIndex = 2 Then
            GroupBoxLimitiMisura3.Enabled = False
        Else
            GroupBoxLimitiMisura3.Enabled = True
        End If

        If ComboBoxIN4Type.SelectedIndex = 2 Then
            GroupBoxLimitiMisura4.Enabled = False
        Else
            GroupBoxLimitiMisura4.Enabled = True
        End If
    End Sub

    Private Sub stato12()   'ModbusRTU
        ' Index 0 of cmbMBon greys out the protocol settings group; every other index enables it.
        If cmbMBon.SelectedIndex = 0 Then
            DratefenGroupBoxProtocol.Enabled = False
        Else
            DratefenGroupBoxProtocol.Enabled = True
        End If
    End Sub

    Private Sub stato13() 'Filtraggio
        ' Same rule as the limits page: a type at index 2 has its filter group disabled.
        If ComboBoxIN1Type.SelectedIndex = 2 Then
            gbFiltraggioIng1.Enabled = False
        Else
            gbFiltraggioIng1.Enabled = True
        End If

        If ComboBoxIN2Type.SelectedIndex = 2 Then
            gbFiltraggioIng2.Enabled = False
        Else
            gbFiltraggioIng2.Enabled = True
        End If

        If ComboBoxIN3Type.SelectedIndex = 2 Then
            gbFiltraggioIng3.Enabled = False
        Else
            gbFiltraggioIng3.Enabled = True
        End If

        If ComboBoxIN4Type.SelectedIndex = 2 Then
            gbFiltraggioIng4.Enabled = False
        Else
            gbFiltraggioIng4.Enabled = True
        End If
        ' The track bar positions are copied as text, so the boxes show the integer filter level
        ' currently selected on each bar.
        TextboxLivello1.Text = trbarLivelloFiltro1.Value
        TextboxLivello2.Text = trbarLivelloFiltro2.Value
        TextboxLivello3.Text = trbarLivelloFiltro3.Value
        TextboxLivello4.Text = trbarLivelloFiltro4.Value
    End Sub

    Private Sub stato6()
        ' With cmbMBon at index 0 all ten address-switch labels and pictures are hidden and the
        ' two text labels LabelBaud and LabelAddr are shown instead; any other index does the
        ' opposite, so exactly one of the two sets is visible.
        If cmbMBon.SelectedIndex = 0 Then
            labelSwitchAddr1.Visible = False
            labelSwitchAddr2.Visible = False
            labelSwitchAddr3.Visible = False
            labelSwitchAddr4.Visible = False
            labelSwitchAddr5.Visible = False
            labelSwitchAddr6.Visible = False
            labelSwitchAddr7.Visible = False
            labelSwitchAddr8.Visible = False
            labelSwitchAddr9.Visible = False
            labelSwitchAddr10.Visible = False

            picSwitchAddr1.Visible = False
            picSwitchAddr2.Visible = False
            picSwitchAddr3.Visible = False
            picSwitchAddr4.Visible = False
            picSwitchAddr5.Visible = False
            picSwitchAddr6.Visible = False
            picSwitchAddr7.Visible = False
            picSwitchAddr8.Visible = False
            picSwitchAddr9.Visible = False
            picSwitchAddr10.Visible = False
            LabelBaud.Visible = True
            LabelAddr.Visible = True
        Else
            labelSwitchAddr1.Visible = True
            labelSwitchAddr2.Visible = True
            labelSwitchAddr3.Visible = True
            labelSwitchAddr4.Visible = True
            labelSwitchAddr5.Visible = True
            labelSwitchAddr6.Visible = True
            labelSwitchAddr7.Visible = True
            labelSwitchAddr8.Visible = True
            labelSwitchAddr9.Visible = True
            labelSwitchAddr10.Visible = True

            picSwitchAddr1.Visible = True
            picSwitchAddr2.Visible = True
            picSwitchAddr3.Visible = True
            picSwitchAddr4.Visible = True
            picSwitchAddr5.Visible = True
            picSwitchAddr6.Visible = True
            picSwitchAddr7.Visible = True
            picSwitchAddr8.Visible = True
            picSwitchAddr9.Visible = True
            picSwitchAddr10.Visible = True
            LabelBaud.Visible = False
            LabelAddr.Visible = False
        End If

        ' Type index 1 shows the "on" image on that input's switch picture, and any other index
        ' shows "off".
        If ComboBoxIN1Type.SelectedIndex = 1 Then
            picSwitchAnalog1.BackgroundImage = My.Resources.dip_generic_on
        Else
            picSwitchAnalog1.BackgroundImage = My.Resources.dip_generic_off
        End If

        If ComboBoxIN2Type.SelectedIndex = 1 Then
            picSwitchAnalog2.BackgroundImage = My.Resources.dip_generic_on
        Else
            picSwitchAnalog2.BackgroundImage = My.Resources.dip_generic_off
        End If

        If ComboBoxIN3Type.SelectedIndex = 1 Then
            picSwitchAnalog3.BackgroundImage = My.Resources.dip_generic_on
        Else
            picSwitchAnalog3.BackgroundImage = My.Resources.dip_generic_off
        End If

        If ComboBoxIN4Type.SelectedIndex = 1 Then
            picSwitchAnalog4.BackgroundImage = My.Resources.dip_generic_on
        Else
            picSwitchAnalog4.BackgroundImage = My.Resources.dip_generic_off
        End If
    End Sub

    Private Sub Stato17()
        ' Unlike stato6, this page shows the "on" image when the input type is at index 0.
        If ComboBoxIN1Type.SelectedIndex = 0 Then
            picSwitchAnalogSuccessivi1.BackgroundImage = My.Resources.dip_generic_on
        Else
            picSwitchAnalogSuccessivi1.BackgroundImage = My.Resources.dip_generic_off
        End If

        If ComboBoxIN2Type.SelectedIndex = 0 Then
            picSwitchAnalogSuccessivi2.BackgroundImage = My.Resources.dip_generic_on
        Else
            picSwitchAnalogSuccessivi2.BackgroundImage = My.Resources.dip_generic_off
        End If

        If ComboBoxIN3Type.SelectedIndex = 0 Then
            picSwitchAnalogSuccessivi3.BackgroundImage = My.Resources.dip_generic_on
        Else
            picSwitchAnalogSuccessivi3.BackgroundImage = My.Resources.dip_generic_off
        End If

        If ComboBoxIN4Type.SelectedIndex = 0 Then
            picSwitchAnalogSuccessivi4.BackgroundImage = My.Resources.dip_generic_on
        Else
            picSwitchAnalogSuccessivi4.BackgroundImage = My.Resources.dip_generic_off
        End If
    End Sub

    ''' <summary>
    ''' Sets unit text, enable state and the allowed range of the start and end scale spinners for
    ''' each input from its type combo: index 0 gives mV with -10000..10000, index 1 gives uA with
    ''' 0..20000, and the remaining case disables the group and opens the widest range,
    ''' -10000..20000.
    ''' </summary>
    Private Sub ImpostaLimitiInizioFineScala()
        If ComboBoxIN1Type.SelectedIndex = 0 Then
            'Mv
            tbUnitaMisuraIn1.Text = "mV"
            tbUnitaMisuraFi1.Text = "mV"
            GroupBoxLimiti1.Enabled = True
            ' NumericUpDown clamps Value whenever Minimum or Maximum changes, so switching from uA
            ' to mV turns a value of 15000 into 10000; Maximum is set before Minimum here because
            ' the new range sits inside the old one.
            nudInizioScala1.Maximum = 10000
            nudInizioScala1.Minimum = -10000
            nudFineScala1.Maximum = 10000
            nudFineScala1.Minimum = -10000
        Else
            If ComboBoxIN1Type.SelectedIndex = 1 Then
                'mA
                tbUnitaMisuraIn1.Text = "uA"
                tbUnitaMisuraFi1.Text = "uA"
                GroupBoxLimiti1.Enabled = True
                nudInizioScala1.Maximum = 20000
                nudInizioScala1.Minimum = 0
                nudFineScala1.Maximum = 20000
                nudFineScala1.Minimum = 0
            Else
                GroupBoxLimiti1.Enabled = False
                tbUnitaMisuraIn1.Text = ""
                tbUnitaMisuraFi1.Text = ""
                ' In this branch Minimum is lowered before Maximum is raised, so the range only
                ' widens and existing values are not clamped.
                nudInizioScala1.Minimum = -10000
                nudInizioScala1.Maximum = 20000
                nudFineScala1.Minimum = -10000
                nudFineScala1.Maximum = 20000
            End If
        End If

        If ComboBoxIN2Type.SelectedIndex = 0 Then
            'Mv
            tbUnitaMisuraIn2.Text = "mV"
            tbUnitaMisuraFi2.Text = "mV"
            GroupBoxLimiti2.Enabled = True
            nudInizioScala2.Maximum = 10000
            nudInizioScala2.Minimum = -10000
            nudFineScala2.Maximum = 10000
            nudFineScala2.Minimum = -10000
        Else
            If ComboBoxIN2Type.SelectedIndex = 1 Then
                'mA
                tbUnitaMisuraIn2.Text = "uA"
                tbUnitaMisuraFi2.Text = "uA"
                GroupBoxLimiti2.Enabled = True
                nudInizioScala2.Maximum = 20000
                nudInizioScala2.Minimum = 0
                nudFineScala2.Maximum = 20000
                nudFineScala2.Minimum = 0
            Else
                GroupBoxLimiti2.Enabled = False
                tbUnitaMisuraIn2.Text = ""
                tbUnitaMisuraFi2.Text = ""
                nudInizioScala2.Minimum = -10000
                nudInizioScala2.Maximum = 20000
                nudFineScala2.Minimum = -10000
                nudFineScala2.Maximum = 20000
            End If
        End If

        If ComboBoxIN3Type.SelectedIndex = 0 Then
            'Mv
            tbUnitaMisuraIn3.Text = "mV"
            tbUnitaMisuraFi3.Text = "mV"
            GroupBoxLimiti3.Enabled = True
            nudInizioScala3.Maximum = 10000
            nudInizioScala3.Minimum = -10000
            nudFineScala3.Maximum = 10000
            nudFineScala3.Minimum = -10000
        Else
            If ComboBoxIN3Type.SelectedIndex = 1 Then
                'mA
                tbUnitaMisuraIn3.Text = "uA"
                tbUnitaMisuraFi3.Text = "uA"
                GroupBoxLimiti3.Enabled = True
                nudInizioScala3.Maximum = 20000
                nudInizioScala3.Minimum = 0
                nudFineScala3.Maximum = 20000
                nudFineScala3.Minimum = 0
            Else
                GroupBoxLimiti3.Enabled = False
                tbUnitaMisuraIn3.Text = ""
                tbUnitaMisuraFi3.Text = ""
                nudInizioScala3.Minimum = -10000
                nudInizioScala3.Maximum = 20000
                nudFineScala3.Minimum = -10000
                nudFineScala3.Maximum = 20000
            End If
        End If

        If ComboBoxIN4Type.SelectedIndex = 0 Then
            'Mv
            tbUnitaMisuraIn4.Text = "mV"
            tbUnitaMisuraFi4.Text = "mV"
            GroupBoxLimiti4.Enabled = True
            nudInizioScala4.Maximum = 10000
            nudInizioScala4.Minimum = -10000
            nudFineScala4.Maximum = 10000
            nudFineScala4.Minimum = -10000
        Else
            If ComboBoxIN4Type.SelectedIndex = 1 Then
                'mA
                tbUnitaMisuraIn4.Text = "uA"
                tbUnitaMisuraFi4.Text = "uA"
                GroupBoxLimiti4.Enabled = True
                nudInizioScala4.Maximum = 20000
                nudInizioScala4.Minimum = 0
                nudFineScala4.Maximum = 20000
                nudFineScala4.Minimum = 0
            Else
                ' For the fourth input only index 2 reaches this branch; any other index, such as
                ' -1 when nothing is selected, leaves its group, units and ranges as they were,
                ' whereas inputs 1 to 3 treat every index other than 0 and 1 as the disabled case.
                If ComboBoxIN4Type.SelectedIndex = 2 Then
                    GroupBoxLimiti4.Enabled = False
                    tbUnitaMisuraIn4.Text = ""
                    tbUnitaMisuraFi4.Text = ""
                    nudInizioScala4.Minimum = -10000
                    nudInizioScala4.Maximum = 20000
                    nudFineScala4.Minimum = -10000
                    nudFineScala4.Maximum = 20000

                End If
            End If
        End If
    End Sub

    Private Sub showStatoConnesso()
        ' Appends fw, the register value stored by check_fw_rel, so it shows whatever that last
        ' read returned.
        txtStato.Text = My.Resources.StConnesso
        txtStato.Text = txtStato.Text & String.Format("{0}", fw)
    End Sub

    Private Sub showStatoDisconnesso()
        txtStato.Text = My.Resources.StNonConnesso
    End Sub

    ''' <summary>
    ''' Keeps exactly one page in the tab control: the page at index 0 is removed and the page for
    ''' the current stato is added in its place. stato must already hold the new page number and
    ''' must index into tabs. The control must hold a page, because RemoveAt(0) on an empty
    ''' collection throws.
    ''' </summary>
    Private Sub nuovaTab()
        TabControl1.TabPages.RemoveAt(0)
        TabControl1.TabPages.Add(tabs(stato))
        TabControl1.TabPages(0).Text = ""
    End Sub

    ''' <summary>
    ''' Fills the port combo with every serial port found, highest name first, and probes each at
    ''' 2400 baud, no parity, address 1. Every path sets the not-connected status text and returns
    ''' False, and the loop stops at the first port whose probe answers.
    ''' </summary>
    Private Function ricercaOffline() As Boolean

        Dim listaCom() As String

        listaCom = New String() {}
        listaCom = mCom.Get_Serial()
        ' The default string sort followed by Reverse orders the names descending as text, so
        ' "COM3" comes before "COM10" because '3' sorts after '1'.
        Array.Sort(Of String)(listaCom)
        Array.Reverse(listaCom)

        Dim count As Integer
        Dim retval As Boolean

        If listaCom.Length > 0 Then
            cmbModbusCom.Items.Clear()
            cmbModbusCom.Items.AddRange(listaCom)
            ' Selecting index 0 picks the first name after the descending sort.
            cmbModbusCom.SelectedIndex = 0

            For count = 0 To listaCom.Length - 1
                ' When checkConnected returns True it leaves that port open, since it closes the
                ' port only on the paths that return False.
                retval = checkConnected(listaCom(count), 2400, 0, 1)

                If retval = True Then
                    txtStato.Text = My.Resources.StNonConnesso
                    Return False
                End If
            Next
        End If

        txtStato.Text = My.Resources.StNonConnesso
        Return False

    End Function

    ''' <summary>
    ''' Starts the automatic search on page 2: navigation is disabled while it runs, the progress
    ''' bar and the ricaut counters are reset, and the port list is built in the same descending
    ''' order as ricercaOffline before Timer3 is started.
    ''' </summary>
    Private Sub btnRicercaAut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRicercaAut.Click
        stato = 2
        nuovaTab()

        ' The search is an online operation, so offline mode is switched off first, which also
        ' re-enables the device buttons.
        setOffline(False)

        btnIndietro.Enabled = False
        btnAvanti.Enabled = False

        pBarRicercaAut.Value = 0

        ricautAddr = 1
        ricautBaud = 0
        ricautParity = 0

        ricautComs = mCom.Get_Serial()
        Array.Sort(Of String)(ricautComs)
        Array.Reverse(ricautComs)

        If ricautComs.Length > 0 Then '  Se ci sono Porte seriali Allora inizio
            ricautIndCom = 0

            ra_index = 0
            ra_newAddr = False

            'Init progress bar
            Dim count As Integer
            Dim tmp As String
            Dim ds As String
            Dim dp As String
            Dim num As Integer

            num = 0

            ' Each ra_values entry is expected to hold at least two commas followed by a
            ' "low-high" pair; the text after the second comma is split at the dash and the range
            ' length is summed. For "a,b,3-7" this gives ds 3, dp 7 and adds 5. An entry without a
            ' dash makes Substring throw, and non-numeric bounds make CInt throw.
            For count = 0 To ra_values.Length - 1
                tmp = ra_values(count)

                tmp = tmp.Substring(tmp.IndexOf(",") + 1)
                tmp = tmp.Substring(tmp.IndexOf(",") + 1)

                ds = tmp.Substring(0, tmp.IndexOf("-"))
                dp = tmp.Substring(tmp.IndexOf("-") + 1)

                num = num + CInt(dp) - CInt(ds) + 1
            Next

            ' The progress total is the number of ports times the summed range lengths, so 2 ports
            ' with ranges 1-5 and 3-7 give 2 × 10 = 20 attempts; ra_tent starts counting at 1.
            ra_total = ricautComs.Length * num
            ra_tent = 1

            Timer3.Start()

        Else  '  Se NON ci sono Porte seriali Allora Termina
            ' With no serial ports there is nothing to scan, so the wizard drops back to page 1
            ' with only the back button enabled.
            stato = 1 ' vado direttamente al passo successivo
            txtStato.Text = My.Resources.StNonConnesso
            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Forwards the tick to Timer2_action.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Timer2_action()
    End Sub

    ''' <summary>
    ''' Probes one port setting: returns True only when address addr answers a read of holding
    ''' register 0 whose high byte equals 7, and in that case the port is left open for later use.
    ''' Every other outcome, including any exception, closes the port and returns False.
    ''' </summary>
    Private Function checkConnected(ByVal com As String, ByVal baud As Integer, ByVal p As Integer, ByVal addr As Integer) As Boolean
        Try
            Dim cp As System.IO.Ports.Parity
            Dim res() As Integer
            Dim mType As Integer   '26/07/2005

            ' mCom holds a single port, so any port left open by an earlier probe is closed before
            ' opening the next one.
            If mCom.Serial_isOpen() Then
                mCom.Serial_Close()
            End If

            ' p selects parity: 0 is None, 2 is Even, and any other value, such as 1, falls
            ' through to Odd.
            If p = 0 Then
                cp = Parity.None
            Else
                If p = 2 Then
                    cp = Parity.Even
                Else
                    cp = Parity.Odd
                End If
            End If

            mCom.Serial_Open(com, baud, cp, 8, StopBits.One, 100, Handshake.None)
            mRtu.Modbus_setSerial(mCom)
            ' One retry and a 300 timeout keep each probe short, since the search may try many
            ' port settings.
            mRtu.nRetry = 1
            mRtu.Timeout = 300
            mRtu.Address = addr

            res = New Integer() {}
            res = mRtu.Read_Holding_Registers(0, 1)

            If res.Length = 1 Then
                ' Integer division by 256 keeps the high byte, so a reply of 1810 (0x0712) gives 7
                ' and counts as a match.
                mType = res(0) \ 256 '26/07/2005

                If mType = 7 Then
                    Return True
                End If
            End If

            mCom.Serial_Close()

            Return False

        Catch ex As Exception
            If mCom.Serial_isOpen() Then
                mCom.Serial_Close()
            End If

            Return False
        End Try
    End Function

    ''' <summary>
    ''' Opens the port the same way as checkConnected but with three retries and an 800 timeout,
    ''' reads holding register 34 and stores it in fw. It returns True only for a value above 732
    ''' (733 passes, 732 fails), and it closes the port before returning on every path.
    ''' </summary>
    Private Function check_fw_rel(ByVal com As String, ByVal baud As Integer, ByVal p As Integer, ByVal addr As Integer) As Boolean
        Try
            Dim cp As System.IO.Ports.Parity
            Dim res() As Integer


            If mCom.Serial_isOpen() Then
                mCom.Serial_Close()
            End If

            If p = 0 Then
                cp = Parity.None
            Else
                If p = 2 Then
                    cp = Parity.Even
                Else
                    cp = Parity.Odd
                End If
            End If

            mCom.Serial_Open(com, baud, cp, 8, StopBits.One, 100, Handshake.None)
            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 3
            mRtu.Timeout = 800
            mRtu.Address = addr

            res = New Integer() {}
            res = mRtu.Read_Holding_Registers(34, 1)

            If res.Length = 1 Then
                ' fw is stored before the comparison, so showStatoConnesso displays the value even
                ' when the check fails.
                fw = res(0)

                If res(0) <= 732 Then
                    mCom.Serial_Close()
                    Return False
                End If

                mCom.Serial_Close()

                Return True
            End If

            ' A reply that does not hold exactly one value closes the port and reaches the end of
            ' the function, which returns the Boolean default, False.
            mCom.Serial_Close()

        Catch ex As Exception
            If mCom.Serial_isOpen() Then
                mCom.Serial_Close()
            End If

            Return False
        End Try
    End Function

    ''' <summary>
    ''' Moves back one page. The chain from the settings pages runs 6 → 12 → 13 → 5 → 4 → 3 → 1 → 0,
    ''' and pages 8, 11 and 7 also return to 1, 9 to 8, 10 to 7 and 17 to 9. Entering pages 4, 12,
    ''' 13 and 5 first calls that page's refresh routine so it shows current values. A stato with no
    ''' branch keeps its value, and the same page is reloaded by nuovaTab at the end.
    ''' </summary>
    Private Sub btnIndietro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIndietro.Click
        If stato = 0 Then '  Se SONO in Selezione strumento
            stato = 0
            btnIndietro.Enabled = False
            btnAvanti.Enabled = True
        ElseIf stato = 1 Then '  Se SONO in Controllo connessione
            stato = 0
            btnIndietro.Enabled = False
            btnAvanti.Enabled = True
            txtStato.Text = My.Resources.StNonConnesso

        ElseIf stato = 3 Then '  Se SONO in Impostazione seriale
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso

        ElseIf stato = 4 Then '  Se SONO in Salvataggio config.
            stato = 3
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True

        ElseIf stato = 5 Then '  SONO Impost. Limiti Misura
            stato = 4
            stato4()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True

        ElseIf stato = 6 Then '  SONO Impost. Protocoll
            stato = 12
            stato12()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True

        ElseIf stato = 7 Then '  SONO Impost. Offline
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
            txtStato.Text = My.Resources.StNonConnesso 'Stato non connesso

        ElseIf stato = 8 Then '  SONO Ricerca automatica COM e Baud
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso

        ElseIf stato = 9 Then '  SONO Ricerca automatica Address
            stato = 8
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False

        ElseIf stato = 10 Then '  SONO Sistema offline
            stato = 7
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            ' Leaving page 10 stops all three timers so no background step keeps running once the
            ' page is gone; leaving page 11 stops only Timer2.
            Timer2.Stop()
            Timer3.Stop()
            Timer4.Stop()

        ElseIf stato = 11 Then '  SONO Sistema offline
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            Timer2.Stop()

        ElseIf stato = 12 Then
            stato = 13
            stato13()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True

        ElseIf stato = 13 Then
            stato = 5
            stato5()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True

        ElseIf stato = 17 Then
            stato = 9
            btnAvanti.Enabled = False
            btnIndietro.Enabled = True
        End If

        nuovaTab()
    End Sub

    ''' <summary>
    ''' Jumps straight to page 7 and turns offline mode on; forward stays disabled until something
    ''' else enables it.
    ''' </summary>
    Private Sub btnOffline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOffline.Click
        stato = 7
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = False

        setOffline(True)
    End Sub

    ''' <summary>
    ''' Stores the mode in offline and sets the four device buttons to match: in offline mode only
    ''' btnSendStrum stays usable, while online all four are enabled, so btnSendStrum is enabled in
    ''' both modes.
    ''' </summary>
    Private Sub setOffline(ByVal b As Boolean)
        offline = b

        If b = True Then
            btnTestCfg.Enabled = False
            btnLoadStrum.Enabled = False
            btnSendStrum.Enabled = True
            Btn_InviaCfg.Enabled = False
        Else
            Btn_InviaCfg.Enabled = True
            btnTestCfg.Enabled = True
            btnLoadStrum.Enabled = True
            btnSendStrum.Enabled = True
        End If
    End Sub

End Class
