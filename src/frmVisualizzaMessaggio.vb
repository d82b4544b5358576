''' <summary>
''' A message dialog that shows a text with an icon, caption and Cancel button chosen by a numeric
''' mode, placed centred over a caller-given rectangle; each button sets DialogResult and hides the
''' form.
''' </summary>
Public Class frmVisualizzaMessaggio

    Public Sub New(ByVal mode As Integer, ByVal m As String, ByVal pos As Point, ByVal size As Point)

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere il codice di inizializzazione in questo punto, dopo la chiamata a InitializeComponent().
        Dim x As Integer
        Dim y As Integer

        txtMsg.Text = m
        ' Mode 0 is an error, 1 is information, 2 is a question and the only mode with Cancel
        ' enabled; any other value shows an exclamation.
        If mode = 0 Then
            Me.Text = My.Resources.Resources.Errore
            btnCancel.Enabled = False
            PictureBox1.Image = SystemIcons.Error.ToBitmap
        ElseIf mode = 1 Then
            Me.Text = My.Resources.Resources.Messaggio
            btnCancel.Enabled = False
            PictureBox1.Image = SystemIcons.Information.ToBitmap
        ElseIf mode = 2 Then
            Me.Text = My.Resources.Resources.Messaggio
            btnCancel.Enabled = True
            PictureBox1.Image = SystemIcons.Question.ToBitmap
        Else
            Me.Text = My.Resources.Resources.Messaggio
            btnCancel.Enabled = False
            PictureBox1.Image = SystemIcons.Exclamation.ToBitmap
        End If
        Me.StartPosition = FormStartPosition.Manual
        ' Uses the designer size, so the form must be initialised first; e.g. pos.X 100, size.X
        ' 400, Width 200 gives x = 100 + 200/2 = 200.
        x = pos.X + (size.X - Me.Width) / 2
        y = pos.Y + (size.Y - Me.Height) / 2
        Me.Location = New Point(x, y)
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub

End Class
