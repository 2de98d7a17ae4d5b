''' <summary>
''' An empty window. main hides it whenever it gets focus; nothing shows it.
''' </summary>
Public Class Frm_Show
    Inherits System.Windows.Forms.Form
End Class
