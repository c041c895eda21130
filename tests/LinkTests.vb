Imports System.IO

Public Class LinkTests

    <Fact>
    Public Sub PairWithNoSuchPortSaysWhyAndEmptiesTheBar()
        Dim window As MainWindow = ShownWindow()
        ' A path under the test folder that does not exist, so opening the port fails.
        Dim portName As String = Path.Combine(Environment.CurrentDirectory, "no-such-port")
        Global.WindowsApplication1.My.Settings.PortName = portName
        window.ConnectToolStripMenuItem.PerformClick()
        Assert.StartsWith("Could not connect to " & portName, window.tb.Lines(0))
        ' The failed connect resets the bar to its minimum, asserted here as 0.
        Assert.Equal(0, window.pb.Value)
        window.Dispose()
    End Sub

    <Fact>
    Public Sub PairWithTheStandInSendsAKeyPressByteForByte()
        Dim window As MainWindow = ShownWindow()
        Dim portName As String = Path.Combine(Environment.CurrentDirectory, "tty")
        ' The script gets portName as its argument; its standard output is redirected so the test
        ' can read what reaches the other end of the port.
        Dim standIn As Process = Process.Start(New ProcessStartInfo(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs/microcontroller.sh"), portName) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Try
            ' Connecting waits until the script has created the port path.
            PumpUntil(Function() File.Exists(portName))
            Global.WindowsApplication1.My.Settings.PortName = portName
            window.ConnectToolStripMenuItem.PerformClick()
            Assert.Equal("Connected to " & portName, window.tb.Lines(0))
            Assert.Equal(window.pb.Maximum, window.pb.Value)

            Dim received(63) As Char
            ' Reading starts before the click so the bytes sent on Deselect are caught;
            ' SendMessage adds no line ending, so the text arrives exactly.
            Dim reading = standIn.StandardOutput.ReadAsync(received, 0, received.Length)
            DirectCast(window.PS4KB.Controls("driekhoekje"), Button).PerformClick()
            PumpUntil(Function() reading.IsCompleted)
            Assert.Equal("T_A_BUTTONS_0#", New String(received, 0, reading.Result))
        Finally
            window.Dispose()
            standIn.Kill()
        End Try
    End Sub
End Class
