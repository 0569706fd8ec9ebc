' Sostituto della centralina di allarme GSM (un dispositivo, che qui non c'e'): uno slave Modbus
' RTU (indirizzo 1) sull'estremo "centralina" di una coppia di pseudo-terminali. Risponde alle
' funzioni 3, 6 e 16 su un banco di holding register, cosi' cio' che il programma scrive si
' rilegge, ed esegue i comandi scritti nel registro 202. Stampa una riga per ogni richiesta.
' Uso: Centralina.exe <percorso della porta> [build del firmware]
Imports System.IO
Imports SerialModbusRTU.Modbus

Module Centralina

    Private registri(65535) As Integer
    Private orologioBase As Long          'secondi dal 2000-01-01 quando il PC segna orologioRif (all'accensione 0)
    Private orologioRif As Date = Now
    Private rubrica(249)() As Integer     'rubrica della SIM: 250 posizioni, ogni numero nei 9 registri 215-223

    Sub Main(ByVal args As String())
        ' configurazione iniziale (registri.txt accanto all'eseguibile), poi i valori di stato
        For Each riga As String In IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "registri.txt"))
            If riga.Trim() <> "" AndAlso Not riga.StartsWith("#") Then registri(CInt(riga.Split(" "c)(0))) = CInt(riga.Split(" "c)(1))
        Next
        registri(0) = 121 * 256 + 1
        registri(1) = 2
        registri(2) = If(args.Length > 1, CInt(args(1)), 1010)
        registri(&HC4) = 1            'IN1 chiuso
        registri(&HC5) = 0            'OUT1 aperta
        registri(&HC6) = 0 : registri(&HC7) = 12345     'contatore 1
        registri(&HC8) = 1 : registri(&HC9) = 5000      'totalizzatore 1
        registri(&HCB) = 1234         'password
        registri(&HCC) = 5            'segnale GSM, 0..7
        registri(193) = &H4           'LED: registrata sulla rete GSM
        registri(&HD0) = &H200        '2 decimali
        registri(&HD2) = 1            'moltiplicatore

        Dim porta As New FileStream(args(0), FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
        Console.WriteLine("centralina in ascolto su {0}", args(0))
        Dim buffer As New List(Of Byte)
        Dim b(255) As Byte
        While True
            Dim n As Integer = porta.Read(b, 0, b.Length)
            If n <= 0 Then Exit While
            For i As Integer = 0 To n - 1
                buffer.Add(b(i))
            Next
            Dim risposta As Byte() = Nothing
            While EstraiRichiesta(buffer, risposta)
                If risposta IsNot Nothing Then
                    porta.Write(risposta, 0, risposta.Length)
                    porta.Flush()
                End If
            End While
        End While
    End Sub

    'estrae una richiesta completa dal buffer; False se serve attendere altri byte
    Private Function EstraiRichiesta(ByVal buffer As List(Of Byte), ByRef risposta As Byte()) As Boolean
        risposta = Nothing
        If buffer.Count < 8 Then Return False
        Dim lunghezza As Integer = 8
        If buffer(1) = 16 Then
            If buffer.Count < 7 Then Return False
            lunghezza = 9 + buffer(6)
            If buffer.Count < lunghezza Then Return False
        End If
        Dim richiesta As Byte() = buffer.GetRange(0, lunghezza).ToArray()
        Dim crc As Integer = clsModbus.CRC16(richiesta, lunghezza - 2)
        If richiesta(lunghezza - 2) <> (crc And 255) OrElse richiesta(lunghezza - 1) <> crc \ 256 OrElse richiesta(0) <> 1 Then
            'non e' una richiesta per noi: si scarta un byte e si riallinea
            buffer.RemoveAt(0)
            Return True
        End If
        buffer.RemoveRange(0, lunghezza)
        risposta = Servi(richiesta)
        Return True
    End Function

    Private Function Servi(ByVal r As Byte()) As Byte()
        Dim indirizzo As Integer = r(2) * 256 + r(3)
        Dim valore As Integer = r(4) * 256 + r(5)
        Dim pdu As New List(Of Byte) From {r(0), r(1)}
        Select Case r(1)
            Case 3
                Console.WriteLine("lettura di {0} registri da {1}", valore, indirizzo)
                If valore < 1 OrElse valore > 125 OrElse indirizzo + valore > 65536 Then Return Eccezione(r, 3)
                AggiornaOrologio()
                pdu.Add(CByte(valore * 2))
                For i As Integer = indirizzo To indirizzo + valore - 1
                    pdu.Add(CByte(registri(i) \ 256))
                    pdu.Add(CByte(registri(i) And 255))
                Next
            Case 6
                Console.WriteLine("scrittura del registro {0} = {1}", indirizzo, valore)
                registri(indirizzo) = valore
                If indirizzo = 202 Then Comando(valore)
                pdu.AddRange(New Byte() {r(2), r(3), r(4), r(5)})
            Case 16
                Console.WriteLine("scrittura di {0} registri da {1}", valore, indirizzo)
                If indirizzo + valore > 65536 Then Return Eccezione(r, 2)
                For i As Integer = 0 To valore - 1
                    registri(indirizzo + i) = r(7 + i * 2) * 256 + r(8 + i * 2)
                Next
                pdu.AddRange(New Byte() {r(2), r(3), r(4), r(5)})
            Case Else
                Console.WriteLine("funzione {0} non gestita", r(1))
                Return Eccezione(r, 1)
        End Select
        Return ConCRC(pdu)
    End Function

    Private Function Eccezione(ByVal r As Byte(), ByVal codice As Byte) As Byte()
        Return ConCRC(New List(Of Byte) From {r(0), CByte(r(1) Or &H80), codice})
    End Function

    Private Function ConCRC(ByVal pdu As List(Of Byte)) As Byte()
        Dim crc As Integer = clsModbus.CRC16(pdu.ToArray(), pdu.Count)
        pdu.Add(CByte(crc And 255))
        pdu.Add(CByte(crc \ 256))
        Return pdu.ToArray()
    End Function

    'comandi scritti nel registro 202
    Private Sub Comando(ByVal codice As Integer)
        Select Case codice
            Case 256    'apre OUT1
                registri(&HC5) = registri(&HC5) And Not 1
            Case 272    'chiude OUT1
                registri(&HC5) = registri(&HC5) Or 1
            Case &HFF10 'imposta l'orologio dai registri 0x91-0x92
                orologioBase = registri(&H91) * 65536L + registri(&H92)
                orologioRif = Now
            Case 65364  'imposta il contatore 1 dai registri 116-117
                registri(&HC6) = registri(116)
                registri(&HC7) = registri(117)
            Case 65368  'imposta il totalizzatore 1 dai registri 118-119
                registri(&HC8) = registri(118)
                registri(&HC9) = registri(119)
            Case &HFF04, &HFF02
                'fine dell'invio della configurazione: accettato
            Case 65328  'legge in 215-223 la posizione scritta in 213
                If FuoriRubrica(registri(213)) Then
                    registri(213) = &H1000  'posizione inesistente: ne' eseguito ne' rubrica piena
                Else
                    Dim numero As Integer() = rubrica(registri(213) - 1)
                    For i As Integer = 0 To 8
                        registri(215 + i) = If(numero Is Nothing, 0, numero(i))
                    Next
                    registri(213) = &H8000
                End If
            Case 65329  'memorizza il numero di 215-223; con lunghezza 0 cancella la posizione del byte basso
                If registri(215) \ 256 = 0 AndAlso FuoriRubrica(registri(215) And 255) Then
                    registri(213) = &H1000
                ElseIf registri(215) \ 256 = 0 Then
                    rubrica((registri(215) And 255) - 1) = Nothing
                    registri(213) = &H8000
                ElseIf Array.IndexOf(rubrica, Nothing) < 0 Then
                    registri(213) = &H4000
                Else
                    Dim numero(8) As Integer
                    Array.Copy(registri, 215, numero, 0, 9)
                    rubrica(Array.IndexOf(rubrica, Nothing)) = numero
                    registri(213) = &H8000
                End If
            Case 65332  'cancella la rubrica
                Array.Clear(rubrica, 0, rubrica.Length)
                registri(213) = &H8000
            Case Else
                Console.WriteLine("comando {0} non gestito", codice)
                Return
        End Select
        'in 214 (byte alto) le posizioni fino all'ultima occupata
        Dim ultima As Integer = 250
        While ultima > 0 AndAlso rubrica(ultima - 1) Is Nothing
            ultima -= 1
        End While
        registri(214) = ultima * 256
        Console.WriteLine("comando {0} eseguito", codice)
    End Sub

    Private Function FuoriRubrica(ByVal posizione As Integer) As Boolean
        Return posizione < 1 OrElse posizione > rubrica.Length
    End Function

    Private Sub AggiornaOrologio()
        Dim secondi As Long = orologioBase + CLng((Now - orologioRif).TotalSeconds)
        registri(&H93) = CInt((secondi \ 65536) And &HFFFF)
        registri(&H94) = CInt(secondi And &HFFFF)
    End Sub

End Module
