' Lettura e scrittura dei file INI (impostazioni del programma e file di configurazione),
' in codice gestito: una sezione "[nome]" seguita da righe "chiave=valore".
Imports System.IO

Public Class clsINI

    'valore della chiave nella sezione; predefinito se il file, la sezione o la chiave mancano
    Public Shared Function INI_LEGGI(ByVal file As String, ByVal sezione As String, ByVal chiave As String, ByVal predefinito As String) As String
        If Not IO.File.Exists(file) Then Return predefinito
        Dim inSezione As Boolean = False
        For Each riga As String In IO.File.ReadAllLines(file)
            Dim r As String = riga.Trim()
            If r.StartsWith("[") AndAlso r.EndsWith("]") Then
                inSezione = String.Equals(r.Substring(1, r.Length - 2).Trim(), sezione, StringComparison.OrdinalIgnoreCase)
            ElseIf inSezione AndAlso r.Contains("=") Then
                If String.Equals(r.Substring(0, r.IndexOf("=")).Trim(), chiave, StringComparison.OrdinalIgnoreCase) Then
                    Return r.Substring(r.IndexOf("=") + 1).Trim()
                End If
            End If
        Next
        Return predefinito
    End Function

    'scrive la chiave nella sezione, creando il file e la sezione se mancano
    Public Shared Sub INI_SCRIVI(ByVal file As String, ByVal sezione As String, ByVal chiave As String, ByVal valore As String)
        Dim righe As New List(Of String)
        If IO.File.Exists(file) Then righe.AddRange(IO.File.ReadAllLines(file))
        Dim nuovaRiga As String = chiave & "=" & valore
        Dim inSezione As Boolean = False
        Dim fineSezione As Integer = -1
        For i As Integer = 0 To righe.Count - 1
            Dim r As String = righe(i).Trim()
            If r.StartsWith("[") AndAlso r.EndsWith("]") Then
                If inSezione Then Exit For
                inSezione = String.Equals(r.Substring(1, r.Length - 2).Trim(), sezione, StringComparison.OrdinalIgnoreCase)
                If inSezione Then fineSezione = i + 1
            ElseIf inSezione Then
                If r.Contains("=") AndAlso String.Equals(r.Substring(0, r.IndexOf("=")).Trim(), chiave, StringComparison.OrdinalIgnoreCase) Then
                    righe(i) = nuovaRiga
                    IO.File.WriteAllLines(file, righe)
                    Return
                End If
                If r.Length > 0 Then fineSezione = i + 1
            End If
        Next
        If fineSezione < 0 Then
            righe.Add("[" & sezione & "]")
            fineSezione = righe.Count
        End If
        righe.Insert(fineSezione, nuovaRiga)
        IO.File.WriteAllLines(file, righe)
    End Sub

End Class
