Imports EasyMyALARM
Imports System.Globalization
Imports System.Threading

' La lingua scelta dal menu Lingua resta nelle impostazioni e vale dall'avvio successivo.
Public Class LinguaTest

    ''' <summary>
    ''' Picks the language through the menu of a throwaway form: r.Lingua is the choice the menu
    ''' receives, and the form is disposed at once.
    ''' </summary>
    Private Shared Sub ScegliLingua(ByVal r As Risponditore, ByVal lingua As String)
        Using f As Procedura_guidata = NuovaProcedura()
            r.Lingua = lingua
            f.LinguaToolStripMenuItem1.PerformClick()
        End Using
    End Sub

    <Fact>
    Sub LaLinguaSceltaValeAlProssimoAvvio()
        ' The thread cultures are saved here and put back in Finally, so a language set by the
        ' test does not leak into later tests.
        Dim cultura As CultureInfo = Thread.CurrentThread.CurrentCulture
        Dim culturaUI As CultureInfo = Thread.CurrentThread.CurrentUICulture
        Try
            Using r As New Risponditore
                ScegliLingua(r, "en")
                Assert.Equal("The new language will be applied the next time the program starts.", r.Messaggi.Last())
                ' Only a form created after the choice is expected in the new language, with cult
                ' holding its code.
                Using f As Procedura_guidata = NuovaProcedura()
                    Assert.Equal("Next >", f.btnAvanti.Text)
                    Assert.Equal("Not connected", f.txtStato.Text)
                    Assert.Equal("Disabled", f.ComboBoxAbilitaNUMIN2.Items(0))
                    Assert.Equal("en", Campo(f, "cult"))
                End Using

                ' Switching back to Italian checks that the choice is not stuck on the first one.
                ScegliLingua(r, "it")
                Using f As Procedura_guidata = NuovaProcedura()
                    Assert.Equal("Avanti >", f.btnAvanti.Text)
                    Assert.Equal("Non connesso", f.txtStato.Text)
                    Assert.Equal("it", Campo(f, "cult"))
                End Using
            End Using
        Finally
            Thread.CurrentThread.CurrentCulture = cultura
            Thread.CurrentThread.CurrentUICulture = culturaUI
        End Try
    End Sub

End Class
