' Stand-in for the two Microsoft.VisualBasic.PowerPacks types that the form declares. PowerPacks
' is not to be had here; the form's layout places no shapes, so these draw nothing.
Namespace Microsoft.VisualBasic.PowerPacks

    Public Class ShapeContainer
        Inherits System.Windows.Forms.UserControl
    End Class

    Public Class RectangleShape
    End Class

End Namespace
