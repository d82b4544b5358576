' Drives a step-by-step wizard form whose current step is the shared field stato, with each step
' shown as one tab page. Load detaches every designer tab page into the tabs array and re-adds
' only the first, so a single page is visible at a time. btnAvanti_Click advances stato along a
' fixed sequence, runs that step's setup routine, sets the Back/Next buttons and then calls
' nuovaTab to show the page. Settings are read and written through clsINI using the section and
' key names below, and closing the form closes the serial port if it is open.
Imports Controlli

Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

#Region "Variabili"

    ''' <summary>
    ''' Section and key names passed to clsINI.INI_LEGGI and INI_SCRIVI; they are shared and
    ''' writable, so every instance sees the same values.
    ''' </summary>
    Public Shared sezGenerale As String = "GENERAL"
    Public Shared sezHelp As String = "HELP-"

    Public Shared keyWkDir As String = "WORKING DIR"
    Public Shared keyLang As String = "LANGUAGE"
    Public Shared keyStart As String = "FIRSTSTART"
    Public Shared keyUpdate As String = "UPDATE"
    Public Shared keyUpdateName As String = "UPDATE-NAME"
    ''' <summary>
    ''' Resolved once, from the folder that holds the running executable.
    ''' </summary>
    Public Shared default_ini As String = System.IO.Path.Combine(System.IO.Path.GetDirectoryName(System.Windows.Forms.Application.ExecutablePath), "default.pdm4ai")

#End Region

    ''' <summary>
    ''' Shows a frmVisualizzaMessaggio in mode 2 and returns True only when it closes with OK; any
    ''' other result, such as Cancel or closing the window, gives False.
    ''' </summary>
    Public Function visualizzaConfermaMsg(ByVal s As String) As Boolean
        Dim postit As New frmVisualizzaMessaggio(2, s, Me.Location, Me.Size)
        If postit.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Sub visualizzaMsg(ByVal s As String)
        Dim postit As New frmVisualizzaMessaggio(1, s, Me.Location, Me.Size)
        postit.ShowDialog()
    End Sub

    ''' <summary>
    ''' The text is shown first; when ex is given, a second dialog then shows ex.ToString, which
    ''' carries the exception type, message and stack trace.
    ''' </summary>
    Public Sub visualizzaMsgErrore(ByVal s As String, ByVal ex As Exception)
        Dim postit As New frmVisualizzaMessaggio(1, s, Me.Location, Me.Size)
        postit.ShowDialog()
        If Not (ex Is Nothing) Then
            postit = New frmVisualizzaMessaggio(1, ex.ToString, Me.Location, Me.Size)
            postit.ShowDialog()
        End If

    End Sub

    Private Sub Procedura_guidata_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Sized before any page is removed, so it holds one slot per designer page.
        ReDim tabs(TabControl1.TabCount - 1)

        Dim i As Integer
        For i = 0 To TabControl1.TabCount - 1
            ' Index 0 is always used because RemoveAt(0) shifts the rest down, so tabs keeps
            ' designer order: with pages A, B, C, tabs becomes A, B, C and the control ends empty.
            tabs(i) = TabControl1.TabPages(0)
            TabControl1.TabPages.RemoveAt(0)
        Next
        Dim ver As Version = System.Reflection.Assembly.GetExecutingAssembly().GetName().Version
        ' Minor and Build are joined with no separator, so version 2.1.5 shows as "VER 2.15".
        Label_versione.Text = String.Format("VER {0}.{1}{2}", ver.Major, ver.Minor, ver.Build)
        stato = 0


        TabControl1.TabPages.Add(tabs(stato))
        TabControl1.TabPages.Item(0).Text = ""


        btnIndietro.Enabled = False
        btnAvanti.Enabled = True
        ButtonHome.Enabled = True

        ' Needs both combo boxes to have at least one item, or setting index 0 throws.
        cmbModbusParity.SelectedIndex = 0
        cmbModbusBaud.SelectedIndex = 0

        txtStato.Text = My.Resources.StNonConnesso
        ' An empty string is returned when the key is missing from inifile.
        wkdir = clsINI.INI_LEGGI(inifile, sezGenerale, keyWkDir, "")

    End Sub

    ''' <summary>
    ''' The language is saved only when the dialog returns OK; b decides whether the restart warning
    ''' follows.
    ''' </summary>
    Private Sub cambiaLingua(ByVal b As Boolean)
        Dim postit As New frmSelezioneLinguaggio(cult)
        If postit.ShowDialog() = Windows.Forms.DialogResult.OK Then
            clsINI.INI_SCRIVI(inifile, sezGenerale, keyLang, postit.cult)
            If b Then
                visualizzaMsg(My.Resources.avvertimentoRestart)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Packs two characters per integer, the second in the high byte: "ABC" is padded to "ABC" plus
    ''' Chr(0), then reply(pos) = 66*256+65 = 16961 and reply(pos+1) = 0*256+67 = 67. reply needs
    ''' room for pos plus half the padded length; an empty s writes nothing.
    ''' </summary>
    Private Sub buildWord(ByRef reply() As Integer, ByVal pos As Integer, ByVal s As String)
        'completo la stringa se la lunghezza è dispari aggiungendo uno 0

        If s.Length Mod 2 <> 0 Then
            s &= Chr(0)
        End If
        For i As Integer = 0 To s.Length / 2 - 1
            reply(pos + i) = Asc(s(2 * i + 1)) * 256 + Asc(s(2 * i))
        Next

    End Sub

    ''' <summary>
    ''' Shifting is done by integer division by a power of two, e.g. Right_Shift(20, 2) = 20 \ 4 =
    ''' 5.
    ''' </summary>
    Private Function Right_Shift(ByVal valore As UInteger, ByVal nr_bit As Integer) As UInteger
        Return valore \ (2 ^ nr_bit)
    End Function

    ''' <summary>
    ''' The product is converted back to UInteger, so a result beyond its range raises
    ''' OverflowException instead of dropping the high bits.
    ''' </summary>
    Private Function Left_Shift(ByVal valore As UInteger, ByVal nr_bit As Integer) As UInteger
        Return valore * (2 ^ nr_bit)
    End Function


    Private Sub Procedura_guidata_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If mCom.Serial_isOpen() Then
            mCom.Serial_Close()
        End If
    End Sub


    ''' <summary>
    ''' Steps do not advance numerically: 0 goes to 1, 3 to 4 to 5 to 13 to 12 to 6, and 11 goes to
    ''' 7 only after a successful connection.
    ''' </summary>
    Private Sub btnAvanti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAvanti.Click
        If stato = 0 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 3 Then
            stato = 4
            stato4()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True

        ElseIf stato = 4 Then
            stato = 5
            stato5()
            btnAvanti.Enabled = True
            btnIndietro.Enabled = True
        ElseIf stato = 5 Then
            stato = 13
            stato13()
            btnAvanti.Enabled = True
            btnIndietro.Enabled = True
        ElseIf stato = 12 Then
            stato = 6
            stato6()
            btnAvanti.Enabled = False
            btnIndietro.Enabled = True
        ElseIf stato = 13 Then
            stato = 12
            stato12()
            btnAvanti.Enabled = True
            btnIndietro.Enabled = True
        ElseIf stato = 11 Then
            ' Online mode is set before the connection attempt.
            setOffline(False)
            Try
                Dim baud As String = cmbModbusBaud.Items(cmbModbusBaud.SelectedIndex)
                ' Keeps the text before the first space, e.g. "9600 baud" gives "9600"; with no
                ' space IndexOf returns -1, Substring throws and the Catch shows the not-connected
                ' message.
                baud = baud.Substring(0, baud.IndexOf(" "))
                ' Both checks use the same port, baud, parity index and address; the step moves to
                ' 7 only when both pass.
                If checkConnected(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), _
                                  baud, _
                                  cmbModbusParity.SelectedIndex, _
                                  numModbusAddr.Value) Then
                    If check_fw_rel(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), _
                                    baud, _
                                    cmbModbusParity.SelectedIndex, _
                                    numModbusAddr.Value) Then

                        Timer2.Stop()

                        stato = 7
                        btnAvanti.Enabled = False
                        btnIndietro.Enabled = True

                        visualizzaMsg(My.Resources.ConnessoaZ + " : " + cmbModbusCom.SelectedItem + " Addr : " + String.Format("{0}", numModbusAddr.Value) + " Baud : " + baud + " Parity : " + cmbModbusParity.SelectedItem)
                        showStatoConnesso()
                    Else
                        ' On a firmware mismatch the wizard stays at step 11 so the user can
                        ' retry.
                        visualizzaMsg(My.Resources.FwError)
                        txtStato.Text = My.Resources.StNonConnesso
                        stato = 11
                        btnAvanti.Enabled = True
                        btnIndietro.Enabled = True
                    End If
                Else
                    visualizzaMsg(My.Resources.NonConnessoaZ)
                    txtStato.Text = My.Resources.StNonConnesso
                    stato = 11
                    btnAvanti.Enabled = True
                    btnIndietro.Enabled = True
                End If
            Catch ex As Exception
                ' stato is not changed here, so it stays at 11.
                visualizzaMsg(My.Resources.NonConnessoaZ)
                txtStato.Text = My.Resources.StNonConnesso
            End Try
        End If

        ' Runs on every click, even when stato did not change.
        nuovaTab()

    End Sub

    ''' <summary>
    ''' Applies the scale limits first, then clamps each of the four start/end pairs so start never
    ''' exceeds end: start 80 with end 50 becomes start 50.
    ''' </summary>
    Private Sub stato4()

        ImpostaLimitiInizioFineScala()

        If Me.nudInizioScala1.Value > Me.nudFineScala1.Value Then
            Me.nudInizioScala1.Value = Me.nudFineScala1.Value
        End If
        If Me.nudFineScala1.Value < Me.nudInizioScala1.Value Then
            Me.nudFineScala1.Value = Me.nudInizioScala1.Value
        End If

        If Me.nudInizioScala2.Value > Me.nudFineScala2.Value Then
            Me.nudInizioScala2.Value = Me.nudFineScala2.Value
        End If
        If Me.nudFineScala2.Value < Me.nudInizioScala2.Value Then
            Me.nudFineScala2.Value = Me.nudInizioScala2.Value
        End If

        If Me.nudInizioScala3.Value > Me.nudFineScala3.Value Then
            Me.nudInizioScala3.Value = Me.nudFineScala3.Value
        End If
        If Me.nudFineScala3.Value < Me.nudInizioScala3.Value Then
            Me.nudFineScala3.Value = Me.nudInizioScala3.Value
        End If

        If Me.nudInizioScala4.Value > Me.nudFineScala4.Value Then
            Me.nudInizioScala4.Value = Me.nudFineScala4.Value
        End If
        If Me.nudFineScala4.Value < Me.nudInizioScala4.Value Then
            Me.nudFineScala4.Value = Me.nudInizioScala4.Value
        End If

    End Sub


End Class
