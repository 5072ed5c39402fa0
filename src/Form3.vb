' Hosts a small window that can be dragged from its body or Panel1, hidden, and used to forward
' scan and add-adapter requests to Form1's default instance. A left press sends WM_NCLBUTTONDOWN
' with HT_CAPTION, so Windows treats it like a title-bar press and moves the window.
Imports System.Runtime.InteropServices

Public Class Form3

    <DllImport("user32.dll", EntryPoint:="SendMessage")>
    Public Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal Msg As Integer,
                                   ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    End Function

    <DllImport("user32.dll", EntryPoint:="ReleaseCapture")>
    Public Shared Function ReleaseCapture() As Boolean
    End Function
    Public Const WM_NCLBUTTONDOWN As Integer = &HA1
    Public Const HT_CAPTION As Integer = &H2

    Private Sub Form3_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseDown, Panel1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Capture is released first so the pressed control stops holding the mouse and the
            ' window can take over the drag.
            ReleaseCapture()
            SendMessage(Handle, WM_NCLBUTTONDOWN, HT_CAPTION, 0)
        End If
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' Hiding instead of closing keeps this instance and TextBox1's contents for the next time
        ' it is shown.
        Me.Hide()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form1.ScanNetworks()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The text goes through unchecked, so an empty box still reaches AddAdapter.
        Form1.AddAdapter(TextBox1.Text)
    End Sub

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
