' Sostituto di SerialBootloader.exe, il programma di aggiornamento del firmware del produttore
' (non disponibile): una finestra che dice cos'e' e termina quando la si chiude.
Imports System.Drawing
Imports System.Windows.Forms

Module Programma

    Sub Main()
        Application.EnableVisualStyles()
        Dim finestra As New Form With {.Text = "SerialBootloader", .ClientSize = New Size(420, 120), .StartPosition = FormStartPosition.CenterScreen}
        finestra.Controls.Add(New Label With {.Text = "Sostituto del programma di aggiornamento del firmware della centralina: qui non aggiorna nulla. Chiudere la finestra per tornare alla procedura guidata.", .Location = New Point(15, 15), .Size = New Size(390, 90)})
        Application.Run(finestra)
    End Sub

End Module
