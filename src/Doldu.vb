''' <summary>
''' The purchase form, opened from the "Buy AgsFlash" link when the trial key is missing.
''' </summary>
Public Class Doldu
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

End Class
