' Sostituto della libreria Controlli del produttore (non disponibile): il riquadro di gruppo
' usato dalle pagine della procedura guidata. Un semplice GroupBox.
Namespace Global.Controlli

    Public Class DratefenGroupBox
        Inherits System.Windows.Forms.GroupBox
    End Class

End Namespace
