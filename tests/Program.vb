Imports System.Runtime.ExceptionServices

''' <summary>
''' Runs the program as a user does: its own Sub Main, with Mono's registry in a fresh folder and
''' a recording URL opener first on PATH.
''' </summary>
Module Program
    Public ReadOnly Opened As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Sub New()
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", Opened & ".registry")
        Directory.CreateDirectory(Opened & ".bin")
        Dim opener = Path.Combine(Opened & ".bin", "xdg-open")
        File.WriteAllText(opener, "#!/bin/sh" & vbLf & "echo ""$1"" >> " & Opened & vbLf)
        Process.Start("chmod", "+x " & opener).WaitForExit()
        Environment.SetEnvironmentVariable("PATH", Opened & ".bin:" & Environment.GetEnvironmentVariable("PATH"))
    End Sub

    ''' <summary>Starts Sub Main, hands the shown Form1 to the job, then clicks the tray's Close item.</summary>
    Public Sub RunProgram(ByVal job As Action(Of Form1))
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim idle As EventHandler = Nothing
        idle = Sub(sender, e)
                   RemoveHandler Application.Idle, idle
                   Try
                       job(Application.OpenForms.OfType(Of Form1)().Single())
                   Catch ex As Exception
                       failure = ExceptionDispatchInfo.Capture(ex)
                   End Try
                   TrayItem("Close").PerformClick()
               End Sub
        AddHandler Application.Idle, idle
        App.Main()
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    Public Function TrayItem(ByVal text As String) As MenuItem
        Return App.AgsNotifIcon.ContextMenu.MenuItems.Cast(Of MenuItem)().Single(Function(item) item.Text = text)
    End Function

    Public Sub ClickLink(ByVal link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ''' <summary>
    ''' Clicks the button while Mono cannot save the Flash key's values (a folder stands where its
    ''' file goes), closes the message box that follows and returns its caption.
    ''' </summary>
    Public Function ClickWhileFlashKeyUnwritable(ByVal button As Button) As String
        Dim values = Path.Combine(Opened & ".registry", "ClassesRoot", "clsid", "{d27cdb6e-ae6d-11cf-96b8-444553540000}", "miscstatus", "1", "values.xml")
        File.Delete(values)
        Directory.CreateDirectory(values)
        Dim caption As String = Nothing
        Dim idle As EventHandler = Sub(sender, e)
                                       For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible AndAlso Not TypeOf f Is Form1).ToList()
                                           caption = box.Text
                                           box.Close()
                                       Next
                                   End Sub
        AddHandler Application.Idle, idle
        Try
            button.PerformClick()
        Finally
            RemoveHandler Application.Idle, idle
            Directory.Delete(values)
        End Try
        Return caption
    End Function

    ''' <summary>Checks the Flash key's values, the one panel shown and the title.</summary>
    Public Sub AssertState(ByVal form As Form1, ByVal flash As String, ByVal backup As String, ByVal panel As Panel, ByVal title As String)
        If flash IsNot Nothing Then
            Dim key = Microsoft.Win32.Registry.ClassesRoot.OpenSubKey("CLSID\{D27CDB6E-AE6D-11cf-96B8-444553540000}\MiscStatus\1")
            Assert.Equal(New Object() {flash, backup}, {key.GetValue(""), key.GetValue("Backup")})
        End If
        Assert.Equal({panel}, form.Controls.OfType(Of Panel)().Where(Function(p) p.Visible))
        Assert.Equal(title, form.Text)
    End Sub
End Module
