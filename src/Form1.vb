''' <summary>
''' Lists the machine's network interfaces by name in ComboBox1 and, on each Timer1 tick, shows the
''' selected adapter's IPv4 byte totals and how much they grew since the previous tick. Adapters are
''' matched by name only. The three fields carry the previous tick's readings from one tick to the
''' next. Checkboxes on Form3's default instance can stop either label from updating, and another
''' can block the stats tab.
''' </summary>
Public Class Form1

    ' The adapter and totals of the previous tick; the rate is what moved since then.
    Private lastAdapter As String
    Private lastReceived, lastSent As Long

    Public Sub ScanNetworks()
        For Each adapter In NetworkInterface.GetAllNetworkInterfaces()
            AddAdapter(adapter.Name)
        Next
    End Sub

    Public Sub AddAdapter(ByVal name As String)
        ' Empty names and duplicates are skipped, so a rescan or a repeated add keeps one entry
        ' per name.
        If name <> "" AndAlso Not ComboBox1.Items.Contains(name) Then ComboBox1.Items.Add(name)
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ScanNetworks()
        ' Throws if no adapter was listed, because index 0 does not exist in an empty list.
        ComboBox1.SelectedIndex = 0
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        For Each adapter In NetworkInterface.GetAllNetworkInterfaces()
            ' A selected name that matches no interface leaves both labels as they were.
            If adapter.Name <> ComboBox1.Text Then Continue For
            Dim stats = adapter.GetIPv4Statistics()
            ' The first tick after switching adapters uses the current totals as the baseline, so
            ' the rate shows 0 instead of the whole total.
            If adapter.Name <> lastAdapter Then
                lastAdapter = adapter.Name
                lastReceived = stats.BytesReceived
                lastSent = stats.BytesSent
            End If
            If Not Form3.CheckBox2.Checked Then
                Label1.Text = "dl: " & stats.BytesReceived - lastReceived & " B/s   ul: " & stats.BytesSent - lastSent & " B/s"
            End If
            If Not Form3.CheckBox3.Checked Then
                Label2.Text = "received: " & stats.BytesReceived & " B   sent: " & stats.BytesSent & " B"
            End If
            ' The baseline moves on even while the labels are stopped, so after a restart the rate
            ' covers only the last tick. For example, 1000 then 1500 gives dl: 500.
            lastReceived = stats.BytesReceived
            lastSent = stats.BytesSent
        Next
    End Sub

    Private Sub TabControl1_Selecting(sender As Object, e As TabControlCancelEventArgs) Handles TabControl1.Selecting
        ' The stats page opens only once it is unlocked in the advanced settings.
        If e.TabPage Is TabPage2 AndAlso Not Form3.CheckBox1.Checked Then e.Cancel = True
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form3.Show()
    End Sub
End Class
