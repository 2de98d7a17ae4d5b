' Stand-in for the browser engine and the translate page, neither of which can be had here. It
' takes the place of System.Windows.Forms.WebBrowser: Navigate keeps the URL, makes no network
' call and completes at once with a page of two elements, source and result_box. No translation
' can be had, so result_box holds the text that source was given.
Namespace Global.System.Windows.Forms
    Public Class WebBrowser
        Inherits Control

        Public Property Url As Uri
        Public Property ReadyState As WebBrowserReadyState = WebBrowserReadyState.Uninitialized
        Public Property Document As HtmlDocument

        Public Sub Navigate(ByVal urlString As String)
            Url = New Uri(urlString)
            Document = New HtmlDocument
            ReadyState = WebBrowserReadyState.Complete
        End Sub
    End Class

    Public Class HtmlDocument
        Private ReadOnly source As New HtmlElement

        Public Function GetElementById(ByVal id As String) As HtmlElement
            If id = "source" OrElse id = "result_box" Then Return source
            Return Nothing
        End Function
    End Class

    Public Class HtmlElement
        Public Property InnerText As String

        Public ReadOnly Property OuterText As String
            Get
                Return InnerText
            End Get
        End Property
    End Class
End Namespace
