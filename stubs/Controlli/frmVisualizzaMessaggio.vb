' Stand-in for the maker's Controlli library class frmVisualizzaMessaggio (the real library can't be had).
' Modal message centred on the owner: kind 1 OK, kind 2 OK and Cancel.
Public Class frmVisualizzaMessaggio
    Inherits Form

    Public Sub New(kind As Integer, text As String, ownerLocation As Point, ownerSize As Size)
        Me.Text = ""
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        ShowInTaskbar = False
        ClientSize = New Size(420, 200)
        StartPosition = FormStartPosition.Manual
        Location = New Point(ownerLocation.X + (ownerSize.Width - Width) \ 2, ownerLocation.Y + (ownerSize.Height - Height) \ 2)

        Dim lbl As New Label()
        lbl.Name = "lblMessaggio"
        lbl.Text = text
        lbl.AutoSize = False
        lbl.AutoEllipsis = True
        lbl.SetBounds(12, 12, 396, 130)
        Controls.Add(lbl)

        Dim ok As New Button()
        ok.Name = "btnOK"
        ok.Text = "OK"
        ok.DialogResult = DialogResult.OK
        ok.SetBounds(318, 158, 90, 28)
        Controls.Add(ok)
        AcceptButton = ok
        CancelButton = ok

        If kind = 2 Then
            ok.Left = 222
            Dim annulla As New Button()
            annulla.Name = "btnAnnulla"
            annulla.Text = "Annulla"
            annulla.DialogResult = DialogResult.Cancel
            annulla.SetBounds(318, 158, 90, 28)
            Controls.Add(annulla)
            CancelButton = annulla
        End If
    End Sub
End Class
