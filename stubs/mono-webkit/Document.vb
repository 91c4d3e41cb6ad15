' Part of the stand-in for the WebKit engine (see WebBrowser.vb): the loaded page, known by its
' address and title only. It has no DOM; members that nothing calls give empty answers.
Imports Mono.WebBrowser.DOM

Namespace Mono.WebKit

    Public Class Document
        Implements IDocument

        Private pageUrl As String = "about:blank"

        Friend Sub SetPage(ByVal address As String, ByVal pageTitle As String)
            pageUrl = address
            Title = pageTitle
        End Sub

        Public Property Title() As String = "" Implements IDocument.Title

        Public ReadOnly Property Url() As String Implements IDocument.Url
            Get
                Return pageUrl
            End Get
        End Property

        Public Overrides Function Equals(ByVal obj As Object) As Boolean Implements INode.Equals
            Return MyBase.Equals(obj)
        End Function

        Public Overrides Function GetHashCode() As Integer Implements IDocument.GetHashCode, INode.GetHashCode
            Return MyBase.GetHashCode()
        End Function

        Public Function CreateAttribute(ByVal name As String) As IAttribute Implements IDocument.CreateAttribute
            Return Nothing
        End Function
        Public Function CreateElement(ByVal tagName As String) As IElement Implements IDocument.CreateElement
            Return Nothing
        End Function
        Public Function GetElement(ByVal x As Integer, ByVal y As Integer) As IElement Implements IDocument.GetElement
            Return Nothing
        End Function
        ''' <summary>
        ''' Returns Nothing for any id, unlike a DOM document, which returns the element whose id
        ''' matches.
        ''' </summary>
        Public Function GetElementById(ByVal id As String) As IElement Implements IDocument.GetElementById
            Return Nothing
        End Function
        Public Function GetElementsByTagName(ByVal id As String) As IElementCollection Implements IDocument.GetElementsByTagName
            Return Nothing
        End Function
        Public Function InvokeScript(ByVal script As String) As String Implements IDocument.InvokeScript
            Return Nothing
        End Function
        ''' <summary>
        ''' Ignores its text, whereas a DOM document's write adds the text to the page.
        ''' </summary>
        Public Sub Write(ByVal text As String) Implements IDocument.Write
        End Sub
        Public Function AppendChild(ByVal child As INode) As INode Implements INode.AppendChild
            Return Nothing
        End Function
        ''' <summary>
        ''' These overloads keep no handler, unlike a DOM node, which calls an attached handler when
        ''' its event fires; FireEvent below likewise does nothing.
        ''' </summary>
        Public Sub AttachEventHandler(ByVal eventName As String, ByVal handler As [Delegate]) Implements INode.AttachEventHandler
        End Sub
        Public Sub AttachEventHandler(ByVal eventName As String, ByVal handler As EventHandler) Implements INode.AttachEventHandler
        End Sub
        Public Sub DetachEventHandler(ByVal eventName As String, ByVal handler As [Delegate]) Implements INode.DetachEventHandler
        End Sub
        Public Sub DetachEventHandler(ByVal eventName As String, ByVal handler As EventHandler) Implements INode.DetachEventHandler
        End Sub
        Public Sub FireEvent(ByVal eventName As String) Implements INode.FireEvent
        End Sub
        Public Function InsertBefore(ByVal newChild As INode, ByVal refChild As INode) As INode Implements INode.InsertBefore
            Return Nothing
        End Function
        Public Function RemoveChild(ByVal child As INode) As INode Implements INode.RemoveChild
            Return Nothing
        End Function
        Public Function ReplaceChild(ByVal newChild As INode, ByVal oldChild As INode) As INode Implements INode.ReplaceChild
            Return Nothing
        End Function

        Public ReadOnly Property Active() As IElement Implements IDocument.Active
        Public Property ActiveLinkColor() As String Implements IDocument.ActiveLinkColor
        Public ReadOnly Property Anchors() As IElementCollection Implements IDocument.Anchors
        Public ReadOnly Property Applets() As IElementCollection Implements IDocument.Applets
        Public Property BackColor() As String Implements IDocument.BackColor
        Public Property Background() As String Implements IDocument.Background
        ''' <summary>
        ''' Never set, so it stays Nothing, while a loaded HTML document always has a body element.
        ''' </summary>
        Public ReadOnly Property Body() As IElement Implements IDocument.Body
        Public Property Charset() As String Implements IDocument.Charset
        Public Property Cookie() As String Implements IDocument.Cookie
        Public ReadOnly Property DocType() As IDocumentType Implements IDocument.DocType
        Public ReadOnly Property DocumentElement() As IElement Implements IDocument.DocumentElement
        Public ReadOnly Property Domain() As String Implements IDocument.Domain
        Public Property ForeColor() As String Implements IDocument.ForeColor
        Public ReadOnly Property Forms() As IElementCollection Implements IDocument.Forms
        Public ReadOnly Property Images() As IElementCollection Implements IDocument.Images
        Public ReadOnly Property Implementation() As IDOMImplementation Implements IDocument.Implementation
        Public Property LinkColor() As String Implements IDocument.LinkColor
        Public ReadOnly Property Links() As IElementCollection Implements IDocument.Links
        Public ReadOnly Property Stylesheets() As IStylesheetList Implements IDocument.Stylesheets
        Public Property VisitedLinkColor() As String Implements IDocument.VisitedLinkColor
        Public ReadOnly Property Window() As IWindow Implements IDocument.Window
        Public ReadOnly Property AccessibleObject() As IntPtr Implements INode.AccessibleObject
        Public ReadOnly Property Attributes() As IAttributeCollection Implements INode.Attributes
        Public ReadOnly Property ChildNodes() As INodeList Implements INode.ChildNodes
        Public ReadOnly Property FirstChild() As INode Implements INode.FirstChild
        Public ReadOnly Property LastChild() As INode Implements INode.LastChild
        Public ReadOnly Property LocalName() As String Implements INode.LocalName
        Public ReadOnly Property [Next]() As INode Implements INode.Next
        Public ReadOnly Property Owner() As IDocument Implements INode.Owner
        Public ReadOnly Property Parent() As INode Implements INode.Parent
        Public ReadOnly Property Previous() As INode Implements INode.Previous
        Public ReadOnly Property Type() As NodeType = NodeType.Document Implements INode.Type
        Public Property Value() As String Implements INode.Value

        Public Event LoadStopped As EventHandler Implements IDocument.LoadStopped
        Public Event Click As NodeEventHandler Implements INode.Click
        Public Event DoubleClick As NodeEventHandler Implements INode.DoubleClick
        Public Event KeyDown As NodeEventHandler Implements INode.KeyDown
        Public Event KeyPress As NodeEventHandler Implements INode.KeyPress
        Public Event KeyUp As NodeEventHandler Implements INode.KeyUp
        Public Event MouseDown As NodeEventHandler Implements INode.MouseDown
        Public Event MouseEnter As NodeEventHandler Implements INode.MouseEnter
        Public Event MouseLeave As NodeEventHandler Implements INode.MouseLeave
        Public Event MouseMove As NodeEventHandler Implements INode.MouseMove
        Public Event MouseOver As NodeEventHandler Implements INode.MouseOver
        Public Event MouseUp As NodeEventHandler Implements INode.MouseUp
        Public Event OnBlur As NodeEventHandler Implements INode.OnBlur
        Public Event OnFocus As NodeEventHandler Implements INode.OnFocus
    End Class
End Namespace
