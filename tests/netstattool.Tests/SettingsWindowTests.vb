''' <summary>
''' These tests use the settings window's default instance and read the outcome from Form1's
''' ComboBox1 list. They check that a custom name appears only once even after repeated adds and a
''' rescan, that an empty name adds nothing, that a rescan restores "lo", and that a left mouse
''' press raises no exception.
''' </summary>
Public Class SettingsWindowTests

    <Fact>
    Sub CustomAdapterIsListedOnceAlsoAfterRescan()
        Dim settings = Program.Settings()
        ' This holds the live Items collection, so changes made by the settings buttons show up in
        ' it.
        Dim list = MainWindow().ComboBox1.Items
        settings.TextBox1.Text = "custom0"
        settings.Button1.PerformClick()
        settings.Button1.PerformClick()
        settings.Button3.PerformClick()
        Assert.Single(list.Cast(Of String)().Where(Function(name) name = "custom0"))
    End Sub

    <Fact>
    Sub EmptyCustomAdapterAddsNothing()
        Dim settings = Program.Settings()
        Dim list = MainWindow().ComboBox1.Items
        Dim count = list.Count
        settings.TextBox1.Text = ""
        settings.Button1.PerformClick()
        Assert.Equal(count, list.Count)
    End Sub

    <Fact>
    Sub RescanListsLoopback()
        Dim settings = Program.Settings()
        Dim list = MainWindow().ComboBox1.Items
        ' Removing "lo" first means only the rescan can bring it back.
        list.Remove("lo")
        settings.Button3.PerformClick()
        Assert.Contains("lo", list.Cast(Of String)())
    End Sub

    <Fact>
    Sub LeftPressOnSettingsReturns()
        Dim settings = Program.Settings()
        ' OnMouseDown is protected, so reflection is used to raise the press as a real click
        ' would.
        Dim raise = GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        Assert.Null(Record.Exception(Sub() raise.Invoke(settings, {New MouseEventArgs(MouseButtons.Left, 1, 20, 20, 0)})))
    End Sub
End Class
