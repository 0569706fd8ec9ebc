' Finestra dei messaggi della procedura guidata, centrata sulla finestra principale.
' tipo 1: messaggio con OK; tipo 2: domanda con OK e Annulla (OK restituisce DialogResult.OK).
Public Class frmVisualizzaMessaggio
    Inherits System.Windows.Forms.Form

    Friend txtMessaggio As Label
    Friend WithEvents btnOk As Button
    Friend WithEvents btnAnnulla As Button

    ''' <summary>
    ''' posizione and dimensione are the owner window's bounds, which the dialog is centred on by
    ''' hand, hence the Manual start position.
    ''' </summary>
    Public Sub New(ByVal tipo As Integer, ByVal testo As String, ByVal posizione As Point, ByVal dimensione As Size)
        Me.Text = "EasyMyALARM"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = FormStartPosition.Manual
        Me.ClientSize = New Size(420, 170)
        ' Me.Width is the outer width after ClientSize is set. With an owner at X 100 and width
        ' 800, and a dialog 436 wide, X = 100 + (800 - 436) \ 2 = 282.
        Me.Location = New Point(posizione.X + (dimensione.Width - Me.Width) \ 2, posizione.Y + (dimensione.Height - Me.Height) \ 2)

        txtMessaggio = New Label With {.Text = testo, .Location = New Point(15, 15), .Size = New Size(390, 100), .AutoEllipsis = True}
        btnOk = New Button With {.Text = "OK", .Size = New Size(90, 28), .DialogResult = DialogResult.OK}
        ' Annulla is always created but joins Controls only for tipo 2. Callers can therefore test
        ' Controls.Contains(btnAnnulla).
        btnAnnulla = New Button With {.Text = My.Resources.Annulla, .Size = New Size(90, 28), .DialogResult = DialogResult.Cancel, .Location = New Point(315, 128)}
        Me.Controls.Add(txtMessaggio)
        Me.Controls.Add(btnOk)
        Me.AcceptButton = btnOk
        ' Any tipo other than 2 gets the single-button layout.
        If tipo = 2 Then
            btnOk.Location = New Point(215, 128)
            Me.Controls.Add(btnAnnulla)
            Me.CancelButton = btnAnnulla
        Else
            btnOk.Location = New Point(315, 128)
            ' With only OK shown, Esc also presses OK, so the dialog returns DialogResult.OK
            ' either way.
            Me.CancelButton = btnOk
        End If
    End Sub

End Class
