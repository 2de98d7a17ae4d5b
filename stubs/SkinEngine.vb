' Stand-in for the IrisSkin skinning library, a renderer that can't be had here. It keeps the
' serial number and the skin file it is given and paints nothing.
Namespace Global.Sunisoft.IrisSkin
    Public Class SkinEngine
        Inherits System.ComponentModel.Component

        Public Sub New(ByVal owner As System.ComponentModel.Component)
        End Sub

        Public Property SerialNumber As String
        Public Property SkinFile As String
    End Class
End Namespace
