' Sostituto della libreria SerialBootloader del produttore (non disponibile): immagine di un
' file Intel HEX del firmware, letta e verificata riga per riga.
Imports System.IO
Imports System.Windows.Forms

Namespace Global.SerialBootloader

    Public Class HexImage

        Public Enum FileOpenResult
            ReadSuccess
            ReadError
        End Enum

        'byte del firmware per indirizzo
        Private ReadOnly memoria As New SortedDictionary(Of Long, Byte)
        Private progresso As Integer

        'percentuale del file letta
        Public Function getProgress() As Integer
            Return progresso
        End Function

        Public Function OpenHexFile(ByVal dialogo As OpenFileDialog) As FileOpenResult
            progresso = 0
            memoria.Clear()
            Try
                Dim righe As String() = File.ReadAllLines(dialogo.FileName)
                Dim base As Long = 0
                For n As Integer = 0 To righe.Length - 1
                    Dim riga As String = righe(n).Trim()
                    If riga.Length = 0 Then Continue For
                    If Not riga.StartsWith(":") OrElse riga.Length < 11 Then Return FileOpenResult.ReadError
                    Dim dati(riga.Length \ 2 - 1) As Byte
                    Dim somma As Integer = 0
                    For i As Integer = 0 To dati.Length - 1
                        dati(i) = Convert.ToByte(riga.Substring(1 + i * 2, 2), 16)
                        somma += dati(i)
                    Next
                    If (somma And 255) <> 0 OrElse dati.Length <> dati(0) + 5 Then Return FileOpenResult.ReadError
                    Dim indirizzo As Long = dati(1) * 256 + dati(2)
                    Select Case dati(3)
                        Case 0
                            For i As Integer = 0 To dati(0) - 1
                                memoria(base + indirizzo + i) = dati(4 + i)
                            Next
                        Case 1
                            progresso = 100
                            Return FileOpenResult.ReadSuccess
                        Case 2
                            base = (dati(4) * 256L + dati(5)) * 16
                        Case 4
                            base = (dati(4) * 256L + dati(5)) * 65536
                    End Select
                    progresso = (n + 1) * 100 \ righe.Length
                Next
                'manca il record di fine file
                Return FileOpenResult.ReadError
            Catch ex As Exception
                Return FileOpenResult.ReadError
            End Try
        End Function

    End Class

End Namespace
