' Sostituto della libreria SerialModbusRTU del produttore (non disponibile): porta seriale.
' Solo i membri chiamati dal programma, sopra System.IO.Ports.SerialPort.
Imports System.IO.Ports

Namespace Global.SerialModbusRTU.Modbus

    Public Class clsSeriale

        Friend porta As SerialPort

        'impostazioni dell'ultima Serial_Open, per riaprire la porta quando serve
        Private ultimoNome As String
        Private ultimoBaud As Integer
        Private ultimaParita As Parity
        Private ultimiBit As Integer
        Private ultimiStop As StopBits
        Private ultimoTimeout As Integer
        Private ultimoHandshake As Handshake

        'elenco delle porte seriali presenti
        Public Function Get_Serial() As String()
            Return SerialPort.GetPortNames()
        End Function

        Public Function Serial_Open(ByVal nome As String, ByVal baud As Integer, ByVal parita As Parity, ByVal bitDati As Integer, ByVal bitStop As StopBits, ByVal timeout As Integer, ByVal handshake As Handshake) As Boolean
            ultimoNome = nome
            ultimoBaud = baud
            ultimaParita = parita
            ultimiBit = bitDati
            ultimiStop = bitStop
            ultimoTimeout = timeout
            ultimoHandshake = handshake
            Serial_Close()
            porta = New SerialPort(nome, baud, parita, bitDati, bitStop)
            porta.Handshake = handshake
            porta.ReadTimeout = timeout
            porta.WriteTimeout = timeout
            porta.Open()
            Return True
        End Function

        'riapre la porta con le impostazioni dell'ultima Serial_Open
        Friend Function Serial_Riapri() As Boolean
            If Serial_isOpen() Then Return True
            If ultimoNome Is Nothing Then Return False
            Try
                Return Serial_Open(ultimoNome, ultimoBaud, ultimaParita, ultimiBit, ultimiStop, ultimoTimeout, ultimoHandshake)
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Sub Serial_Close()
            If porta IsNot Nothing Then
                If porta.IsOpen Then porta.Close()
                porta.Dispose()
                porta = Nothing
            End If
        End Sub

        Public Function Serial_isOpen() As Boolean
            Return porta IsNot Nothing AndAlso porta.IsOpen
        End Function

    End Class

End Namespace
