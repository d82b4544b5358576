Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the wizard as a user does: the form shown, buttons clicked, and every modal window
''' that opens meanwhile read and closed.
''' </summary>
Module Aiuto

    Public Const Porta As String = "/dev/ttyUSB0"

    Function Avvia() As Procedura_guidata
        Dim f As New Procedura_guidata()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Closes the form as File > Exit does, confirming the question.</summary>
    Sub Chiudi(ByVal f As Procedura_guidata)
        ConDialoghi(Sub() f.Close(), Function(w) Premi(w, True))
        f.Dispose()
    End Sub

    Function Campo(ByVal f As Object, ByVal nome As String) As Object
        Return GetType(Procedura_guidata).GetField(nome, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
    End Function

    ''' <summary>The page number shown, checked against the page that the tab control holds.</summary>
    Function Pagina(ByVal f As Procedura_guidata) As Integer
        Dim stato As Integer = CInt(Campo(f, "stato"))
        Assert.Same(DirectCast(Campo(f, "tabs"), TabPage())(stato), f.TabControl1.TabPages(0))
        Return stato
    End Function

    ''' <summary>Pumps the form's messages until cond holds or the seconds run out.</summary>
    Sub Attendi(ByVal cond As Func(Of Boolean), Optional ByVal secondi As Integer = 60)
        Dim orologio As Stopwatch = Stopwatch.StartNew()
        Do Until cond() OrElse orologio.Elapsed.TotalSeconds > secondi
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Page 1's manual connection to the port of the module stand-in; the messages seen.</summary>
    Function Collega(ByVal f As Procedura_guidata, ByVal indirizzo As Integer) As List(Of String)
        f.btnRicercaMan.PerformClick()
        f.cmbModbusCom.SelectedItem = Porta
        f.numModbusAddr.Value = indirizzo
        Return ConDialoghi(Sub() f.btnAvanti.PerformClick())
    End Function

    ''' <summary>Start, connect at address 3, Modify, Read from module: page 9.</summary>
    Function AvviaELeggi() As Procedura_guidata
        Dim f As Procedura_guidata = Avvia()
        f.btnAvanti.PerformClick()
        Collega(f, 3)
        f.btnModCfg.PerformClick()
        Assert.Equal({"Configuration read from the module."}, ConDialoghi(Sub() f.btnLoadStrum.PerformClick()))
        Return f
    End Function

    ''' <summary>The program's own Modbus master on the stand-in's port, for what a test sets or reads there.</summary>
    Sub SulModulo(ByVal azione As Action(Of clsModbus))
        Dim ser As New clsSeriale()
        ser.Serial_Open(Porta, 9600, IO.Ports.Parity.None, 8, IO.Ports.StopBits.One, 100, IO.Ports.Handshake.None)
        Dim rtu As New clsModbus() With {.Address = 3, .nRetry = 3, .Timeout = 500}
        rtu.Modbus_setSerial(ser)
        Try
            azione(rtu)
        Finally
            ser.Serial_Close()
        End Try
    End Sub

    ''' <summary>Every control that a .pdm4ai file holds, as text, in one list.</summary>
    Function Valori(ByVal f As Procedura_guidata) As String()
        Dim v As New List(Of String)
        For Each c As ComboBox In {f.ComboBoxIN1Type, f.ComboBoxIN2Type, f.ComboBoxIN3Type, f.ComboBoxIN4Type, f.cmbMBon, f.ComboBoxNewBaud, f.ComboBoxNewParity, f.ComboBoxDelay, f.ComboBoxSpeed}
            v.Add(c.Name & "=" & c.SelectedIndex)
        Next
        For Each n As NumericUpDown In {f.nudInizioScala1, f.nudInizioScala2, f.nudInizioScala3, f.nudInizioScala4, f.nudFineScala1, f.nudFineScala2, f.nudFineScala3, f.nudFineScala4,
                                        f.nudInizioScalaIngresso1, f.nudInizioScalaIngresso2, f.nudInizioScalaIngresso3, f.nudInizioScalaIngresso4,
                                        f.nudFineScalaIngresso1, f.nudFineScalaIngresso2, f.nudFineScalaIngresso3, f.nudFineScalaIngresso4, f.NumericUpDownModbusNewAddr}
            v.Add(n.Name & "=" & n.Value)
        Next
        For Each t As TrackBar In {f.trbarLivelloFiltro1, f.trbarLivelloFiltro2, f.trbarLivelloFiltro3, f.trbarLivelloFiltro4}
            v.Add(t.Name & "=" & t.Value)
        Next
        Return v.ToArray()
    End Function

    ''' <summary>Whether a light or DIP picture shows the given (on) image.</summary>
    Function Acceso(ByVal p As PictureBox, ByVal immagine As Bitmap) As Boolean
        Return DirectCast(p.BackgroundImage, Bitmap).GetPixel(0, 0) = immagine.GetPixel(0, 0)
    End Function

    ''' <summary>Answers a file dialog: types the file name and presses Open or Save.</summary>
    Function Scegli(ByVal w As Form, ByVal nome As String) As Boolean
        If w.ActiveControl Is Nothing OrElse Not TypeOf w.ActiveControl Is ComboBox Then Return False
        w.ActiveControl.Text = nome
        w.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
        Return True
    End Function

    ''' <summary>Page 8's Load from file, with the file chosen in its dialog; the messages seen.</summary>
    Function Carica(ByVal f As Procedura_guidata, ByVal nome As String) As List(Of String)
        Return ConDialoghi(Sub() f.btnLoadFile.PerformClick(), Function(w) Scegli(w, nome))
    End Function

    ''' <summary>Answers a message dialog with OK (True) or Cancel (False).</summary>
    Function Premi(ByVal w As Form, ByVal ok As Boolean) As Boolean
        Dim m As frmVisualizzaMessaggio = TryCast(w, frmVisualizzaMessaggio)
        If m Is Nothing Then Return False
        If ok Then m.btnOK.PerformClick() Else m.btnCancel.PerformClick()
        Return True
    End Function

    ''' <summary>
    ''' Runs azione; each modal window that opens meanwhile goes to risposta, or, when it does not
    ''' take it, is closed with OK (a window that neither takes yet is offered again). Returns the texts of the message dialogs, in order.
    ''' </summary>
    Function ConDialoghi(ByVal azione As Action, Optional ByVal risposta As Func(Of Form, Boolean) = Nothing) As List(Of String)
        Dim visti As New List(Of String)
        Dim gestiti As New HashSet(Of Form)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each w As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If w.Modal AndAlso w.Visible AndAlso Not gestiti.Contains(w) Then
                                       Dim m As frmVisualizzaMessaggio = TryCast(w, frmVisualizzaMessaggio)
                                       Dim testo As String = If(m Is Nothing, Nothing, m.txtMsg.Text)
                                       If (risposta IsNot Nothing AndAlso risposta(w)) OrElse Premi(w, True) Then
                                           gestiti.Add(w)
                                           If m IsNot Nothing Then visti.Add(testo)
                                       End If
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            azione()
        Finally
            t.Stop()
            t.Dispose()
        End Try
        Return visti
    End Function

End Module
