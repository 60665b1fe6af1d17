' Stand-in for the maker's BenimControl library: a button that shows Image, and MouseOverImage
' while the mouse is over it.
Namespace Global.BenimControl
    Public Class Dugme
        Inherits Button

        Private normalImage As Image

        Public Property MouseOverImage As Image

        Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
            normalImage = Image
            Image = MouseOverImage
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
            Image = normalImage
            MyBase.OnMouseLeave(e)
        End Sub
    End Class
End Namespace
