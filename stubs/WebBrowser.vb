' Stand-in for the page engine of System.Windows.Forms.WebBrowser, which Mono lacks (it needs a
' library that Debian does not ship). It is not a browser: it holds only what GUI.vb and
' GUI.Designer.vb use. Navigate fetches the page over HTTP and, when that succeeds, parses it with
' HtmlAgilityPack and raises DocumentCompleted on the UI thread after Navigate has returned; a
' failed request raises nothing. The .vbproj compiles it only where $(OS) is not Windows_NT.
Imports System.Net

Namespace Global.System.Windows.Forms

    Public Class WebBrowser
        Inherits Control

        Private Client As WebClient
        Private LoadedDocument As HtmlDocument

        Public Event DocumentCompleted As WebBrowserDocumentCompletedEventHandler

        Public ReadOnly Property Document As HtmlDocument
            Get
                Return LoadedDocument
            End Get
        End Property

        ' As in the real control, a new navigation cancels the one still under way.
        Public Sub Navigate(ByVal urlString As String)
            If Client IsNot Nothing Then Client.CancelAsync()
            Client = New WebClient
            AddHandler Client.DownloadStringCompleted, AddressOf PageLoaded
            Client.DownloadStringAsync(New Uri(urlString), urlString)
        End Sub

        ' WebClient raises this through the caller's synchronization context, so on the UI thread.
        Private Sub PageLoaded(ByVal sender As Object, ByVal e As DownloadStringCompletedEventArgs)
            If e.Cancelled OrElse e.Error IsNot Nothing Then Return
            Dim page As New HtmlAgilityPack.HtmlDocument
            page.LoadHtml(e.Result)
            LoadedDocument = New HtmlDocument(page)
            RaiseEvent DocumentCompleted(Me, New WebBrowserDocumentCompletedEventArgs(New Uri(CStr(e.UserState))))
        End Sub
    End Class

    Public Class HtmlDocument
        Private ReadOnly Page As HtmlAgilityPack.HtmlDocument

        Friend Sub New(ByVal page As HtmlAgilityPack.HtmlDocument)
            Me.Page = page
        End Sub

        Public Function GetElementsByTagName(ByVal tagName As String) As HtmlElementCollection
            Return New HtmlElementCollection(Page.DocumentNode.Descendants(tagName.ToLowerInvariant()))
        End Function

        Public Function GetElementById(ByVal id As String) As HtmlElement
            Dim node As HtmlAgilityPack.HtmlNode = Page.GetElementbyId(id)
            If node Is Nothing Then Return Nothing
            Return New HtmlElement(node)
        End Function
    End Class

    Public Class HtmlElementCollection
        Implements IEnumerable

        Private ReadOnly Elements As New List(Of HtmlElement)

        Friend Sub New(ByVal nodes As IEnumerable(Of HtmlAgilityPack.HtmlNode))
            For Each node As HtmlAgilityPack.HtmlNode In nodes
                Elements.Add(New HtmlElement(node))
            Next
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Elements.GetEnumerator()
        End Function
    End Class

    Public Class HtmlElement
        Private ReadOnly Node As HtmlAgilityPack.HtmlNode

        Friend Sub New(ByVal node As HtmlAgilityPack.HtmlNode)
            Me.Node = node
        End Sub

        Public ReadOnly Property InnerText As String
            Get
                Return HtmlAgilityPack.HtmlEntity.DeEntitize(Node.InnerText)
            End Get
        End Property
    End Class
End Namespace
