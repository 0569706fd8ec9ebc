Imports System.Reflection
Imports EasyMyALARM

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Aiuti dei test: la procedura guidata creata come la crea il programma, i suoi campi privati,
' e le risposte alle finestre di messaggio che apre.
Module Aiuto

    Private Const FLAGS As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    Function NuovaProcedura() As Procedura_guidata
        Globali.codiciInternazionali.Clear()
        Dim f As New Procedura_guidata
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Function Campo(ByVal f As Object, ByVal nome As String) As Object
        Return f.GetType().GetField(nome, FLAGS).GetValue(f)
    End Function

    Sub ImpostaCampo(ByVal f As Object, ByVal nome As String, ByVal valore As Object)
        f.GetType().GetField(nome, FLAGS).SetValue(f, valore)
    End Sub

    Function Chiama(ByVal f As Object, ByVal nome As String, ParamArray argomenti As Object()) As Object
        Return f.GetType().GetMethod(nome, FLAGS).Invoke(f, argomenti)
    End Function

    'pagina mostrata dalla procedura: l'indice in tabs() della pagina nel controllo Tab
    Function PaginaMostrata(ByVal f As Procedura_guidata) As Integer
        Dim tabs As TabPage() = Campo(f, "tabs")
        Return Array.IndexOf(tabs, f.Tab.TabPages(0))
    End Function

End Module

' Risponde alle finestre di messaggio aperte durante il test: ne registra i testi e preme OK
' (o Annulla, per le domande, quando Conferma e' False).
Class Risponditore
    Implements IDisposable

    Public ReadOnly Messaggi As New List(Of String)
    Public Conferma As Boolean = True
    Private WithEvents timer As New Timer With {.Interval = 50}

    Public Sub New()
        timer.Start()
    End Sub

    Private Sub timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer.Tick
        For Each finestra As Form In Application.OpenForms.Cast(Of Form).ToList()
            Dim msg As frmVisualizzaMessaggio = TryCast(finestra, frmVisualizzaMessaggio)
            If msg IsNot Nothing AndAlso msg.Visible Then
                Messaggi.Add(msg.txtMessaggio.Text)
                If Conferma OrElse Not msg.Controls.Contains(msg.btnAnnulla) Then
                    msg.btnOk.PerformClick()
                Else
                    msg.btnAnnulla.PerformClick()
                End If
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Stop()
    End Sub

End Class
