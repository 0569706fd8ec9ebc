' Nuovo valore di un contatore o totalizzatore della centralina, con i decimali impostati.
Public Class frmSetContatore
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' There is no write-back: after OK the caller reads numNewVal.Value itself.
    ''' </summary>
    Friend lblValore As Label
    Friend numNewVal As NumericUpDown
    Friend WithEvents btnOk As Button
    Friend WithEvents btnAnnulla As Button

    Public Sub New(ByVal valore As String, ByVal decimali As Integer)
        Me.Text = My.Resources.NuovoValore
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = FormStartPosition.CenterParent
        Me.ClientSize = New Size(300, 110)

        ' With decimali = 2, the NumericUpDown below gets Maximum 4294967295 / 100 = 42949672.95
        ' and Increment 0.01. Minimum stays at the default 0.
        lblValore = New Label With {.Text = My.Resources.NuovoValore, .Location = New Point(15, 18), .AutoSize = True}
        ' Il valore e' scritto in due registri: al piu' 32 bit, diviso per 10^decimali.
        numNewVal = New NumericUpDown With {.Location = New Point(135, 15), .Size = New Size(150, 24), .DecimalPlaces = decimali, .Maximum = CDec(UInt32.MaxValue) / CDec(10 ^ decimali), .Increment = CDec(1 / 10 ^ decimali)}
        Dim attuale As Decimal
        ' Setting a Value outside Minimum..Maximum throws, so the parsed value is clamped first;
        ' "-5" becomes 0. Text that does not parse leaves Value at 0.
        If Decimal.TryParse(valore, attuale) Then numNewVal.Value = Math.Max(numNewVal.Minimum, Math.Min(numNewVal.Maximum, attuale))
        ' Neither button has a handler; only its DialogResult closes the form.
        btnOk = New Button With {.Text = "OK", .Location = New Point(95, 70), .Size = New Size(90, 28), .DialogResult = DialogResult.OK}
        btnAnnulla = New Button With {.Text = My.Resources.Annulla, .Location = New Point(195, 70), .Size = New Size(90, 28), .DialogResult = DialogResult.Cancel}
        Me.Controls.AddRange(New Control() {lblValore, numNewVal, btnOk, btnAnnulla})
        Me.AcceptButton = btnOk
        Me.CancelButton = btnAnnulla
    End Sub

End Class
