Imports EasyMyALARM

' Aggiornamento del firmware e reset della centralina all'uscita.
Public Class BootloaderTest

    <Fact>
    Sub AggiornaFirmwareAvviaIlProgrammaEAttendeCheFinisca()
        Using r As New Risponditore, f As Procedura_guidata = NuovaProcedura()
            f.btnAvanti.PerformClick()
            ' Il programma di aggiornamento viene chiuso appena parte, come farebbe l'utente.
            Dim chiusi As Integer = 0
            ' Watcher thread: up to 100 rounds 100 ms apart (about 10 s). Each round scans every
            ' process's /proc/<pid>/cmdline for SerialBootloader.exe and kills the match, acting
            ' like the user closing the updater.
            Dim chiusura As New Threading.Thread(Sub()
                                                     For i As Integer = 1 To 100
                                                         For Each p As Process In Process.GetProcesses()
                                                             Try
                                                                 ' Processes that end mid-scan, or whose cmdline
                                                                 ' cannot be read, throw here; the empty Catch skips
                                                                 ' them so the scan goes on.
                                                                 If IO.File.ReadAllText("/proc/" & p.Id & "/cmdline").Contains("SerialBootloader.exe") Then
                                                                     p.Kill()
                                                                     chiusi += 1
                                                                 End If
                                                             Catch ex As Exception
                                                             End Try
                                                         Next
                                                         ' Stops after the first round that killed something.
                                                         ' If the updater never starts, all 100 rounds run,
                                                         ' chiusi stays 0 and the assertion below fails.
                                                         If chiusi > 0 Then Return
                                                         Threading.Thread.Sleep(100)
                                                     Next
                                                 End Sub)
            chiusura.Start()
            ' The watcher starts before the click because the test expects the click to wait for
            ' the updater to exit, and only the kill lets it return.
            f.btnBootLoader.PerformClick()
            ' Join comes before reading chiusi, so the count is final and no longer being written.
            chiusura.Join()
            Assert.Equal(1, chiusi)
            Assert.Equal(1, PaginaMostrata(f))
        End Using
    End Sub

    ' La ricerca lega il reset all'ultima porta che non risponde come centralina, senza lasciare
    ' aperte quelle prima (qui /dev/ttyS0, che c'e' su queste macchine); Esci lo invia li' e
    ' chiude il programma.
    <Fact>
    Sub EsciInviaIlResetAllaPortaCheNonRisponde()
        ' Counts this process's descriptors open on /dev/ttyS0 by listing /proc/<pid>/fd with ls
        ' -l and counting lines that end in that link target.
        Dim aperteS0 As Func(Of Integer) = Function()
                                               Dim ls As Process = Process.Start(New ProcessStartInfo("ls", "-l /proc/" & Process.GetCurrentProcess().Id & "/fd") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                                               Return ls.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.None).Count(Function(l) l.EndsWith("-> /dev/ttyS0"))
                                           End Function
        ' The baseline is taken before the search, so handles already open in the test run are not
        ' counted against it.
        Dim prima As Integer = aperteS0()
        Using u As New Unita(porta:="/dev/ttyACM0", conCentralina:=False), r As New Risponditore, f As Procedura_guidata = ProceduraConnessa()
            Assert.Equal(1, PaginaMostrata(f))
            Assert.True(aperteS0() <= prima)
            ' A buffer size of 1 turns off FileStream buffering, so each ReadByte takes bytes as
            ' the unit emits them.
            Using estremo As New IO.FileStream(Unita.ESTREMO, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite, 1)
                ' Dopo le richieste Modbus della ricerca: un reset da Esci, uno dalla chiusura confermata.
                Dim resets As Byte() = {&HF, &H8, &H4, &HF, &H8, &H4}
                Dim letti As New List(Of Byte)
                Dim lettura As Threading.Tasks.Task = Threading.Tasks.Task.Run(Sub()
                                                                                 ' Reads until the last six bytes equal resets;
                                                                                 ' earlier bytes, such as the search's requests, are
                                                                                 ' only collected. Example: ..., F,8,4,F,8,4 ends the
                                                                                 ' loop, while a lone F,8,4 keeps it waiting until
                                                                                 ' Wait gives up.
                                                                                 While letti.Count < 6 OrElse Not letti.Skip(letti.Count - 6).SequenceEqual(resets)
                                                                                     letti.Add(CByte(estremo.ReadByte()))
                                                                                 End While
                                                                             End Sub)
                f.ExitToolStripMenuItem.PerformClick()
                Assert.True(f.IsDisposed)
                Assert.True(lettura.Wait(5000))
            End Using
        End Using
    End Sub

End Class
