''' <summary>
''' Language choice of the Language menu, made in code: the list shows the languages, the current
''' one selected, and OK leaves the chosen culture in cult.
''' </summary>
Public Class frmSelezioneLinguaggio
    Inherits System.Windows.Forms.Form

    Public cult As String

    Private culture() As String = {"en", "it"}
    Friend WithEvents lstLingue As New ListBox
    Friend WithEvents btnOK As New Button
    Friend WithEvents btnCancel As New Button

    Public Sub New(ByVal cult As String)
        Me.cult = cult
        Me.Text = "Language"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterParent
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ClientSize = New Size(230, 150)
        lstLingue.Items.AddRange(New Object() {"English", "Italiano"})
        lstLingue.SetBounds(10, 10, 210, 90)
        lstLingue.SelectedIndex = Math.Max(0, Array.IndexOf(culture, cult))
        btnOK.Text = "OK"
        btnOK.DialogResult = DialogResult.OK
        btnOK.SetBounds(40, 110, 80, 28)
        btnCancel.Text = "Cancel"
        btnCancel.DialogResult = DialogResult.Cancel
        btnCancel.SetBounds(130, 110, 80, 28)
        Me.AcceptButton = btnOK
        Me.CancelButton = btnCancel
        Me.Controls.AddRange(New Control() {lstLingue, btnOK, btnCancel})
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        cult = culture(lstLingue.SelectedIndex)
    End Sub

End Class
