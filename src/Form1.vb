' Switches a value under a fixed CLSID key in HKEY_CLASSES_ROOT between two strings, and shows the
' result on the form and on a shared tray icon. The Enable and Disable buttons, and the tray menu
' items that call them, write the registry first. Only if that write succeeds do they hide every
' panel, show the matching panel and title, and then swap the tray icon and its text. Menu items
' first restore the form from its minimized, taskbar-less state. On load, whether a second CLSID
' key exists decides if a purchase link is shown.
Imports Microsoft.Win32

Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Hides every Panel placed directly on the form and stacks them all in the same 215x95 box at
    ''' (48,0), so the caller can then show exactly one; panels nested in other containers are not
    ''' touched.
    ''' </summary>
    Private Sub PanelOlcBic()
        On Error Resume Next
        Dim Kontrol As Control
        For Each Kontrol In Me.Controls
            If TypeOf Kontrol Is Panel Then
                Kontrol.Visible = False
                Kontrol.Top = 0
                Kontrol.Left = 48
                Kontrol.Height = 95
                Kontrol.Width = 215
            End If
        Next
    End Sub
    ''' <summary>
    ''' Writes 1024 as the key's default value and keeps 131473 under Backup; yesFlash writes the
    ''' same pair swapped. CreateSubKey creates the key if it is absent and needs write access to
    ''' HKEY_CLASSES_ROOT.
    ''' </summary>
    Private Function NOFlashDe() As Boolean
        On Error GoTo Yazilamadi
        'Açık ise 131473, kapalı ise 1024
        Dim key As RegistryKey = Registry.ClassesRoot.CreateSubKey("CLSID\{D27CDB6E-AE6D-11cf-96B8-444553540000}\MiscStatus\1")
        key.SetValue("", "1024")
        key.SetValue("Backup", "131473")
        key.Close()
        Return True
' On any failure the error text is shown and the function ends without Return, so it yields False
' and the caller leaves the form unchanged.
Yazilamadi:
        MessageBox.Show(Err.Description, "Ags Flash Control")
    End Function
    Private Function yesFlash() As Boolean
        On Error GoTo Yazilamadi
        Dim key As RegistryKey = Registry.ClassesRoot.CreateSubKey("CLSID\{D27CDB6E-AE6D-11cf-96B8-444553540000}\MiscStatus\1")
        key.SetValue("", "131473")
        key.SetValue("Backup", "1024")
        key.Close()
        Return True
Yazilamadi:
        MessageBox.Show(Err.Description, "Ags Flash Control")
    End Function
    Private Function Kapatildi() As Boolean
        On Error Resume Next
        ' The registry is written before the panel and title change, and they change only if it is written.
        If Not NOFlashDe() Then Return False
        PanelOlcBic()
        Panel1.Visible = True
        Me.Text = "Ags Flash Control- Disabled"
        Return True
    End Function
    ''' <summary>
    ''' Mirrors Kapatildi for the enabled state, showing Panel2 instead of Panel1.
    ''' </summary>
    Private Function Acildi() As Boolean
        On Error Resume Next
        If Not yesFlash() Then Return False
        PanelOlcBic()
        Panel2.Visible = True
        Me.Text = "Ags Flash Control- Enabled"
        Return True
    End Function
    Private Sub YardimAc()
        On Error Resume Next
        PanelOlcBic()
        Panel3.Visible = True
        Me.Text = "Ags Flash Control- Help"
        ' The help text box is pinned to the panel's top-left corner and stretched to the panel's
        ' width.
        TextBox1.Left = 0
        TextBox1.Top = 0
        TextBox1.Width = Panel3.Width
    End Sub
    Private Sub Dugme1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dugme1.Click
        On Error Resume Next
        If Not Acildi() Then Exit Sub
        ' The icon file is loaded from the application folder on every click, so each click
        ' creates a new Icon for the tray.
        Dim ikona As New Icon(Application.StartupPath & "\" & "yes.ico")
        ' This path and the Disable button also change the tray icon and text, and so do the menu
        ' items, which call them. The icon that is replaced is disposed, unless it is the form's own.
        Dim eski As Icon = App.AgsNotifIcon.Icon
        App.AgsNotifIcon.Icon = ikona
        If eski IsNot Me.Icon Then eski.Dispose()
        App.AgsNotifIcon.Text = "Ags Flash On"
    End Sub

    Private Sub Dugme2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dugme2.Click
        On Error Resume Next
        If Not Kapatildi() Then Exit Sub
        ' AgsSyst.ico marks the disabled state in the tray, and yes.ico marks the enabled one.
        Dim ikona2 As New Icon(Application.StartupPath & "\" & "AgsSyst.ico")
        Dim eski As Icon = App.AgsNotifIcon.Icon
        App.AgsNotifIcon.Icon = ikona2
        If eski IsNot Me.Icon Then eski.Dispose()
        App.AgsNotifIcon.Text = "Ags Flash Off"
    End Sub

    Private Sub Dugme3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dugme3.Click
        On Error Resume Next
        YardimAc()
    End Sub
    Private Sub DolduMuBAK()
        On Error Resume Next
        Dim key As RegistryKey
        ' OpenSubKey opens the key read-only and returns Nothing when it does not exist, which
        ' selects the first branch.
        key = Registry.ClassesRoot.OpenSubKey("CLSID\{A6A9F7BF-229F-4469-A65F-5A845D61E6FE}")
        'Registry degerleri silinmişse:
        If key Is Nothing Then
            LinkLabel1.Text = "Buy AgsFlash"
            LinkLabel1.Visible = True
        Else
            LinkLabel1.Visible = False
            'Registry degerleri bulunuyorsa silinmemiş demektir.
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        DolduMuBAK()
        Me.Text = "Ags Flash Control"
        ' Panel4 is the start-up panel; PanelOlcBic is not called here, so the other panels keep
        ' their design-time visibility.
        Panel4.Visible = True
    End Sub
    Private Sub Menulere()
        On Error Resume Next
        ' Form1_Resize takes the form out of the taskbar when it is minimized, so it is shown,
        ' restored and put back in the taskbar here before a menu action changes the panels.
        Me.Visible = True
        Me.WindowState = FormWindowState.Normal
        Me.ShowInTaskbar = True
        Dugme1.Visible = True
        Dugme2.Visible = True
        Dugme3.Visible = True
    End Sub
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        On Error Resume Next
        Menulere()
        ' Passing the menu's sender and args on reuses the button path, so the registry write,
        ' panel and tray update run the same way as a button click.
        Dugme1_Click(sender, e)
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        On Error Resume Next
        Menulere()
        Dugme2_Click(sender, e)
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        On Error Resume Next
        Menulere()
        YardimAc()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        On Error Resume Next
        ' Application.Exit closes all forms and ends the message loop.
        Application.Exit()
    End Sub

    Private Sub Form1_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        On Error Resume Next
        ' Only minimizing changes the taskbar setting; restoring the window does not bring it
        ' back, but Menulere does.
        If Me.WindowState = FormWindowState.Minimized Then
            Me.ShowInTaskbar = False
        End If
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        On Error Resume Next
        ' Opens the Doldu form and then closes this one.
        Dim Form As New Doldu
        Form.Show()
        Me.Close()
    End Sub

End Class
