' Stand-in for the maker's AgsLinkleri library: a link that shows Link_Adi in Link_YaziRengi and
' hands Link_Url to the system's URL opener when clicked.
Namespace Global.AgsLinkleri
    Public Class Agslinkleri
        Inherits LinkLabel

        Public Property Link_Url As String

        Public Property Link_Adi As String
            Get
                Return Text
            End Get
            Set(ByVal value As String)
                Text = value
            End Set
        End Property

        Public Property Link_YaziRengi As Color
            Get
                Return LinkColor
            End Get
            Set(ByVal value As Color)
                LinkColor = value
            End Set
        End Property

        Protected Overrides Sub OnLinkClicked(ByVal e As LinkLabelLinkClickedEventArgs)
            MyBase.OnLinkClicked(e)
            If Environment.OSVersion.Platform = PlatformID.Unix Then
                ' Mono's shell execute gives up before it reaches the system's URL opener.
                Process.Start("xdg-open", Link_Url)
            Else
                Process.Start(Link_Url)
            End If
        End Sub
    End Class
End Namespace
