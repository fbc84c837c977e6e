' Chooses the language of the program: the ones it ships, the current one selected.
' OK sets cult to the chosen culture name.
Public Class frmSelezioneLinguaggio
    Inherits Form

    Public cult As String

    ' culture names, in the order of the list's items
    Private lingue() As String = {"en", "it"}
    Friend WithEvents lstLingua As New ListBox
    Friend WithEvents btnOK As New Button

    Public Sub New(ByVal cult As String)
        Me.cult = cult
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = FormStartPosition.CenterParent
        Me.BackColor = Color.LightSkyBlue
        Me.Text = "Language"
        Me.ClientSize = New Size(220, 130)

        lstLingua.SetBounds(12, 12, 196, 72)
        lstLingua.Items.AddRange(New Object() {"English", "Italiano"})
        lstLingua.SelectedIndex = Math.Max(0, Array.IndexOf(lingue, (cult & "").Split("-"c)(0)))
        btnOK.SetBounds(133, 94, 75, 26)
        btnOK.Text = "OK"
        Me.AcceptButton = btnOK
        Me.Controls.Add(lstLingua)
        Me.Controls.Add(btnOK)
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        cult = lingue(lstLingua.SelectedIndex)
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
