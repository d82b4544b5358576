Imports System.Globalization
Imports System.IO.Ports
Imports System.Threading

''' <summary>
''' The tests share the process-wide culture, the ini file and serial ports, so they rely on the
''' assembly attribute in Aiuto that turns off parallel test runs.
''' </summary>
Public Class AvvioTests

    <Fact>
    Sub J1_la_finestra_si_apre_sulla_pagina_0()
        Dim f As Procedura_guidata = Avvia()
        Try
            ' Pagina also fails the test unless the page that the state number selects is the one
            ' page the tab control holds.
            Assert.Equal(0, Pagina(f))
            Assert.Equal("VER 1.00", f.Label_versione.Text)
            Assert.Equal("Not connected", f.txtStato.Text)
            Assert.Equal({"File", "Language", "Info"}, f.MenuStrip1.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text).ToArray())
        Finally
            ' Chiudi answers the exit question with OK before disposing, so a failed assertion
            ' still leaves no form open.
            Chiudi(f)
        End Try
    End Sub

    <Fact>
    Sub Ini_legge_il_predefinito_sostituisce_e_aggiunge()
        Dim ini As String = Path.Combine(Path.GetTempPath(), "ezini", "prova.ini")
        ' Removing the whole directory makes the first read meet a missing file, which must give
        ' back the default "d".
        If Directory.Exists(Path.GetDirectoryName(ini)) Then Directory.Delete(Path.GetDirectoryName(ini), True)
        Assert.Equal("d", INI_LEGGI(ini, "A", "K", "d"))
        clsINI.INI_SCRIVI(ini, "A", "K", "1")
        clsINI.INI_SCRIVI(ini, "B", "K", "2")
        clsINI.INI_SCRIVI(ini, "A", "J", "3")
        ' The expected lines show that section and key match without regard to case, the written
        ' key name replaces the old one, a new key goes at the end of its own section and a new
        ' section at the end of the file.
        clsINI.INI_SCRIVI(ini, "a", "k", "4")
        Assert.Equal({"[A]", "k=4", "J=3", "[B]", "K=2"}, File.ReadAllLines(ini))
        Assert.Equal("4", clsINI.INI_LEGGI(ini, "A", "K", "d"))
        Assert.Equal("d", clsINI.INI_LEGGI(ini, "C", "K", "d"))
        ' A key found only under another section still yields the default.
        Assert.Equal("d", clsINI.INI_LEGGI(ini, "B", "J", "d"))
    End Sub

    <Fact>
    Sub J15_la_lingua_scelta_vale_al_prossimo_avvio()
        Dim f As Procedura_guidata = Avvia()
        Try
            ' Starting without the ini file lets the Cancel case prove that nothing is written.
            If File.Exists(f.inifile) Then File.Delete(f.inifile)
            Dim msg As List(Of String) = ConDialoghi(Sub() f.LinguaToolStripMenuItem1.PerformClick(),
                                                     Function(w)
                                                         Dim l As frmSelezioneLinguaggio = TryCast(w, frmSelezioneLinguaggio)
                                                         If l Is Nothing Then Return False
                                                         l.btnCancel.PerformClick()
                                                         Return True
                                                     End Function)
            Assert.Empty(msg)
            Assert.False(File.Exists(f.inifile))
            msg = ConDialoghi(Sub() f.LinguaToolStripMenuItem1.PerformClick(),
                              Function(w)
                                  Dim l As frmSelezioneLinguaggio = TryCast(w, frmSelezioneLinguaggio)
                                  If l Is Nothing Then Return False
                                  ' With no saved language the dialog preselects English.
                                  Assert.Equal("English", l.lstLingue.SelectedItem)
                                  l.lstLingue.SelectedItem = "Italiano"
                                  l.btnOK.PerformClick()
                                  Return True
                              End Function)
            Assert.Equal({"The new language will be used at the next start of the program."}, msg)
            Assert.Equal("it", INI_LEGGI(f.inifile, "GENERAL", "LANGUAGE", ""))
            ' The second form reads the ini when it starts, so its texts come out in Italian.
            Dim g As Procedura_guidata = Avvia()
            Assert.Equal("Non connesso", g.txtStato.Text)
            Assert.Equal("Avanti", g.btnAvanti.Text)
            Chiudi(g)
            File.Delete(f.inifile)
        Finally
            ' The Italian start can leave the thread culture changed; setting both back to English
            ' keeps later tests, which expect English texts, unaffected.
            Thread.CurrentThread.CurrentCulture = CultureInfo.CreateSpecificCulture("en")
            Thread.CurrentThread.CurrentUICulture = CultureInfo.CreateSpecificCulture("en")
            Chiudi(f)
        End Try
    End Sub

    <Fact>
    Sub J19_ogni_tipo_di_messaggio_centrato_sulla_finestra()
        ' Each row is message type, expected caption and whether Cancel is enabled; only type 2
        ' enables it.
        Dim attesi(,) As Object = {{0, "Error", False}, {1, "Message", False}, {2, "Message", True}, {3, "Message", False}}
        For i As Integer = 0 To 3
            Dim m As New frmVisualizzaMessaggio(attesi(i, 0), "testo", New Point(100, 50), New Point(800, 600))
            Assert.Equal(attesi(i, 1), m.Text)
            Assert.Equal(attesi(i, 2), m.btnCancel.Enabled)
            Assert.Equal("testo", m.txtMsg.Text)
            ' The dialog is centred on the given area: for a width of 400, x = 100 + (800 - 400) /
            ' 2 = 300.
            Assert.Equal(New Point(CInt(100 + (800 - m.Width) / 2), CInt(50 + (600 - m.Height) / 2)), m.Location)
            m.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' The frame rules of clsModbus against a line whose other end the test answers by hand:
    ''' the request carries its CRC; a bad CRC or an exception answer is a failure.
    ''' </summary>
    <Fact>
    Sub Modbus_richiesta_con_crc_e_risposte_rifiutate()
        ' Deleting stale links makes the wait loop see only the pair that this socat creates.
        File.Delete("/tmp/ezpair-a")
        File.Delete("/tmp/ezpair-b")
        Dim socat As Process = Process.Start(New ProcessStartInfo("socat", "pty,raw,echo=0,link=/tmp/ezpair-a pty,raw,echo=0,link=/tmp/ezpair-b") With {.UseShellExecute = False})
        Try
            Dim attesa As Stopwatch = Stopwatch.StartNew()
            ' socat creates the links asynchronously, so the test waits up to five seconds for
            ' both.
            Do Until (File.Exists("/tmp/ezpair-a") AndAlso File.Exists("/tmp/ezpair-b")) OrElse attesa.ElapsedMilliseconds > 5000
                Thread.Sleep(50)
            Loop
            Dim ser As New clsSeriale()
            ser.Serial_Open("/tmp/ezpair-a", 9600, Parity.None, 8, StopBits.One, 100, Handshake.None)
            Dim altro As New SerialPort("/tmp/ezpair-b", 9600) With {.ReadTimeout = 2000}
            altro.Open()
            Dim rtu As New clsModbus()
            rtu.Modbus_setSerial(ser)
            rtu.Address = 1
            ' The answers are, in order, a register reply with a zero CRC, an exception reply
            ' (function 0x83, code 2) and a valid reply carrying 0x0701.
            For Each risposta As Byte() In {New Byte() {1, 3, 2, 7, 1, 0, 0}, New Byte() {1, &H83, 2, &HC0, &HF1}, New Byte() {1, 3, 2, 7, 1, &H7B, &HB4}}
                Dim r As Byte() = risposta
                Dim richiesta(7) As Byte
                ' The far end runs on a task because Read_Holding_Registers blocks; it takes
                ' exactly the eight request bytes before writing the answer.
                Dim lato As Tasks.Task = Tasks.Task.Run(Sub()
                                                            For i As Integer = 0 To 7
                                                                richiesta(i) = CByte(altro.ReadByte())
                                                            Next
                                                            altro.Write(r, 0, r.Length)
                                                        End Sub)
                Dim valori() As Integer = rtu.Read_Holding_Registers(0, 1)
                lato.Wait()
                ' Address 1, function 3, start 0, count 1, then the CRC low byte first.
                Assert.Equal(New Byte() {1, 3, 0, 0, 0, 1, &H84, &HA}, richiesta)
                ' Only the valid answer gives a value; a bad CRC or an exception gives an empty
                ' array.
                If r.Length = 7 AndAlso r(5) = &H7B Then Assert.Equal({&H701}, valori) Else Assert.Empty(valori)
            Next
            altro.Close()
            ser.Serial_Close()
        Finally
            ' Killing socat in Finally keeps it from outliving a failed test.
            socat.Kill()
        End Try
    End Sub

End Class
