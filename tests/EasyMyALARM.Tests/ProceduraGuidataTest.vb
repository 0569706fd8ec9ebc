Imports EasyMyALARM

' Avvio e navigazione della procedura guidata.
Public Class ProceduraGuidataTest

    <Fact>
    Sub AvvioAvantiIndietroHomeEChiusura()
        Using r As New Risponditore, f As Procedura_guidata = NuovaProcedura()
            Assert.Equal(0, PaginaMostrata(f))
            ' The version label must read VER followed by two dot-separated numbers.
            Assert.Matches("^VER \d+\.\d+$", f.Label_version.Text)
            Assert.Equal(Global.EasyMyALARM.My.Resources.StNonConnesso, f.txtStato.Text)

            f.btnAvanti.PerformClick()
            Assert.Equal(1, PaginaMostrata(f))
            f.btnIndietro2.PerformClick()
            Assert.Equal(0, PaginaMostrata(f))
            f.btnAvanti.PerformClick()
            f.ButtonHome.PerformClick()
            Assert.Equal(0, PaginaMostrata(f))
            ' After Home, Next is enabled and Back is disabled, as on a fresh start.
            Assert.True(f.btnAvanti.Enabled)
            Assert.False(f.btnIndietro2.Enabled)

            ' Chiudere chiede conferma: Annulla la lascia aperta, OK la chiude.
            r.Conferma = False
            f.Close()
            Assert.True(f.Visible)
            Assert.Equal(1, r.Messaggi.Count)
            r.Conferma = True
            f.Close()
            Assert.True(f.IsDisposed)
        End Using
    End Sub

    <Fact>
    Sub EasySetupInitLasciaSoloIlMenuFile()
        Using f As Procedura_guidata = NuovaProcedura()
            f.EasySetupInit()
            ' It is called twice to show that repeating it still leaves the menu bar with the File
            ' item alone.
            f.EasySetupInit()
            Assert.Equal({f.FileToolStripMenuItem1}, f.MenuStrip1.Items.Cast(Of ToolStripItem)())
        End Using
    End Sub

End Class
