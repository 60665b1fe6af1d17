''' <summary>
''' The program's start: shows Form1 and puts AgsNotifIcon in the tray with Form1's menu.
''' </summary>
Module App
    Public AgsNotifIcon As NotifyIcon

    Public Sub Main()
        Dim Form As New Form1
        AgsNotifIcon = New NotifyIcon
        AgsNotifIcon.Icon = Form.Icon
        AgsNotifIcon.ContextMenu = Form.ContextMenu1
        AgsNotifIcon.Visible = True
        Form.Show()
        ' The loop is not tied to Form1: the Buy link closes it while Doldu stays, and the tray's
        ' Close item ends the loop with Application.Exit().
        Application.Run()
        AgsNotifIcon.Dispose()
    End Sub
End Module
