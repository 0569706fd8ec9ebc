' Converts strings to 16-bit register arrays and back, and handles loading the default
' configuration file and starting the configuration test. Both string converters use one layout:
' register 0's high byte holds the UTF-8 byte count, the string bytes start in register 0's low
' byte, and each register stores its two bytes high byte first.
Imports System.Threading
Imports System.IO.Ports
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography
Imports System.Text
Imports System.Drawing.Printing

Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form


    Private Sub loadCfgDefFromFile()
        Try
            Dim percorso As String = default_ini_avanzata
            loadCfgByFile(percorso)

        Catch ex As Exception
            ' Any failure while loading is shown as an error message instead of being raised.
            visualizzaMsgErrore(My.Resources.ErrLoadFileDef, ex)
        End Try
    End Sub

    Private Sub btnTestCfg_Click(sender As Object, e As EventArgs) Handles btnTestCfg.Click
        stato = 8
        nuovaTab()
        btnAvanti.Enabled = False
        btnIndietro2.Enabled = True
        Timer4.Start()
    End Sub

    Private Sub setUnsignedLong(ByRef reply As Int32(), ind As Int32, v As ULong)
        ' The high 16 bits go to the first register and the low 16 bits to the next; for example,
        ' 70000 gives 1 and 4464.
        reply(ind) = CInt(v \ 2 ^ 16)
        reply(ind + 1) = Convert.ToInt32(v Mod 65536)
    End Sub

    Private Sub ConvertiStringaInRegistri(stringa As String, nr_reg_ToWrite As Short, ByRef registri_ok As Integer(), Optional lunghezza As Integer = 0)

        Dim cod(nr_reg_ToWrite * 2) As Char
        Dim i As Integer

        ReDim registri_ok(nr_reg_ToWrite)

        Dim nr_byte_ok As Integer

        If lunghezza = 0 Then
            nr_byte_ok = stringa.Length
        Else
            nr_byte_ok = lunghezza
        End If

        Dim bytes As Byte() = System.Text.Encoding.UTF8.GetBytes(stringa)

        Dim b_Letti(nr_reg_ToWrite * 2) As Byte

        For i = 0 To (b_Letti.Length - 1)
            b_Letti(i) = 0
        Next

        ' The bytes are shifted by one place so that byte 0 stays free for the length.
        For i = 0 To bytes.Length - 1
            b_Letti(i + 1) = bytes(i)
        Next

        For i = 0 To nr_reg_ToWrite - 1
            ' With "AB" and 2 registers, the bytes are 0,65,66,0, which gives registers 65 and
            ' 16896.
            registri_ok(i) = b_Letti((i * 2)) * 256 + b_Letti((i * 2) + 1)
        Next

        nr_byte_ok = bytes.Length

        ' The length placed in the high byte is the UTF-8 byte count, so "AB" turns register 0
        ' into 577.
        registri_ok(0) = (registri_ok(0) And 255) + (nr_byte_ok * 256)

    End Sub


    Private Function ConvertiRegistriInStringa(nr_reg_ToRead As Short, ByRef registri_letti As Integer()) As String
        Dim i As Integer
        Dim nr_char_ToRead As Integer

        ' An empty string is shown by a length of zero in the high byte.
        nr_char_ToRead = (registri_letti(0) And 65280) \ 256

        If nr_char_ToRead = 0 Then
            Return ""
        End If

        Dim bytes(nr_reg_ToRead * 2 - 1) As Byte
        bytes(0) = CByte(registri_letti(0) And 255)

        For i = 1 To nr_reg_ToRead - 1

            bytes(1 + (i - 1) * 2) = CByte((registri_letti(i) And 65280) \ 256)
            bytes(2 + (i - 1) * 2) = CByte(registri_letti(i) And 255)

        Next

        ' The buffer is cut to the stored length before decoding, so the padding bytes are
        ' dropped.
        ReDim Preserve bytes(nr_char_ToRead - 1)

        Return System.Text.Encoding.UTF8.GetString(bytes)
    End Function

End Class
