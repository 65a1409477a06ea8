' Stand-in for the maker's Controlli library class frmSelezioneLinguaggio (the real library can't be had).
' Picks a culture; OK stores it in cult.
Public Class frmSelezioneLinguaggio
    Inherits Form

    Public cult As String
    Private cmbLingua As New ComboBox()

    Public Sub New(cult As String)
        Me.cult = cult
        Text = "Lingua"
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterParent
        ClientSize = New Size(260, 90)

        cmbLingua.Name = "cmbLingua"
        cmbLingua.DropDownStyle = ComboBoxStyle.DropDownList
        cmbLingua.Items.AddRange(New Object() {"it-IT", "en-US"})
        cmbLingua.SelectedIndex = Math.Max(0, cmbLingua.Items.IndexOf(cult))
        cmbLingua.SetBounds(12, 12, 236, 24)
        Controls.Add(cmbLingua)

        Dim ok As New Button()
        ok.Name = "btnOK"
        ok.Text = "OK"
        ok.DialogResult = DialogResult.OK
        ok.SetBounds(62, 52, 90, 28)
        AddHandler ok.Click, Sub() Me.cult = CStr(cmbLingua.SelectedItem)
        Controls.Add(ok)
        AcceptButton = ok

        Dim annulla As New Button()
        annulla.Name = "btnAnnulla"
        annulla.Text = "Annulla"
        annulla.DialogResult = DialogResult.Cancel
        annulla.SetBounds(158, 52, 90, 28)
        Controls.Add(annulla)
        CancelButton = annulla
    End Sub
End Class
