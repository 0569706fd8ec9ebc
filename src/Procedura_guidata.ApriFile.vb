Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Stores the selection as "item text,index", e.g. "Rosso,2". With no selection the item lookup
    ''' throws and an empty string is returned.
    ''' </summary>
    Private Function encodeCmb(ByRef c As ComboBox) As String
        Try
            Dim l As String = CStr(c.Items.Item(c.SelectedIndex))
            l = l & "," & String.Format("{0}", c.SelectedIndex)
            Return l
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Selection is restored by index only, from the text after the last comma, so an item
    ''' text may itself hold commas. An empty or unparsable string leaves the selection unchanged.
    ''' </summary>
    Private Sub decodeCmb(ByRef c As ComboBox, s As String)
        Try
            Dim a As String = s.Substring(s.LastIndexOf(",") + 1)
            c.SelectedIndex = CInt(a)
        Catch ex As Exception

        End Try

    End Sub


    Private Sub btnLoadFile_Click(sender As Object, e As EventArgs) Handles btnLoadFile.Click

        Try

            Dim loadFile As New OpenFileDialog
            With loadFile
                .CheckFileExists = True
                .Multiselect = False
                .Title = My.Resources.SelLoadFile
                .InitialDirectory = wkdir
                .Filter = "(*.balarm) | *.balarm"
            End With

            If loadFile.ShowDialog = Windows.Forms.DialogResult.OK Then

                Dim nomeFile As String = loadFile.FileName
                loadCfgByFile(nomeFile)

                ' Reached only if loading did not throw. Otherwise the step stays unchanged and
                ' the error is reported.
                stato = 7
                nuovaTab()

                btnIndietro2.Enabled = True
                btnAvanti.Enabled = False

            End If

        Catch ex As Exception
            visualizzaMsgErrore(My.Resources.ErrLoadFile, ex)
        End Try


    End Sub


End Class
