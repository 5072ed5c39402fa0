''' <summary>
''' These tests drive Form1's default instance through the Program helpers. They select the loopback
''' adapter "lo", send UDP traffic to it, and pump messages so Timer1 ticks before the labels are
''' read. Each test starts with Program.Settings, which clears the checkboxes shared by the default
''' instances, so state set in one test does not carry into the next.
''' </summary>
Public Class MainWindowTests

    ''' <summary>
    ''' The 1.2 s pump lets at least one tick set the baseline for "lo" before any traffic is sent.
    ''' </summary>
    Private Shared Function WatchLoopback() As Global.netstattool.Form1
        Dim main = MainWindow()
        main.ComboBox1.SelectedItem = "lo"
        Pump(1200)
        Return main
    End Function

    Private Shared Function Downloaded(ByVal main As Global.netstattool.Form1) As Long
        ' Label1 reads "dl: N B/s ...", so splitting on spaces puts N at index 1. For example,
        ' "dl: 1200000 B/s" gives 1200000.
        Return CLng(main.Label1.Text.Split(" "c)(1))
    End Function

    <Fact>
    Sub RateMovesOnTrafficAndFreezesWhileStopped()
        Dim settings = Program.Settings()
        Dim main = WatchLoopback()
        LoopbackTraffic()
        Pump(1200)
        ' 20 datagrams of 60000 bytes make 1,200,000 bytes, all received on loopback before the
        ' next tick.
        Assert.True(Downloaded(main) >= 1200000, main.Label1.Text)
        Pump(1200)
        ' The tick after that sees no new traffic, so its difference falls back below that figure.
        Assert.True(Downloaded(main) < 1200000, main.Label1.Text)
        settings.CheckBox2.Checked = True
        Dim frozen = main.Label1.Text
        LoopbackTraffic()
        Pump(1200)
        Assert.Equal(frozen, main.Label1.Text)
    End Sub

    <Fact>
    Sub TotalsFreezeWhileStopped()
        Dim settings = Program.Settings()
        Dim main = WatchLoopback()
        settings.CheckBox3.Checked = True
        Dim frozen = main.Label2.Text
        LoopbackTraffic()
        Pump(1200)
        Assert.Equal(frozen, main.Label2.Text)
        settings.CheckBox3.Checked = False
        Pump(1200)
        Assert.NotEqual(frozen, main.Label2.Text)
    End Sub

    <Fact>
    Sub UnknownAdapterLeavesLabels()
        Program.Settings()
        Dim main = WatchLoopback()
        Dim rate = main.Label1.Text, totals = main.Label2.Text
        main.ComboBox1.Items.Add("nosuch0")
        ' This name matches no interface, so every tick skips it.
        main.ComboBox1.SelectedItem = "nosuch0"
        LoopbackTraffic()
        Pump(1200)
        Assert.Equal(rate, main.Label1.Text)
        Assert.Equal(totals, main.Label2.Text)
    End Sub

    <Fact>
    Sub StatsPageOpensOnlyWhenUnlocked()
        Dim settings = Program.Settings()
        Dim main = MainWindow()
        ' Selecting TabPage1 first makes the next assignment an actual tab change, which raises
        ' Selecting.
        main.TabControl1.SelectedTab = main.TabPage1
        main.TabControl1.SelectedTab = main.TabPage2
        Assert.Same(main.TabPage1, main.TabControl1.SelectedTab)
        settings.CheckBox1.Checked = True
        main.TabControl1.SelectedTab = main.TabPage2
        Assert.Same(main.TabPage2, main.TabControl1.SelectedTab)
    End Sub

    <Fact>
    Sub SettingsXHidesAndKeepsStates()
        Dim settings = Program.Settings()
        settings.CheckBox2.Checked = True
        settings.Button2.PerformClick()
        Assert.False(settings.Visible)
        MainWindow().Button1.PerformClick()
        ' The reopened window must be the same instance, so hiding it kept its checkbox states.
        Assert.Same(settings, Global.netstattool.My.MyProject.Forms.Form3)
        Assert.True(settings.Visible)
        Assert.True(settings.CheckBox2.Checked)
    End Sub
End Class
