' Reads and writes device register values and drives the load-from-device step of the wizard. Each
' 32-bit value spans two 16-bit registers with the high word first: getFloat and getUnsignedLong
' combine such a pair, and setFloat splits a Single back into a pair. btnLoadStrum_Click runs
' receiveModbus and sets stato before calling nuovaTab to pick the next tab. sendModbusError
' closes an open serial port before an optional message.
Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns 0 for an empty array; otherwise ind+1 must be in range. Example: &amp;H3F80 at ind
    ''' and 0 at ind+1 give bytes {0,0,&amp;H80,&amp;H3F}, which is 1.0 with little-endian
    ''' BitConverter.
    ''' </summary>
    Private Function getFloat( ByRef reply() As Integer , ByVal ind As Integer) As Single
        Dim tmp(3) As Byte
        If reply.Length = 0 Then Return 0


        tmp(1) = reply(ind + 1) \ 256
        tmp(0) = reply(ind + 1) Mod 256
        tmp(3) = reply(ind) \ 256
        tmp(2) = reply(ind) Mod 256

        Return BitConverter.ToSingle(tmp, 0)
    End Function

    Private Sub setFloat(ByRef reply() As Integer, ByVal ind As Integer, ByVal s As Single)
        Dim tmp() As Byte
        tmp = BitConverter.GetBytes(s)

        ' Inverse of getFloat: the low word goes to ind+1 and the high word to ind.
        reply(ind + 1) = tmp(1) * 256 + tmp(0)
        reply(ind) = tmp(3) * 256 + tmp(2)
    End Sub

    Private Sub sendModbusError(ByRef ex As Exception, ByVal sh As Boolean)
        If mCom.Serial_isOpen() Then mCom.Serial_Close()

        If sh Then
            visualizzaMsgErrore(My.Resources.SendErr, ex)
        End If
    End Sub

  
    Private Sub btnLoadStrum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadStrum.Click
        ' Both load buttons stay disabled while receiveModbus runs, so a second load cannot start.
        btnLoadFile.Enabled = False
        btnLoadStrum.Enabled = False

        pBar2.Value = 0
        pBar2.Visible = True

        If receiveModbus() Then

            ' The stato value is set before nuovaTab so it chooses the tab: 7 on success, 1 on
            ' failure.
            stato = 7
            nuovaTab()

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = False
        Else

            stato = 1

            txtStato.Text = My.Resources.StNonConnesso

            nuovaTab()

            btnIndietro2.Enabled = True
            btnAvanti.Enabled = False
        End If

        btnLoadFile.Enabled = True
        btnLoadStrum.Enabled = True
        pBar2.Value = 0
        pBar2.Visible = False
    End Sub


    Private Function getUnsignedLong(ByRef reply() As Integer, ByVal ind As Integer) As ULong

        ' Uses Long arithmetic so the shift cannot overflow Integer. Example: 1 and 2 give 65538.
        Return CULng(reply(ind) * &H10000L + reply(ind + 1))

    End Function

    Private Sub checkNUMIN_uguali()
        Dim ok As Boolean = True

        ' If any enabled number lacks the international prefix, the country selection falls back
        ' to index 0.
        If ComboBoxAbilitaNUMIN2.SelectedIndex = 1 Then
            If Not TextBoxNUMIN2.Text.StartsWith(TextBoxCodiceInternazionale.Text) Then
                ok = False
            End If
        End If

        If ComboBoxAbilitaNUMIN3.SelectedIndex = 1 Then
            If Not TextBoxNUMIN3.Text.StartsWith(TextBoxCodiceInternazionale.Text) Then
                ok = False
            End If
        End If

        If ComboBoxAbilitaNUMIN4.SelectedIndex = 1 Then
            If Not TextBoxNUMIN4.Text.StartsWith(TextBoxCodiceInternazionale.Text) Then
                ok = False
            End If
        End If

        If ComboBoxAbilitaNUMIN5.SelectedIndex = 1 Then
            If Not TextBoxNUMIN5.Text.StartsWith(TextBoxCodiceInternazionale.Text) Then
                ok = False
            End If
        End If

        If Not ok Then
            ComboBoxNazioneSim.SelectedIndex = 0
        End If

    End Sub

End Class
