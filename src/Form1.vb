''' <summary>
''' Form with a draggable title panel and close buttons; one button downloads an executable from the
''' configured update server to a .part file, swaps it in over any existing copy, launches it
''' minimized and closes.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Cursor offset in the title panel at left-button press.
    ''' </summary>
    Dim loc As Point

    Private Sub BHome_Click(sender As Object, e As EventArgs) Handles BHome.Click
        Me.Close()
    End Sub

    Private Sub PTitlePan_MouseDown(sender As Object, e As MouseEventArgs) Handles PTitlePan.MouseDown
        If (e.Button = MouseButtons.Left) Then
            loc = e.Location
        End If
    End Sub

    Private Sub PTitlePan_MouseMove(sender As Object, e As MouseEventArgs) Handles PTitlePan.MouseMove
        If (e.Button = MouseButtons.Left) Then
            ' Moves the window by the drag distance, e.g. pressed at (10,5), now (14,8), so it
            ' shifts by (4,3).
            PWindow.Location += e.Location - loc
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' Downloading to .part first leaves any existing executable intact if the transfer
            ' fails.
            My.Computer.Network.DownloadFile(My.Settings.UpdateServer & "FlogOS Cookie 2019.exe", "FlogOS Cookie 2019.exe.part", "", "", False, 100000, True)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Return
        End Try
        If My.Computer.FileSystem.FileExists("FlogOS Cookie 2019.exe") Then
            My.Computer.FileSystem.DeleteFile("FlogOS Cookie 2019.exe")
        End If
        My.Computer.FileSystem.RenameFile("FlogOS Cookie 2019.exe.part", "FlogOS Cookie 2019.exe")
        Shell("""" & IO.Path.GetFullPath("FlogOS Cookie 2019.exe") & """", AppWinStyle.MinimizedFocus)
        Me.Close()
    End Sub
End Class
