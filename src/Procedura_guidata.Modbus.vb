' Reads and writes a four-channel instrument configuration over Modbus on a serial port, and polls
' live readings and status bits for display. sendModbus and receiveModbus each build the port
' settings from the cmbModbus selections and open mCom. They then hand it to mRtu and move the
' configuration in fixed register blocks while advancing a progress bar, and close the port at the
' end. An empty reply or an exception goes to sendModbusError or rcvModbusError, which close the
' port if it is open and report. The button handlers wrap these calls, toggle buttons and progress
' bars, and set stato before calling nuovaTab. Timer4_Tick reopens the port on each tick to
' refresh measurements and LEDs, and getint, getFloat, setFloat and getUnsignedLong convert
' between 16-bit register words and .NET numbers.
Imports System.Math

Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes every configuration block to the device and returns True once the last write has been
    ''' issued. Each checked write treats an empty reply array as failure, calls sendModbusError and
    ''' returns False, so later blocks are not sent. sh controls whether success or error messages
    ''' are shown, and pBar1 moves from 10 to 100 as the blocks go out.
    ''' </summary>
    Function sendModbus(ByRef pBar1 As ProgressBar, Optional ByVal sh As Boolean = True) As Boolean
        Try
            Dim mParity As IO.Ports.Parity
            Dim req() As Byte
            Dim Strval As String

            Dim wVal() As Integer

            ' The port is closed first so Serial_Open below always starts from a closed port, even
            ' if an earlier call left it open.
            If mCom.Serial_isOpen = True Then
                mCom.Serial_Close()
            End If

            ' The baud item text is cut at its first space, so an item like "9600 bps" yields
            ' "9600". An item with no space, or no selection (SelectedIndex -1), throws, and the
            ' Catch turns that into a False result.
            Strval = cmbModbusBaud.Items.Item(cmbModbusBaud.SelectedIndex)
            Strval = Strval.Substring(0, Strval.IndexOf(" "))
            ' In this method, parity index 0 maps to None, 2 to Even, and any other index to Odd.
            If cmbModbusParity.SelectedIndex = 0 Then
                mParity = Ports.Parity.None
            ElseIf cmbModbusParity.SelectedIndex = 2 Then
                mParity = Ports.Parity.Even
            Else
                mParity = Ports.Parity.Odd
            End If
            mCom.Serial_Open(cmbModbusCom.Items.Item(cmbModbusCom.SelectedIndex), Strval, mParity, 8, IO.Ports.StopBits.One, 300, IO.Ports.Handshake.None)
            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 3
            ' Requests go to the device's current address from numModbusAddr. The new address is
            ' only the value written into register 65 below.
            mRtu.Address = numModbusAddr.Value
            mRtu.Timeout = 1000

            ReDim wVal(-1)
            ReDim req(-1)

            'scrivo indirizzo e baudrate
            ReDim wVal(0)
            wVal(0) = NumericUpDownModbusNewAddr.Value
            ' Register 65 packs both values into one word: the baud index in the high byte and the
            ' new address in the low byte. For example, address 5 with baud index 3 gives 3*256+5
            ' = 773 (&H0305). receiveModbus splits the word with And &HFF and \&H100.
            wVal(0) = ComboBoxNewBaud.SelectedIndex * 256 + wVal(0)
            req = mRtu.Write_Single_Register(65, wVal(0))
            If req.Length = 0 Then
                sendModbusError(Nothing, sh) : Return False
            End If

            pBar1.Value = 10

            'scrivo impostazioni
            wVal(0) = 1
            If ComboBoxSpeed.SelectedIndex = 1 Then
                wVal(0) = wVal(0) Or 2
            End If
            If ComboBoxDelay.SelectedIndex = 1 Then
                wVal(0) = wVal(0) Or 4
            End If
            If ComboBoxNewParity.SelectedIndex = 1 Then 'odd
                wVal(0) = wVal(0) Or 8
            ElseIf ComboBoxNewParity.SelectedIndex = 2 Then 'even
                wVal(0) = wVal(0) Or 8 Or 16
            End If

            req = mRtu.Write_Single_Register(66, wVal(0))
            If req.Length = 0 Then
                sendModbusError(Nothing, sh) : Return False
            End If

            pBar1.Value = 30

            ' ReDim gives five elements, but each block write sends only the first four. Each
            ' write address here is 64 above the address receiveModbus reads for the same
            ' controls: 67/3, 71/7, 75/11, 89/25, 93/29.
            ReDim wVal(4)
            wVal(0) = trbarLivelloFiltro1.Value
            wVal(1) = trbarLivelloFiltro2.Value
            wVal(2) = trbarLivelloFiltro3.Value
            wVal(3) = trbarLivelloFiltro4.Value

            req = mRtu.Write_Multiple_Register(67, 4, wVal)
            If req.Length = 0 Then
                sendModbusError(Nothing, sh) : Return False
            End If

            pBar1.Value = 40

            ' Scale values go through Int32_To_UnsignedShort before writing. receiveModbus turns
            ' the raw words back into signed values with getint.
            wVal(0) = Int32_To_UnsignedShort(nudFineScala1.Value)
            wVal(1) = Int32_To_UnsignedShort(nudFineScala2.Value)
            wVal(2) = Int32_To_UnsignedShort(nudFineScala3.Value)
            wVal(3) = Int32_To_UnsignedShort(nudFineScala4.Value)

            req = mRtu.Write_Multiple_Register(71, 4, wVal)
            If req.Length = 0 Then
                sendModbusError(Nothing, sh) : Return False
            End If
            pBar1.Value = 50

            wVal(0) = Int32_To_UnsignedShort(nudInizioScala1.Value)
            wVal(1) = Int32_To_UnsignedShort(nudInizioScala2.Value)
            wVal(2) = Int32_To_UnsignedShort(nudInizioScala3.Value)
            wVal(3) = Int32_To_UnsignedShort(nudInizioScala4.Value)

            req = mRtu.Write_Multiple_Register(75, 4, wVal)
            If req.Length = 0 Then
                sendModbusError(Nothing, sh) : Return False
            End If

            pBar1.Value = 60

            wVal(0) = Int32_To_UnsignedShort(nudFineScalaIngresso1.Value)
            wVal(1) = Int32_To_UnsignedShort(nudFineScalaIngresso2.Value)
            wVal(2) = Int32_To_UnsignedShort(nudFineScalaIngresso3.Value)
            wVal(3) = Int32_To_UnsignedShort(nudFineScalaIngresso4.Value)

            req = mRtu.Write_Multiple_Register(89, 4, wVal)
            If req.Length = 0 Then
                sendModbusError(Nothing, sh) : Return False
            End If

            pBar1.Value = 70

            wVal(0) = Int32_To_UnsignedShort(nudInizioScalaIngresso1.Value)
            wVal(1) = Int32_To_UnsignedShort(nudInizioScalaIngresso2.Value)
            wVal(2) = Int32_To_UnsignedShort(nudInizioScalaIngresso3.Value)
            wVal(3) = Int32_To_UnsignedShort(nudInizioScalaIngresso4.Value)

            req = mRtu.Write_Multiple_Register(93, 4, wVal)
            If req.Length = 0 Then
                sendModbusError(Nothing, sh) : Return False
            End If

            pBar1.Value = 80

            ' ReDim clears wVal, so wVal(0) starts at 0 and any channel left at index 0
            ' contributes no bit.
            ReDim wVal(1)

            ' Register 88 holds one bit per input, with IN1 to IN4 on bits 0 to 3. Type indices 1
            ' and 2 both set the bit. receiveModbus maps a set bit back to index 1 only, so a
            ' channel saved as index 2 reads back as index 1.
            If ComboBoxIN1Type.SelectedIndex = 0 Then
                wVal(0) = 0
            ElseIf ComboBoxIN1Type.SelectedIndex = 1 Then
                wVal(0) = 1
            ElseIf ComboBoxIN1Type.SelectedIndex = 2 Then
                wVal(0) = 1
            End If

            If ComboBoxIN2Type.SelectedIndex = 0 Then
            ElseIf ComboBoxIN2Type.SelectedIndex = 1 Then
                wVal(0) = wVal(0) Or 2
            ElseIf ComboBoxIN2Type.SelectedIndex = 2 Then
                wVal(0) = wVal(0) Or 2

            End If

            If ComboBoxIN3Type.SelectedIndex = 0 Then
            ElseIf ComboBoxIN3Type.SelectedIndex = 1 Then
                wVal(0) = wVal(0) Or 4

            ElseIf ComboBoxIN3Type.SelectedIndex = 2 Then
                wVal(0) = wVal(0) Or 4

            End If

            If ComboBoxIN4Type.SelectedIndex = 0 Then
            ElseIf ComboBoxIN4Type.SelectedIndex = 1 Then
                wVal(0) = wVal(0) Or 8

            ElseIf ComboBoxIN4Type.SelectedIndex = 2 Then
                wVal(0) = wVal(0) Or 8

            End If

            req = mRtu.Write_Single_Register(88, wVal(0))
            If req.Length = 0 Then
                sendModbusError(Nothing, sh) : Return False
            End If

            pBar1.Value = 90

            ' Writes 1 to register 15 as the last step. Unlike the earlier writes, an empty reply
            ' here does not make the method return False.
            req = mRtu.Write_Single_Register(15, 1)

            pBar1.Value = 100

            mCom.Serial_Close()

            If sh = True Then
                visualizzaMsg(My.Resources.SendOk)
            End If

            Return True

        Catch ex As Exception
            ' Any exception from the combos, the port or mRtu ends up here. The port is closed and
            ' the method reports failure.
            sendModbusError(ex, sh)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Rebuilds a Single from two registers, with reply(ind) as the high word and reply(ind + 1) as
    ''' the low word. The bytes are laid out low byte first for BitConverter, which reads them in
    ''' machine byte order. For example, words &amp;H3F80 and &amp;H0000 give bytes 00 00 80 3F,
    ''' which is 1.0 on a little-endian machine. An empty array returns 0 instead of indexing.
    ''' </summary>
    Private Function getFloat(ByRef reply As Integer(), ByVal ind As Integer) As Single
        Dim bval(3) As Byte

        If reply.Length = 0 Then
            Return 0
        End If

        bval(1) = reply(ind + 1) \ &H100
        bval(0) = reply(ind + 1) Mod &H100
        bval(3) = reply(ind) \ &H100
        bval(2) = reply(ind) Mod &H100

        Return BitConverter.ToSingle(bval, 0)

    End Function

    ''' <summary>
    ''' Inverse of getFloat: splits the Single's bytes back into a high word at ind and a low word
    ''' at ind + 1, so the two can round-trip. The array must already hold index ind + 1.
    ''' </summary>
    Private Sub setFloat(ByRef reply As Integer(), ByVal ind As Integer, ByVal s As Single)
        Dim b() As Byte
        b = BitConverter.GetBytes(s)

        reply(ind + 1) = b(1) * &H100 + b(0)
        reply(ind) = b(3) * &H100 + b(2)
    End Sub

    ''' <summary>
    ''' ex is Nothing when the failure was an empty reply rather than an exception. The port is
    ''' closed whether or not a message is shown.
    ''' </summary>
    Private Sub sendModbusError(ByRef ex As Exception, ByVal sh As Boolean)
        If mCom.Serial_isOpen = True Then
            mCom.Serial_Close()
        End If
        If sh = True Then
            visualizzaMsgErrore(My.Resources.SendErr, ex)
        End If
    End Sub

    ''' <summary>
    ''' Both load buttons stay disabled while receiveModbus runs on the UI thread, and are
    ''' re-enabled whatever the outcome. On success stato becomes &amp;H9 and cmbMBon is reset to
    ''' index 0. On failure stato becomes &amp;H1 and the status text shows not connected.
    ''' </summary>
    Private Sub btnLoadStrum_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLoadStrum.Click

        'desabilita bottoni 
        btnLoadFile.Enabled = False
        btnLoadStrum.Enabled = False

        pBar2.Value = 0
        pBar2.Visible = True

        'leggi da strumento
        If receiveModbus() = True Then
            'passa alla tab successiva
            stato = &H9 'nConfig = True
            nuovaTab()
            cmbMBon.SelectedIndex = 0

            btnIndietro.Enabled = True
            btnAvanti.Enabled = False

        Else
            'passa alla tab successiva
            stato = &H1 'nonConnesso
            txtStato.Text = My.Resources.StNonConnesso 'non connesso
            nuovaTab()

            btnIndietro.Enabled = True
            btnAvanti.Enabled = False

        End If

        'abilitazione dei bottoni
        btnLoadFile.Enabled = True
        btnLoadStrum.Enabled = True

        pBar2.Value = 0
        pBar2.Visible = False

    End Sub

    ''' <summary>
    ''' Joins two registers into one value, high word first. For example, words 1 and 2 give 1 *
    ''' 65536 + 2 = 65538. The L suffix makes the multiplication Long, so it does not overflow
    ''' Integer.
    ''' </summary>
    Private Function getUnsignedLong(ByRef reply As Integer(), ByVal ind As Integer) As ULong
        Return reply(ind) * &H10000L + reply(ind + 1)
    End Function


    ''' <summary>
    ''' Reads the configuration back from the device into the form's controls, returning False after
    ''' rcvModbusError on an empty reply or an exception. Unlike sendModbus, it always shows its
    ''' messages. It reads registers 1-2, 24, 3-6, 7-10, 11-14, 25-28 and 29-32.
    ''' </summary>
    Private Function receiveModbus() As Boolean

        'scelta della baud rate, parità e numero bit di stop
        Dim mParity As IO.Ports.Parity
        Dim Strval As String

        Dim wVun() As Integer

        Try
            If mCom.Serial_isOpen = True Then
                mCom.Serial_Close()
            End If

            Strval = cmbModbusBaud.Items.Item(cmbModbusBaud.SelectedIndex)
            Strval = Strval.Substring(0, Strval.IndexOf(" "))
            ' Here parity index 1 maps to Odd and any index other than 0 or 1 maps to Even.
            If cmbModbusParity.SelectedIndex = 0 Then
                mParity = Ports.Parity.None
            ElseIf cmbModbusParity.SelectedIndex = 1 Then
                mParity = Ports.Parity.Odd
            Else
                mParity = Ports.Parity.Even
            End If

            mCom.Serial_Open(cmbModbusCom.Items.Item(cmbModbusCom.SelectedIndex), Strval, mParity, 8, IO.Ports.StopBits.One, 300, IO.Ports.Handshake.None)
            mRtu.Modbus_setSerial(mCom)

            mRtu.nRetry = 3
            mRtu.Address = numModbusAddr.Value
            ' Timeout is set to 300 and then raised to 600 before the first read, so the reads run
            ' with 600.
            mRtu.Timeout = 300

            ReDim wVun(-1)
            pBar2.Value = 10

            mRtu.Timeout = 600

            ReDim wVun(2)

            wVun = mRtu.Read_Holding_Registers(1, 2)
            If wVun.Length = 0 Then
                rcvModbusError(Nothing) : Return False
            End If
            ' Unpacks the word in the layout described at register 65 in sendModbus: the low byte
            ' is the address and the high byte is the baud index. For example, &H0305 gives
            ' address 5 and baud index 3. A baud index beyond the combo's items throws, and the
            ' Catch reports it.
            NumericUpDownModbusNewAddr.Value = wVun(0) And &HFF
            ComboBoxNewBaud.SelectedIndex = wVun(0) \ &H100

            pBar2.Value = 20

            If (wVun(1) And 2) <> 0 Then
                ComboBoxSpeed.SelectedIndex = 1
            Else
                ComboBoxSpeed.SelectedIndex = 0
            End If

            If (wVun(1) And 4) <> 0 Then
                ComboBoxDelay.SelectedIndex = 1
            Else
                ComboBoxDelay.SelectedIndex = 0
            End If

            If (wVun(1) And (8)) <> 0 Then
                If (wVun(1) And (16)) <> 0 Then
                    ComboBoxNewParity.SelectedIndex = 2
                Else
                    ComboBoxNewParity.SelectedIndex = 1
                End If
            Else
                ComboBoxNewParity.SelectedIndex = 0
            End If

            pBar2.Value = 30

            ReDim wVun(1)
            wVun = mRtu.Read_Holding_Registers(24, 1)
            If wVun.Length = 0 Then
                rcvModbusError(Nothing) : Return False
            End If

            If (wVun(0) And 1) <> 0 Then
                ComboBoxIN1Type.SelectedIndex = 1
            Else
                ComboBoxIN1Type.SelectedIndex = 0
            End If

            If (wVun(0) And 2) <> 0 Then
                ComboBoxIN2Type.SelectedIndex = 1
            Else
                ComboBoxIN2Type.SelectedIndex = 0
            End If

            If (wVun(0) And 4) <> 0 Then
                ComboBoxIN3Type.SelectedIndex = 1
            Else
                ComboBoxIN3Type.SelectedIndex = 0
            End If

            If (wVun(0) And 8) <> 0 Then
                ComboBoxIN4Type.SelectedIndex = 1
            Else
                ComboBoxIN4Type.SelectedIndex = 0
            End If

            ' Called after the four input-type combos are set and before any scale value is
            ' loaded, so the scale controls receive their values only after this call. Assigning a
            ' NumericUpDown value outside its Minimum/Maximum throws, and the Catch turns that
            ' into a read error.
            ImpostaLimitiInizioFineScala()

            ReDim wVun(4)

            pBar2.Value = 40

            wVun = mRtu.Read_Holding_Registers(3, 4)
            If wVun.Length = 0 Then
                rcvModbusError(Nothing) : Return False
            End If

            ' TrackBar.Value throws if the register value is outside the bar's range, which also
            ' ends in rcvModbusError.
            trbarLivelloFiltro1.Value = wVun(0)
            trbarLivelloFiltro2.Value = wVun(1)
            trbarLivelloFiltro3.Value = wVun(2)
            trbarLivelloFiltro4.Value = wVun(3)

            ReDim wVun(4)

            pBar2.Value = 50

            wVun = mRtu.Read_Holding_Registers(7, 4)
            If wVun.Length = 0 Then
                rcvModbusError(Nothing) : Return False
            End If

            ' getint reinterprets each raw 16-bit word as signed before it reaches the
            ' NumericUpDown, so 65535 shows as -1.
            nudFineScala1.Value = getint(wVun(0))
            nudFineScala2.Value = getint(wVun(1))
            nudFineScala3.Value = getint(wVun(2))
            nudFineScala4.Value = getint(wVun(3))

            ReDim wVun(4)

            pBar2.Value = 60

            wVun = mRtu.Read_Holding_Registers(11, 4)
            If wVun.Length = 0 Then
                rcvModbusError(Nothing) : Return False
            End If

            nudInizioScala1.Value = getint(wVun(0))
            nudInizioScala2.Value = getint(wVun(1))
            nudInizioScala3.Value = getint(wVun(2))
            nudInizioScala4.Value = getint(wVun(3))

            ReDim wVun(4)
            pBar2.Value = 70

            wVun = mRtu.Read_Holding_Registers(25, 4)
            If wVun.Length = 0 Then
                rcvModbusError(Nothing) : Return False
            End If

            nudFineScalaIngresso1.Value = getint(wVun(0))
            nudFineScalaIngresso2.Value = getint(wVun(1))
            nudFineScalaIngresso3.Value = getint(wVun(2))
            nudFineScalaIngresso4.Value = getint(wVun(3))

            ReDim wVun(4)

            pBar2.Value = 80

            wVun = mRtu.Read_Holding_Registers(29, 4)
            If wVun.Length = 0 Then
                rcvModbusError(Nothing) : Return False
            End If

            nudInizioScalaIngresso1.Value = getint(wVun(0))
            nudInizioScalaIngresso2.Value = getint(wVun(1))
            nudInizioScalaIngresso3.Value = getint(wVun(2))
            nudInizioScalaIngresso4.Value = getint(wVun(3))

            mCom.Serial_Close()

            visualizzaMsg(My.Resources.ReadOk)

            pBar2.Value = 100
            Return True

        Catch ex As Exception
            rcvModbusError(ex)
            Return False

        End Try

    End Function

    Private Sub rcvModbusError(ByVal ex As Exception)
        If mCom.Serial_isOpen = True Then
            mCom.Serial_Close()
        End If
        visualizzaMsgErrore(My.Resources.ReadErr, ex)
    End Sub

    ''' <summary>
    ''' When offline and ricercaOffline fails, it returns to the not-connected state, resets the
    ''' parity and baud selections to index 0, and runs Timer2_action once before starting Timer2.
    ''' Nothing is sent in that case. Otherwise it sends with messages on, ignores sendModbus's
    ''' result, and calls nuovaTab whether the send succeeded or not.
    ''' </summary>
    Private Sub btnSendStrum_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSendStrum.Click

        'se offline proviamo a tornare online
        If offline = True Then
            If ricercaOffline() = False Then
                stato = &H1
                txtStato.Text = My.Resources.StNonConnesso
                nuovaTab()

                btnIndietro.Enabled = False
                btnAvanti.Enabled = True

                cmbModbusParity.SelectedIndex = 0
                cmbModbusBaud.SelectedIndex = 0
                Timer2_action()
                Timer2.Start()
                Exit Sub
            Else
            End If
        Else
        End If

        'disabilita bottoni 
        btnChangeCfg.Enabled = False
        btnSendStrum.Enabled = False

        pBar3.Value = 0
        pBar3.Visible = True

        'scrivi a strumento
        sendModbus(pBar3)

        'abilitazione dei bottoni
        btnChangeCfg.Enabled = True
        btnSendStrum.Enabled = True

        pBar3.Value = 0
        pBar3.Visible = False

        nuovaTab()

    End Sub


    ''' <summary>
    ''' Sets stato to &amp;H3 and refreshes the tabs with both navigation buttons enabled.
    ''' </summary>
    Private Sub btnChangeCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeCfg.Click
        stato = &H3

        nuovaTab()

        btnIndietro.Enabled = True
        btnAvanti.Enabled = True

    End Sub

    ''' <summary>
    ''' Sign-extends a 16-bit register word: if bit 15 is set, 65536 is subtracted. For example,
    ''' 65535 becomes -1, 32768 becomes -32768, and 100 stays 100.
    ''' </summary>
    Private Function getint(ByVal val As Integer) As Integer

        If val And &H8000 Then
            getint = val - &H10000
        Else
            getint = val
        End If

    End Function

    ''' <summary>
    ''' Polls the device on each tick. It opens the port and checks the link with checkConnected,
    ''' then reads input types, scaled and ADC measurements, and status words into the display. It
    ''' closes the port at the end.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer4.Tick

        Dim mParity As IO.Ports.Parity
        Dim wv() As Integer
        Dim Strval As String

        Try

            Strval = cmbModbusBaud.Items.Item(cmbModbusBaud.SelectedIndex)
            Strval = Strval.Substring(0, Strval.IndexOf(" "))
            If cmbModbusParity.SelectedIndex = 0 Then
                mParity = Ports.Parity.None
            ElseIf cmbModbusParity.SelectedIndex = 2 Then
                mParity = Ports.Parity.Even
            Else
                mParity = Ports.Parity.Odd
            End If
            mCom.Serial_Open(cmbModbusCom.Items.Item(cmbModbusCom.SelectedIndex), Strval, mParity, 8, IO.Ports.StopBits.One, 300, IO.Ports.Handshake.None)
            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 3
            mRtu.Address = numModbusAddr.Value
            mRtu.Timeout = 1000

            'monitoro i parametri modbus
            If checkConnected(cmbModbusCom.Items.Item(cmbModbusCom.SelectedIndex), Strval, mParity, numModbusAddr.Value) = False Then
                Timer4.Stop()
                visualizzaMsg(My.Resources.CambioParModbus)
                txtStato.Text = My.Resources.StNonConnesso
                stato = &H1
                txtStato.Text = My.Resources.StNonConnesso
                btnAvanti.Enabled = False
                btnIndietro.Enabled = False
                nuovaTab()
            End If


            ReDim wv(-1)
            pBarReading.Value = 0

            ReDim wv(0)

            ' Register 24 uses the same per-channel bit layout as the input-type combos. A set bit
            ' shows the current text, a clear bit the voltage text.
            wv = mRtu.Read_Holding_Registers(24, 1)

            If (wv(0) And 1) <> 0 Then
                tbTipoIng1.Text = My.Resources.Corrente
            Else
                tbTipoIng1.Text = My.Resources.Tensione
            End If

            If (wv(0) And 2) <> 0 Then
                tbTipoIng2.Text = My.Resources.Corrente
            Else
                tbTipoIng2.Text = My.Resources.Tensione
            End If

            If (wv(0) And 4) <> 0 Then
                tbTipoIng3.Text = My.Resources.Corrente
            Else
                tbTipoIng3.Text = My.Resources.Tensione
            End If

            If (wv(0) And 8) <> 0 Then
                tbTipoIng4.Text = My.Resources.Corrente
            Else
                tbTipoIng4.Text = My.Resources.Tensione
            End If

            ReDim wv(4)
            ' Registers 16-19 and 20-23 each hold one word per channel, shown as signed via
            ' getint.
            wv = mRtu.Read_Holding_Registers(16, 4)

            tbMisuraScalata1.Text = getint(wv(0))
            tbMisuraScalata2.Text = getint(wv(1))
            tbMisuraScalata3.Text = getint(wv(2))
            tbMisuraScalata4.Text = getint(wv(3))

            pBarReading.Value = 20

            ReDim wv(4)
            wv = mRtu.Read_Holding_Registers(20, 4)

            tbMisuraADC1.Text = getint(wv(0))
            tbMisuraADC2.Text = getint(wv(1))
            tbMisuraADC3.Text = getint(wv(2))
            tbMisuraADC4.Text = getint(wv(3))

            pBarReading.Value = 40

            ReDim wv(0)

            ' Register 15 carries an overflow/underflow bit pair per channel starting at bit 8.
            ' Channel n uses bit 8 + 2(n - 1) for overflow and the next bit for underflow, so
            ' channel 3 uses &H1000 and &H2000. Bit 3 (&H8) drives the configuration-error LED.
            wv = mRtu.Read_Holding_Registers(15, 1)

            If (wv(0) And &H100) <> 0 Then
                picLedErroreOverflow1.BackgroundImage = My.Resources.led_acceso
            Else
                picLedErroreOverflow1.BackgroundImage = My.Resources.led_spento
            End If

            If (wv(0) And &H200) <> 0 Then
                picLedErroreUnderflow1.BackgroundImage = My.Resources.led_acceso
            Else
                picLedErroreUnderflow1.BackgroundImage = My.Resources.led_spento
            End If

            If (wv(0) And &H400) <> 0 Then
                picLedErroreOverflow2.BackgroundImage = My.Resources.led_acceso
            Else
                picLedErroreOverflow2.BackgroundImage = My.Resources.led_spento
            End If

            If (wv(0) And &H800) <> 0 Then
                picLedErroreUnderflow2.BackgroundImage = My.Resources.led_acceso
            Else
                picLedErroreUnderflow2.BackgroundImage = My.Resources.led_spento
            End If

            If (wv(0) And &H1000) <> 0 Then
                picLedErroreOverflow3.BackgroundImage = My.Resources.led_acceso
            Else
                picLedErroreOverflow3.BackgroundImage = My.Resources.led_spento
            End If

            If (wv(0) And &H2000) <> 0 Then
                picLedErroreUnderflow3.BackgroundImage = My.Resources.led_acceso
            Else
                picLedErroreUnderflow3.BackgroundImage = My.Resources.led_spento
            End If

            If (wv(0) And &H4000) <> 0 Then
                picLedErroreOverflow4.BackgroundImage = My.Resources.led_acceso
            Else
                picLedErroreOverflow4.BackgroundImage = My.Resources.led_spento
            End If

            If (wv(0) And &H8000) <> 0 Then
                picLedErroreUnderflow4.BackgroundImage = My.Resources.led_acceso
            Else
                picLedErroreUnderflow4.BackgroundImage = My.Resources.led_spento
            End If

            If (wv(0) And &H8) <> 0 Then
                picLedErroreConfig.BackgroundImage = My.Resources.led_acceso
            Else
                picLedErroreConfig.BackgroundImage = My.Resources.led_spento
            End If

            pBarReading.Value = 80


            ReDim wv(0)

            ' Bit 8 of register 35 drives the ADC error LED.
            wv = mRtu.Read_Holding_Registers(35, 1)
            If (wv(0) And &H100) <> 0 Then
                picLedErroreADC.BackgroundImage = My.Resources.led_acceso
            Else
                picLedErroreADC.BackgroundImage = My.Resources.led_spento
            End If

            pBarReading.Value = 100


            mCom.Serial_Close()

        Catch ex As Exception


            ' Any exception, including indexing an empty reply, lands here. The port is closed and
            ' nothing is shown, so if the timer is still running the next tick tries again.
            If mCom.Serial_isOpen = True Then
                mCom.Serial_Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Closing proceeds only when the confirmation returns True; any other answer cancels it.
    ''' </summary>
    Private Sub Procedura_guidata_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If visualizzaConfermaMsg(My.Resources.FinePrg) <> True Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Replaces every menu strip item with FileToolStripMenuItem1 alone.
    ''' </summary>
    Public Sub EasySetupInit()
        MenuStrip1.Items.Clear()
        MenuStrip1.Items.AddRange({FileToolStripMenuItem1})
    End Sub

End Class
