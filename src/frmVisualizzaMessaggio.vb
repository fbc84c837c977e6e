' The wizard's modal message, centred over the rectangle it is given.
' kind 1: a message with OK; kind 2: a question, DialogResult.OK only for OK.
Public Class frmVisualizzaMessaggio
    Inherits Form

    Friend WithEvents lblMessaggio As New Label
    Friend WithEvents btnOK As New Button
    Friend WithEvents btnAnnulla As New Button

    Public Sub New(ByVal kind As Integer, ByVal s As String, ByVal location As Point, ByVal size As Size)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.BackColor = Color.LightSkyBlue
        Me.Text = Application.ProductName
        Me.ClientSize = New Size(420, 170)
        Me.StartPosition = FormStartPosition.Manual
        ' Width and Height are the outer size that the ClientSize above gives, so ClientSize is
        ' set first; e.g. a rectangle at X 100, 800 wide, with a form 440 wide gives X = 100 + 360
        ' \ 2 = 280.
        Me.Location = New Point(location.X + (size.Width - Me.Width) \ 2, location.Y + (size.Height - Me.Height) \ 2)

        lblMessaggio.SetBounds(12, 12, 396, 110)
        lblMessaggio.Text = s
        lblMessaggio.AutoEllipsis = True
        btnOK.SetBounds(333, 132, 75, 26)
        btnOK.Text = "OK"
        ' A button's DialogResult closes the modal form with that result, so no click handler is
        ' needed.
        btnOK.DialogResult = DialogResult.OK
        Me.AcceptButton = btnOK
        Me.Controls.Add(lblMessaggio)
        Me.Controls.Add(btnOK)

        ' Any kind but 2 shows OK alone.
        If kind = 2 Then
            btnAnnulla.SetBounds(252, 132, 75, 26)
            btnAnnulla.Text = "Cancel"
            btnAnnulla.DialogResult = DialogResult.Cancel
            Me.CancelButton = btnAnnulla
            Me.Controls.Add(btnAnnulla)
        End If
    End Sub

End Class
