Imports EasyMyALARM
Imports Testi = EasyMyALARM.My.Resources.Resources

' Nuova configurazione, salvataggio e caricamento dei file .balarm.
Public Class ConfigurazioneTest

    ''' <summary>
    ''' Goes to page 35, where the save button is, and saves to the path put in FileDaScegliere;
    ''' Nothing there stands for Cancel, as ErroriEAnnullaNeiFile shows.
    ''' </summary>
    Private Shared Sub Salva(ByVal f As Procedura_guidata, ByVal r As Risponditore, ByVal file As String)
        AvantiFinoA(f, 35)
        r.FileDaScegliere = file
        f.btnSaveCfgFile.PerformClick()
    End Sub

    <Fact>
    Sub NuovaConfigurazioneMostraIValoriPredefiniti()
        Using r As New Risponditore, f As Procedura_guidata = ProceduraOffline()
            f.btnNuovaCfg.PerformClick()
            ' A new configuration opens on page 10 with no message.
            Assert.Equal(10, PaginaMostrata(f))
            Assert.Empty(r.Messaggi)
            Assert.Equal(0, f.ComboBoxTipoSIM.SelectedIndex)
            Assert.Equal(1, f.ComboBoxCreditMode.SelectedIndex)
            Assert.Equal(60, f.NumericUpDownTimerMinuti1.Value)
            ' The defaults include the first SIM type, credit mode 1, a 60-minute timer and this
            ' service centre number.
            Assert.Equal("+393492000200", f.TextBoxNRCentroServizi.Text)

            ' Salvata subito, la configurazione e' il file predefinito.
            Dim file As String = NuovoFile(".balarm")
            Salva(f, r, file)
            ' Line-by-line equality: saving untouched defaults reproduces default_ini_avanzata
            ' exactly, key order included.
            Assert.Equal(IO.File.ReadAllLines(Procedura_guidata.default_ini_avanzata), IO.File.ReadAllLines(file))

            ' La nazione della SIM da' il prefisso internazionale.
            f.ComboBoxNazioneSim.SelectedItem = "Taiwan"
            ' Choosing the SIM's country fills in its international prefix.
            Assert.Equal("+886", f.TextBoxCodiceInternazionale.Text)
        End Using
    End Sub

    <Fact>
    Sub SalvaNuovaConfigurazioneECaricaRiportaOgniImpostazione()
        Dim file As String = NuovoFile(".balarm")
        ' A second file for re-saving the loaded configuration; it is compared with the first at
        ' the end.
        Dim ancora As String = NuovoFile(".balarm")
        Using r As New Risponditore, f As Procedura_guidata = ProceduraOffline()
            f.btnNuovaCfg.PerformClick()
            f.ComboBoxTipoSIM.SelectedIndex = 1
            f.TextBoxNUMIN1.Text = "+393331112222"
            f.TextBoxLabelOpen.Text = "APERTO"
            f.ComboBoxAlarmEnableIN1R.SelectedIndex = 1
            f.NumericUpDownDelayIN2.Value = 7
            f.CheckBoxEseguiAzioneIN1R.Checked = True
            f.ComboBoxAbilitaTimer1.SelectedIndex = 1
            f.NumericUpDownTimerMinuti1.Value = 15
            f.CheckBoxLunTimer1.Checked = True
            Salva(f, r, file)

            ' A new configuration resets the SIM type to 0, so the 1 seen after loading can only
            ' come from the file.
            f.btnNuovaCfg.PerformClick()
            Assert.Equal(0, f.ComboBoxTipoSIM.SelectedIndex)
            f.btnModCfg.PerformClick()
            r.FileDaScegliere = file
            f.btnLoadFile.PerformClick()
            Assert.Equal(7, PaginaMostrata(f))
            Assert.Equal(1, f.ComboBoxTipoSIM.SelectedIndex)
            Assert.Equal("+393331112222", f.TextBoxNUMIN1.Text)
            Assert.Equal("APERTO", f.TextBoxLabelOpen.Text)
            Assert.Equal(1, f.ComboBoxAlarmEnableIN1R.SelectedIndex)
            Assert.Equal(7, f.NumericUpDownDelayIN2.Value)
            Assert.True(f.CheckBoxEseguiAzioneIN1R.Checked)
            Assert.Equal(1, f.ComboBoxAbilitaTimer1.SelectedIndex)
            Assert.Equal(15, f.NumericUpDownTimerMinuti1.Value)
            Assert.True(f.CheckBoxLunTimer1.Checked)

            ' Ogni chiave torna: salvata di nuovo, la configurazione caricata da' lo stesso file.
            f.btnChangeCfg.PerformClick()
            Salva(f, r, ancora)
            ' Identical lines in both files mean every key written is read back into its control
            ' and written again unchanged.
            Assert.Equal(IO.File.ReadAllLines(file), IO.File.ReadAllLines(ancora))
            Assert.Empty(r.Messaggi)
        End Using
    End Sub

    <Fact>
    Sub ErroriEAnnullaNeiFile()
        Using r As New Risponditore, f As Procedura_guidata = ProceduraOffline()
            ' File predefinito illeggibile.
            Procedura_guidata.default_ini_avanzata = NuovoFile(".balarm")
            f.btnNuovaCfg.PerformClick()
            Assert.Equal(Testi.ErrLoadFileDef, r.Messaggi.First())

            ' File che non si puo' scrivere.
            r.Messaggi.Clear()
            ' A file directly under /proc cannot be created, so the save must report ErrSaveFile.
            Salva(f, r, "/proc/" & IO.Path.GetFileName(NuovoFile(".balarm")))
            Assert.Equal(Testi.ErrSaveFile, r.Messaggi.First())

            ' Annulla: nulla cambia.
            r.Messaggi.Clear()
            ' Nothing answers the dialog with Cancel: the page stays 35 and no message is
            ' recorded.
            r.FileDaScegliere = Nothing
            f.btnSaveCfgFile.PerformClick()
            Assert.Equal(35, PaginaMostrata(f))
            f.ButtonTornaMenuCfg.PerformClick()
            f.btnModCfg.PerformClick()
            ' FileDaScegliere is still Nothing, so Load is cancelled too and the form stays on
            ' page 6.
            f.btnLoadFile.PerformClick()
            Assert.Equal(6, PaginaMostrata(f))
            Assert.Empty(r.Messaggi)

            ' File che non si puo' leggere come configurazione.
            Dim file As String = NuovoFile(".balarm")
            ' A non-numeric DelayIN1 makes the whole load fail, which leaves the form on page 6.
            IO.File.WriteAllLines(file, {"[MAIN]", "DelayIN1=abc"})
            r.FileDaScegliere = file
            f.btnLoadFile.PerformClick()
            Assert.Equal(6, PaginaMostrata(f))
            Assert.Equal(Testi.ErrLoadFile, r.Messaggi.First())

            ' File senza alcune chiavi (di una versione precedente): si carica, le altre restano.
            r.Messaggi.Clear()
            IO.File.WriteAllLines(file, {"[MAIN]", "DelayIN2=7"})
            f.btnLoadFile.PerformClick()
            Assert.Equal(7, PaginaMostrata(f))
            Assert.Empty(r.Messaggi)
            ' The test expects the DelayIN2 key to show in NumericUpDownDelayIN1R.
            Assert.Equal(7, f.NumericUpDownDelayIN1R.Value)
        End Using
    End Sub

End Class
