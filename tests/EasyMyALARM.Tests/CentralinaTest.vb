Imports EasyMyALARM
Imports Testi = EasyMyALARM.My.Resources.Resources

' I lavori che parlano con la centralina, contro il suo sostituto.
Public Class CentralinaTest

    <Fact>
    Sub RicercaAutomaticaTrovaLaCentralina()
        Using u As New Unita, r As New Risponditore
            Using f As Procedura_guidata = ProceduraConnessa()
                ' A successful search lands on page 3; a failed one stays on page 1, as
                ' RicercaAutomaticaSenzaCentralina checks.
                Assert.Equal(3, PaginaMostrata(f))
                ' The connected text is expected to be followed by 1010 with the default Unita.
                Assert.Equal(Testi.StConnesso & "1010", f.txtStato.Text)
                ' Exactly one message is expected: the found notice, with no upgrade advice.
                Assert.Equal({Testi.TrovatoZ}, r.Messaggi)
                ' The Modbus port combo must end on the port the unit answered on.
                Assert.Equal(u.Porta, f.cmbModbusCom.SelectedItem)
            End Using
        End Using
    End Sub

    <Fact>
    Sub RicercaAutomaticaConsigliaAggiornamentoSottoLaBuild1004()
        Using u As New Unita(1003), r As New Risponditore
            Using f As Procedura_guidata = ProceduraConnessa()
                ' A unit below build 1004 still connects (page 3), but the only message is the
                ' upgrade advice, in place of the found notice.
                Assert.Equal(3, PaginaMostrata(f))
                Assert.Equal({Testi.BetterUpgrade}, r.Messaggi)
            End Using
        End Using
    End Sub

    <Fact>
    Sub RicercaAutomaticaSenzaCentralina()
        Using r As New Risponditore
            Using f As Procedura_guidata = ProceduraConnessa()
                ' With no Unita nothing answers: the form stays on page 1, shows the not-found
                ' message once and shows the not-connected status.
                Assert.Equal(1, PaginaMostrata(f))
                Assert.Equal({Testi.NonTrovatoZ}, r.Messaggi)
                Assert.Equal(Testi.StNonConnesso, f.txtStato.Text)
            End Using
        End Using
    End Sub

    <Fact>
    Sub CaricaModificaInviaERileggeLaConfigurazione()
        Using u As New Unita, r As New Risponditore
            ' Pesatura attiva, 2 decimali, peso dell'impulso 0,25.
            u.Registri(208, 3, {&H8200, 0, 25})
            Using f As Procedura_guidata = ProceduraConnessa()
                f.btnModCfg.PerformClick()
                f.btnLoadStrum.PerformClick()
                ' Load from the controller should reach page 7; the collected messages go into the
                ' failure text to show why it did not.
                Assert.True(PaginaMostrata(f) = 7, String.Join(" | ", r.Messaggi))
                Assert.Equal(1, f.comboPesatura1.SelectedIndex)
                Assert.Equal(2, f.numUpDownDecimal1.Value)
                ' The third register's 25 is expected to come back as 0.25, alongside the two
                ' decimals.
                Assert.Equal(0.25D, f.NumericUpDownPesoImpulsoCount1.Value)

                f.TextBoxNUMIN1.Text = "+393331234567"
                f.btnSendStrum.PerformClick()
                Assert.Equal(Testi.SendOk, r.Messaggi.Last())
                ' Sending writes the same three registers back unchanged, so these fields
                ' round-trip.
                Assert.Equal({&H8200, 0, 25}, u.Registri(208, 3))

                ' The field is emptied before reloading, so the number seen after Load can only
                ' come from what was sent.
                f.TextBoxNUMIN1.Text = ""
                f.btnIndietro2.PerformClick()
                f.btnLoadStrum.PerformClick()
                Assert.Equal(7, PaginaMostrata(f))
                Assert.Equal("+393331234567", f.TextBoxNUMIN1.Text)
            End Using
        End Using
    End Sub

    <Fact>
    Sub PaginaDiProvaEComandi()
        Using u As New Unita, r As New Risponditore
            Using f As Procedura_guidata = ProceduraConnessa()
                f.btnTestCfg.PerformClick()
                Assert.Equal(8, PaginaMostrata(f))
                ' The values fill in after the page shows, so the test waits for the time field
                ' before checking the rest.
                Assert.True(Attendi(Function() f.txtOraTest.Text <> ""), String.Join(" | ", r.Messaggi))
                Assert.Equal(Testi.IN_Chiuso, f.TextBoxIN1.Text)
                Assert.Equal(Testi.OUT_Aperto, f.TextBoxOUT1.Text)
                ' ToString makes the expected text follow the current culture's decimal separator.
                Assert.Equal((123.45).ToString, f.TextBoxCount1.Text)
                Assert.Equal((705.36).ToString, f.TextBoxTot1.Text)
                Assert.Equal("1234", f.TextBoxPassword.Text)
                Assert.Equal(5, f.ProgressBarSignal.Value)
                Assert.Equal("01/01/2000", f.txtDataTest.Text)

                f.ButtonOpenCloseOUT1.PerformClick()
                Assert.True(Attendi(Function() f.TextBoxOUT1.Text = Testi.OUT_Chiuso))

                ' NuovoValore is the value given when the reset asks for one; the counter is
                ' expected to show it.
                r.NuovoValore = 42.5D
                f.ButtonResetCount1.PerformClick()
                Assert.True(Attendi(Function() f.TextBoxCount1.Text = (42.5).ToString))
                r.NuovoValore = 7D
                ' Button16 does the same reset for the total, shown in TextBoxTot1.
                f.Button16.PerformClick()
                Assert.True(Attendi(Function() f.TextBoxTot1.Text = (7).ToString))

                f.btnSetPcTime.PerformClick()
                Assert.True(Attendi(Function() f.txtDataTest.Text = Now.ToString("dd/MM/yyyy")))

                ' La centralina non risponde piu': ogni pulsante che legge segnala l'errore e la
                ' lettura periodica riprende, che porta con un messaggio alla pagina 1.
                u.FermaCentralina()
                ' With the unit stopped, each of the two reset buttons must record exactly one
                ' read error.
                For Each pulsante As Button In {f.ButtonResetCount1, f.Button16}
                    r.Messaggi.Clear()
                    pulsante.PerformClick()
                    Assert.Equal({Testi.ReadErr}, r.Messaggi)
                Next
                ' Waits for the periodic reading to fall back to page 1.
                Assert.True(Attendi(Function() PaginaMostrata(f) = 1, 20))
                Assert.Contains(Testi.CambioParModbus, r.Messaggi)
            End Using
        End Using
    End Sub

    <Fact>
    Sub InviaDallUltimaPagina()
        Using u As New Unita, r As New Risponditore, f As Procedura_guidata = ProceduraConnessa()
            f.btnNuovaCfg.PerformClick()
            ' SIM dati con la conferma via SMS; incremento del tempo con l'opzione 0 (registro 179).
            f.ComboBoxTipoSIM.SelectedIndex = 0
            f.ComboBoxRingAckDati.SelectedIndex = 0
            f.ComboBoxSmsAckDati.SelectedIndex = 1
            f.ComboBoxTempoIncrementoIN1.SelectedIndex = 0
            AvantiFinoA(f, 35)
            f.Btn_InviaCfg.PerformClick()
            Assert.Equal(Testi.SendOk, r.Messaggi.Last())
            ' The mask &H330 keeps bits 4, 5, 8 and 9 of register 130. 32 + 512 = &H220 expects
            ' bits 5 and 9 set and bits 4 and 8 clear for these SIM and acknowledgement choices.
            Assert.Equal(32 + 512, u.Registri(130, 1)(0) And &H330)
            ' Option 0 of the time increment is expected as 1, 0 in registers 179 and 180.
            Assert.Equal({1, 0}, u.Registri(179, 2))
        End Using
    End Sub

    ' Offline l'invio cerca prima la centralina, poi invia.
    <Fact>
    Sub InvioOfflineCercaPrimaLaCentralina()
        Using u As New Unita, r As New Risponditore, f As Procedura_guidata = ProceduraOffline()
            f.btnModCfg.PerformClick()
            ' Offline, the configuration comes from the default file rather than from the
            ' controller.
            r.FileDaScegliere = Procedura_guidata.default_ini_avanzata
            f.btnLoadFile.PerformClick()
            Assert.Equal(7, PaginaMostrata(f))
            f.btnSendStrum.PerformClick()
            Assert.Equal(Testi.SendOk, r.Messaggi.Last())
            ' The unit's log must show the search's read of 3 registers from address 0, proving
            ' that the send looked for the controller first.
            Assert.Contains("lettura di 3 registri da 0", u.Righe)
        End Using
    End Sub

End Class
