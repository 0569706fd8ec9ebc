' Scelta della lingua del programma: l'italiano (risorse neutre) e le lingue di cui il programma
' ha le risorse satellite accanto all'eseguibile.
Public Class frmSelezioneLinguaggio
    Inherits System.Windows.Forms.Form

    'lingua scelta (nome della cultura, es. "it", "en")
    Public cult As String

    ''' <summary>
    ''' The items are the NativeName of each entry of lingue, added in the same order, so an item's
    ''' index is also the index of its culture name in lingue.
    ''' </summary>
    Friend WithEvents cmbLingua As ComboBox
    Friend WithEvents btnOk As Button
    Friend WithEvents btnAnnulla As Button
    ''' <summary>
    ''' Entry 0 is always "it". The rest are folder names, in the order Directory.GetDirectories
    ''' returns them.
    ''' </summary>
    Private lingue As New List(Of String)

    ''' <summary>
    ''' The incoming culture is stored first, so after Annulla the caller reads back the same value
    ''' it passed in. Only the OK click overwrites it.
    ''' </summary>
    Public Sub New(ByVal cult As String)
        Me.cult = cult
        Me.Text = My.Resources.SelezionaLingua
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = FormStartPosition.CenterParent
        Me.ClientSize = New Size(300, 100)

        lingue.Add("it")
        ' A subfolder of the executable's folder counts as a language only if it holds
        ' EasyMyALARM.resources.dll. The folder's name is taken as the culture name.
        For Each cartella As String In IO.Directory.GetDirectories(IO.Path.GetDirectoryName(GetType(frmSelezioneLinguaggio).Assembly.Location))
            If IO.File.Exists(IO.Path.Combine(cartella, "EasyMyALARM.resources.dll")) Then lingue.Add(IO.Path.GetFileName(cartella))
        Next

        cmbLingua = New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Location = New Point(15, 15), .Size = New Size(270, 24)}
        For Each l As String In lingue
            cmbLingua.Items.Add(Globalization.CultureInfo.GetCultureInfo(l).NativeName)
        Next
        ' A culture with no matching folder, for example "de", gives IndexOf -1. Math.Max turns
        ' that into 0, so Italian is selected.
        cmbLingua.SelectedIndex = Math.Max(0, lingue.IndexOf(cult))
        btnOk = New Button With {.Text = "OK", .Location = New Point(95, 60), .Size = New Size(90, 28), .DialogResult = DialogResult.OK}
        btnAnnulla = New Button With {.Text = My.Resources.Annulla, .Location = New Point(195, 60), .Size = New Size(90, 28), .DialogResult = DialogResult.Cancel}
        Me.Controls.AddRange(New Control() {cmbLingua, btnOk, btnAnnulla})
        Me.AcceptButton = btnOk
        Me.CancelButton = btnAnnulla
    End Sub

    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOk.Click
        ' The button's DialogResult closes the dialog, but this Click handler still runs before
        ' ShowDialog returns. The caller then sees the chosen culture in cult.
        cult = lingue(cmbLingua.SelectedIndex)
    End Sub

End Class
