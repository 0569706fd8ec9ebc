' Sostituto della libreria SerialModbusRTU del produttore (non disponibile): master Modbus RTU.
' Funzioni 3 (lettura holding register), 6 e 16 (scrittura), con CRC-16 Modbus.
Namespace Global.SerialModbusRTU.Modbus

    Public Class clsModbus

        Private mCom As clsSeriale

        Public nRetry As Integer = 3
        Public Timeout As Integer = 1000
        Public Address As Integer = 1

        Public Sub Modbus_setSerial(ByVal com As clsSeriale)
            mCom = com
        End Sub

        'restituisce i registri letti, vuoto se nessuna risposta valida dopo nRetry tentativi
        Public Function Read_Holding_Registers(ByVal inizio As Integer, ByVal quanti As Integer) As Integer()
            Dim risposta As Byte() = Transazione(New Byte() {3, CByte(inizio \ 256), CByte(inizio And 255), CByte(quanti \ 256), CByte(quanti And 255)}, 5 + quanti * 2)
            If risposta.Length = 0 OrElse risposta(2) <> quanti * 2 Then Return New Integer() {}
            Dim registri(quanti - 1) As Integer
            For i As Integer = 0 To quanti - 1
                registri(i) = risposta(3 + i * 2) * 256 + risposta(4 + i * 2)
            Next
            Return registri
        End Function

        'restituisce la risposta dell'unita', vuota se nessuna
        Public Function Write_Single_Register(ByVal indirizzo As Integer, ByVal valore As Integer) As Byte()
            Return Transazione(New Byte() {6, CByte(indirizzo \ 256), CByte(indirizzo And 255), CByte((valore \ 256) And 255), CByte(valore And 255)}, 8)
        End Function

        Public Function Write_Multiple_Register(ByVal indirizzo As Integer, ByVal quanti As Integer, ByVal valori As Integer()) As Byte()
            Dim pdu(5 + quanti * 2) As Byte
            pdu(0) = 16
            pdu(1) = CByte(indirizzo \ 256)
            pdu(2) = CByte(indirizzo And 255)
            pdu(3) = CByte(quanti \ 256)
            pdu(4) = CByte(quanti And 255)
            pdu(5) = CByte(quanti * 2)
            For i As Integer = 0 To quanti - 1
                pdu(6 + i * 2) = CByte((valori(i) \ 256) And 255)
                pdu(7 + i * 2) = CByte(valori(i) And 255)
            Next
            Return Transazione(pdu, 8)
        End Function

        'invia la richiesta e attende la risposta della lunghezza attesa; riprova fino a nRetry volte
        Private Function Transazione(ByVal pdu As Byte(), ByVal lunghezzaAttesa As Integer) As Byte()
            Dim richiesta(pdu.Length + 2) As Byte
            richiesta(0) = CByte(Address)
            Array.Copy(pdu, 0, richiesta, 1, pdu.Length)
            Dim crc As Integer = CRC16(richiesta, richiesta.Length - 2)
            richiesta(richiesta.Length - 2) = CByte(crc And 255)
            richiesta(richiesta.Length - 1) = CByte(crc \ 256)

            For tentativo As Integer = 1 To Math.Max(nRetry, 1)
                Try
                    If mCom Is Nothing OrElse Not mCom.Serial_Riapri() Then Return New Byte() {}
                    mCom.porta.DiscardInBuffer()
                    mCom.porta.Write(richiesta, 0, richiesta.Length)
                    Dim risposta As Byte() = LeggiRisposta(lunghezzaAttesa)
                    If risposta IsNot Nothing AndAlso risposta(0) = richiesta(0) AndAlso risposta(1) = richiesta(1) Then Return risposta
                Catch ex As Exception
                End Try
            Next
            Return New Byte() {}
        End Function

        'legge fino alla lunghezza attesa (5 byte per una risposta di eccezione) o al timeout
        Private Function LeggiRisposta(ByVal lunghezzaAttesa As Integer) As Byte()
            Dim buffer As New List(Of Byte)
            Dim limite As Date = Now.AddMilliseconds(Timeout)
            While buffer.Count < lunghezzaAttesa AndAlso Now < limite
                If buffer.Count = 5 AndAlso (buffer(1) And &H80) <> 0 Then Exit While
                If mCom.porta.BytesToRead > 0 Then
                    buffer.Add(CByte(mCom.porta.ReadByte()))
                Else
                    Threading.Thread.Sleep(2)
                End If
            End While
            If buffer.Count < 5 OrElse (buffer(1) And &H80) <> 0 Then Return Nothing
            Dim crc As Integer = CRC16(buffer.ToArray(), buffer.Count - 2)
            If buffer(buffer.Count - 2) <> (crc And 255) OrElse buffer(buffer.Count - 1) <> crc \ 256 Then Return Nothing
            Return buffer.ToArray()
        End Function

        Public Shared Function CRC16(ByVal dati As Byte(), ByVal lunghezza As Integer) As Integer
            Dim crc As Integer = &HFFFF
            For i As Integer = 0 To lunghezza - 1
                crc = crc Xor dati(i)
                For b As Integer = 1 To 8
                    If (crc And 1) <> 0 Then
                        crc = (crc >> 1) Xor &HA001
                    Else
                        crc >>= 1
                    End If
                Next
            Next
            Return crc
        End Function

    End Class

End Namespace
