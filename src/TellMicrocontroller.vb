Imports System.IO.Ports

''' <summary>
''' The Bluetooth link to the microcontroller: the serial port that pairing gives the computer.
''' </summary>
Module TellMicrocontroller

    Private Function Port(pb As ProgressBar) As SerialPort
        ' Throws if the bar's form is not a MainWindow; the port lives on that form, so every call
        ' reuses the same port.
        Return DirectCast(pb.FindForm(), MainWindow).SerialPort1
    End Function

    Public Sub connect(pb As ProgressBar, tb As TextBox)
        Dim serial As SerialPort = Port(pb)
        Try
            ' Closing first is needed because the port name cannot be changed while the port is
            ' open; it also lets a reconnect pick up a changed PortName.
            If serial.IsOpen Then
                serial.Close()
            End If
            serial.PortName = My.Settings.PortName
            serial.Open()
            pb.Value = pb.Maximum
            tb.AppendText("Connected to " & serial.PortName & vbCrLf)
        Catch ex As Exception
            pb.Value = pb.Minimum
            tb.AppendText("Could not connect to " & My.Settings.PortName & ": " & ex.Message & vbCrLf)
        End Try
    End Sub

    Public Sub SendMessage(text As String, pb As ProgressBar, tb As TextBox)
        Dim serial As SerialPort = Port(pb)
        If serial.IsOpen Then
            ' The text goes out as is, with no line ending added; only the log line gets vbCrLf.
            serial.Write(text)
            tb.AppendText(text & vbCrLf)
        Else
            pb.Value = pb.Minimum
            tb.AppendText("Not sent (not connected): " & text & vbCrLf)
        End If
    End Sub
End Module
