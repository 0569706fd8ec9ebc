Imports SerialModbusRTU.Modbus

' Il master Modbus RTU contro una porta che risponde male: dopo nRetry tentativi il risultato
' e' vuoto.
Public Class ModbusTest

    ' Risponde a ogni richiesta con la risposta data (Nothing: nessuna risposta); restituisce
    ' quante richieste sono arrivate.
    Private Shared Function Prova(ByVal risposta As Byte(), ByVal richiesta As Func(Of clsModbus, Object)) As Integer
        Using u As New Unita(conCentralina:=False)
            Dim richieste As Integer = 0
            Dim estremo As New IO.FileStream(Unita.ESTREMO, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.ReadWrite, 1)
            Dim risponditore As Threading.Tasks.Task = Threading.Tasks.Task.Run(Sub()
                                                                                   Dim b(7) As Byte
                                                                                   While estremo.Read(b, 0, 8) > 0
                                                                                       richieste += 1
                                                                                       If risposta IsNot Nothing Then estremo.Write(risposta, 0, risposta.Length) : estremo.Flush()
                                                                                   End While
                                                                               End Sub)
            Dim com As New clsSeriale
            com.Serial_Open(u.Porta, 38400, IO.Ports.Parity.None, 8, IO.Ports.StopBits.One, 100, IO.Ports.Handshake.None)
            Dim rtu As New clsModbus With {.nRetry = 3, .Timeout = 300, .Address = 1}
            rtu.Modbus_setSerial(com)
            Dim r As Object = richiesta(rtu)
            com.Serial_Close()
            Assert.Empty(r)
            Threading.Thread.Sleep(200)
            estremo.Dispose()
            Return richieste
        End Using
    End Function

    <Fact>
    Sub NessunaRispostaCRCErratoEdEccezioneDannoRisultatoVuoto()
        Dim lettura As Func(Of clsModbus, Object) = Function(m) m.Read_Holding_Registers(0, 1)
        Assert.Equal(3, Prova(Nothing, lettura))
        ' Risposta giusta ma con il CRC sbagliato.
        Assert.Equal(3, Prova(New Byte() {1, 3, 2, 0, 5, &H12, &H34}, lettura))
        ' Eccezione 2 (indirizzo non valido), con il suo CRC.
        Dim eccezione As Byte() = {1, &H86, 2, 0, 0}
        Dim crc As Integer = clsModbus.CRC16(eccezione, 3)
        eccezione(3) = CByte(crc And 255) : eccezione(4) = CByte(crc \ 256)
        Assert.Equal(3, Prova(eccezione, Function(m) m.Write_Single_Register(202, 1)))
    End Sub

End Class
