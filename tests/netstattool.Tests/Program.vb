' The windows as the program joins them: its default instances, shown on the test's thread.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Program

    Function MainWindow() As Global.netstattool.Form1
        Dim form = Global.netstattool.My.MyProject.Forms.Form1
        form.Show()
        Return form
    End Function

    ' The settings window as Button1 opens it, its checkboxes cleared.
    Function Settings() As Global.netstattool.Form3
        MainWindow().Button1.PerformClick()
        Dim form = Global.netstattool.My.MyProject.Forms.Form3
        form.CheckBox1.Checked = False
        form.CheckBox2.Checked = False
        form.CheckBox3.Checked = False
        Return form
    End Function

    ' Runs the message loop for a while, so Timer1 ticks as it does in the program.
    Sub Pump(ByVal milliseconds As Integer)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        While DateTime.Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    ' Sends about a megabyte on the loopback adapter, from a socket to itself.
    Sub LoopbackTraffic()
        Using udp As New UdpClient(New IPEndPoint(IPAddress.Loopback, 0))
            For i = 1 To 20
                udp.Send(New Byte(59999) {}, 60000, CType(udp.Client.LocalEndPoint, IPEndPoint))
            Next
        End Using
    End Sub
End Module
