Imports EasyMyALARM
Imports Testi = EasyMyALARM.My.Resources.Resources

' La rubrica della SIM (pagina 33) contro il sostituto della centralina.
Public Class RubricaTest

    ''' <summary>
    ''' Normalises the listing: splits on CRLF, drops empty lines and collapses each run of spaces
    ''' to one, so "1    +393331112222" becomes "1 +393331112222".
    ''' </summary>
    Private Shared Function Elenco(ByVal f As Procedura_guidata) As String()
        Return f.txtContenutoRubrica.Text.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(l) String.Join(" ", l.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))).ToArray()
    End Function

    ''' <summary>
    ''' Fills the number box and presses add; the text is used as typed, empty included.
    ''' </summary>
    Private Shared Sub Aggiungi(ByVal f As Procedura_guidata, ByVal numero As String)
        f.txtNumeroAggiungereRubrica.Text = numero
        f.btnAggiungiRubrica.PerformClick()
    End Sub

    <Fact>
    Sub AggiungeELeggeTuttaLaRubrica()
        Using u As New Unita, r As New Risponditore, f As Procedura_guidata = ProceduraConnessa()
            VaiAllaRubrica(f)
            ' When connected, the extended phonebook group is enabled.
            Assert.True(f.DratefenGroupBoxRubricaEstesa.Enabled)
            Aggiungi(f, "+393331112222")
            Aggiungi(f, "+393334445555")
            Assert.Equal(Testi.rubricaAggiornata, r.Messaggi.Last())
            ' The text is cleared first, so the listing checked below can only come from the read.
            f.txtContenutoRubrica.Text = ""
            f.btnLeggiTuttaRubrica.PerformClick()
            ' Positions start at 1 and follow the order in which the numbers were added.
            Assert.Equal({"1 +393331112222", "2 +393334445555"}, Elenco(f))
        End Using
    End Sub

    <Fact>
    Sub CancellaUnaPosizioneETuttaLaRubrica()
        Using u As New Unita, r As New Risponditore, f As Procedura_guidata = ProceduraConnessa()
            VaiAllaRubrica(f)
            Aggiungi(f, "+393331112222")
            Aggiungi(f, "+393334445555")
            f.numUpDownIndiceRubricaCancellare.Value = 1
            f.btnCancellaRubrica.PerformClick()
            Assert.Equal(Testi.rubricaAggiornata, r.Messaggi.Last())
            f.btnLeggiTuttaRubrica.PerformClick()
            ' Deleting position 1 leaves the other number at position 2; positions are not
            ' renumbered.
            Assert.Equal({"2 +393334445555"}, Elenco(f))

            f.btnCancellaTuttaRubrica.PerformClick()
            Assert.Equal(Testi.RubricaCancellata, r.Messaggi.Last())
            f.btnLeggiTuttaRubrica.PerformClick()
            ' After delete-all, the read lists nothing.
            Assert.Empty(Elenco(f))
        End Using
    End Sub

    <Fact>
    Sub EsportaSuFile()
        ' A GUID name in the temp folder keeps separate runs from sharing the file.
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".mySIM")
        Using u As New Unita, r As New Risponditore, f As Procedura_guidata = ProceduraConnessa()
            VaiAllaRubrica(f)
            Aggiungi(f, "+393331112222")
            Aggiungi(f, "+393334445555")
            r.FileDaScegliere = file
            f.btnEsportaRubrica.PerformClick()
            Assert.Equal(Testi.RubricaExportSuccess, r.Messaggi.Last())
            ' Export writes one bare number per line, without positions.
            Assert.Equal({"+393331112222", "+393334445555"}, IO.File.ReadAllLines(file))
        End Using
    End Sub

    ' L'importazione sostituisce la rubrica: i numeri gia' presenti non restano. Con 250 numeri
    ' la rubrica e' piena e un'altra aggiunta la segnala.
    <Fact>
    Sub ImportaDaFileSostituisceLaRubrica()
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".mySIM")
        ' Numbers +393330000001 to +393330000250: the format 0000000 pads i to seven digits, so 1
        ' gives 0000001.
        IO.File.WriteAllLines(file, Enumerable.Range(1, 250).Select(Function(i) "+39333" & i.ToString("0000000")))
        Using u As New Unita, r As New Risponditore, f As Procedura_guidata = ProceduraConnessa()
            VaiAllaRubrica(f)
            ' This number is present before the import and must not survive it.
            Aggiungi(f, "+390000000000")
            r.FileDaScegliere = file
            f.btnImportaRubrica.PerformClick()
            ' The last two messages must be the import warning followed by the success notice.
            Assert.Equal({Testi.ImportWarn, Testi.RubricaImportSuccess}, r.Messaggi.Skip(r.Messaggi.Count - 2))
            f.btnLeggiTuttaRubrica.PerformClick()
            Assert.Equal(250, Elenco(f).Length)
            Assert.Equal("1 +393330000001", Elenco(f).First())
            Assert.Equal("250 +393330000250", Elenco(f).Last())

            ' A 251st number finds the phonebook full.
            Aggiungi(f, "+390000000000")
            Assert.Equal(Testi.RubricaPiena, r.Messaggi.Last())
        End Using
    End Sub

    <Fact>
    Sub OfflineLaRubricaRestaSpenta()
        Using r As New Risponditore, f As Procedura_guidata = NuovaProcedura()
            f.btnAvanti.PerformClick()
            ' The offline path: page 1, then the offline button, then the phonebook page.
            f.btnOffline.PerformClick()
            VaiAllaRubrica(f)
            Assert.Equal({Testi.noRubricaOffline}, r.Messaggi)
            Assert.False(f.DratefenGroupBoxRubricaEstesa.Enabled)
        End Using
    End Sub

    <Fact>
    Sub SenzaRispostaOgniPulsanteFallisceELasciaIlGruppoUsabile()
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".mySIM")
        Using u As New Unita, r As New Risponditore, f As Procedura_guidata = ProceduraConnessa()
            VaiAllaRubrica(f)
            'un numero vuoto e' rifiutato dalla centralina, che continua a rispondere
            Aggiungi(f, "")
            Assert.Contains(Testi.AccessoRubricaFallito, r.Messaggi)
            Aggiungi(f, "+393331112222")
            f.btnLeggiTuttaRubrica.PerformClick()
            Assert.Equal({"1 +393331112222"}, Elenco(f))
            u.FermaCentralina()
            r.FileDaScegliere = file
            ' Tries every phonebook button in turn, with the controller stopped.
            For Each pulsante As Button In {f.btnLeggiTuttaRubrica, f.btnAggiungiRubrica, f.btnCancellaRubrica, f.btnCancellaTuttaRubrica, f.btnEsportaRubrica, f.btnImportaRubrica}
                r.Messaggi.Clear()
                ' Each export starts with no file at the path.
                If IO.File.Exists(file) AndAlso pulsante Is f.btnEsportaRubrica Then IO.File.Delete(file)
                ' Import gets a readable one-number file, so its failure can only come from the
                ' silent controller.
                If pulsante Is f.btnImportaRubrica Then IO.File.WriteAllLines(file, {"+393331112222"})
                pulsante.PerformClick()
                Assert.True(r.Messaggi.Contains(Testi.AccessoRubricaFallito), pulsante.Name & ": " & String.Join(" | ", r.Messaggi))
                ' A failure must not leave the group disabled.
                Assert.True(f.DratefenGroupBoxRubricaEstesa.Enabled, pulsante.Name)
            Next
        End Using
    End Sub

End Class
