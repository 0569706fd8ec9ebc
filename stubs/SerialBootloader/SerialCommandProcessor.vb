' Sostituto della libreria SerialBootloader del produttore (non disponibile): invio dei comandi
' del bootloader sulla porta seriale. Una richiesta resta in attesa finche' non arriva una
' risposta o scade il suo tempo (ResponseTimeoutCheck, chiamato da un timer).
Imports System.IO.Ports

Namespace Global.SerialBootloader

    Public Class SerialCommandProcessor

        'cornice dei comandi: STX, comando, ETX
        Private Const STX As Byte = &HF
        Private Const ETX As Byte = &H4
        Private Const CMD_RESET As Byte = &H8
        Private Const TEMPO_RISPOSTA_MS As Integer = 500

        Private immagine As HexImage
        Private porta As SerialPort
        Private inAttesa As Boolean
        Private scadenza As Date

        Public PortName As String

        Public Sub New(ByVal img As HexImage)
            immagine = img
        End Sub

        'apre la porta; se non si apre la lascia chiusa senza errori
        Public Sub PortOpen()
            Try
                If porta IsNot Nothing AndAlso porta.IsOpen Then Return
                porta = New SerialPort(PortName, 115200, Parity.None, 8, StopBits.One)
                porta.Open()
            Catch ex As Exception
                porta = Nothing
            End Try
        End Sub

        Public Sub portClose()
            Try
                If porta IsNot Nothing AndAlso porta.IsOpen Then porta.Close()
            Catch ex As Exception
            End Try
            porta = Nothing
            inAttesa = False
        End Sub

        Public Sub SendResetMCU()
            If porta Is Nothing OrElse Not porta.IsOpen Then Return
            Try
                FinishPriorPendingRequest()
                porta.Write(New Byte() {STX, CMD_RESET, ETX}, 0, 3)
                inAttesa = True
                scadenza = Now.AddMilliseconds(TEMPO_RISPOSTA_MS)
            Catch ex As Exception
                inAttesa = False
            End Try
        End Sub

        'chiude la richiesta in attesa quando arriva una risposta o ne scade il tempo
        Public Sub ResponseTimeoutCheck()
            If Not inAttesa Then Return
            Try
                If porta IsNot Nothing AndAlso porta.IsOpen AndAlso porta.BytesToRead > 0 Then
                    porta.DiscardInBuffer()
                    inAttesa = False
                End If
            Catch ex As Exception
                inAttesa = False
            End Try
            If Now >= scadenza Then inAttesa = False
        End Sub

        'abbandona la richiesta precedente ancora in attesa
        Public Sub FinishPriorPendingRequest()
            inAttesa = False
        End Sub

    End Class

End Namespace
