' Stand-in for Telerik's RadTreeView: renders its nodes as nested lists with check boxes and reads back which were ticked.

Public Enum AnimationType
    OutQuint
End Enum

Public Class AnimationSettings
    Public Property Type As AnimationType
    Public Property Duration As Integer
End Class

Public Class RadTreeNode
    Inherits Control

    Public Property Text As String
    Public Property Value As String
    Public Property ImageUrl As String
    Public Property Expanded As Boolean
    Public Property Checked As Boolean
    Public ReadOnly Property Nodes As New RadTreeNodeCollection()
End Class

Public Class RadTreeNodeCollection
    Inherits System.Collections.ObjectModel.Collection(Of RadTreeNode)
End Class

Public Class RadTreeView
    Inherits WebControl
    Implements IPostBackDataHandler

    ''' <summary>
    ''' Skin and both animation settings are only stored in this stub. Telerik's RadTreeView styles
    ''' the tree from its skin and animates expanding and collapsing.
    ''' </summary>
    Public Property Skin As String
    Public Property CausesValidation As Boolean
    Public Property CheckChildNodes As Boolean
    Public Property CheckBoxes As Boolean
    Public Property MultipleSelect As Boolean
    Public ReadOnly Property Nodes As New RadTreeNodeCollection()
    Public ReadOnly Property CollapseAnimation As New AnimationSettings()
    Public ReadOnly Property ExpandAnimation As New AnimationSettings()

    Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
        Get
            Return HtmlTextWriterTag.Div
        End Get
    End Property

    ''' <summary>Every node of the tree, at any depth, parents before their children.</summary>
    Private Iterator Function AllNodes(nodes As RadTreeNodeCollection) As IEnumerable(Of RadTreeNode)
        For Each node As RadTreeNode In nodes
            Yield node
            For Each child As RadTreeNode In AllNodes(node.Nodes)
                Yield child
            Next
        Next
    End Function

    Public Function FindNodeByValue(value As String) As RadTreeNode
        Return AllNodes(Nodes).FirstOrDefault(Function(node) node.Value = value)
    End Function

    Public ReadOnly Property CheckedNodes As IList(Of RadTreeNode)
        Get
            Return AllNodes(Nodes).Where(Function(node) node.Checked).ToList()
        End Get
    End Property

    Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
        RenderNodes(writer, Nodes, True)
    End Sub

    Private Sub RenderNodes(writer As HtmlTextWriter, nodes As RadTreeNodeCollection, shown As Boolean)
        If nodes.Count = 0 Then Return
        If Not shown Then writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "none")
        writer.RenderBeginTag(HtmlTextWriterTag.Ul)
        For Each node As RadTreeNode In nodes
            writer.RenderBeginTag(HtmlTextWriterTag.Li)
            If CheckBoxes Then
                writer.AddAttribute(HtmlTextWriterAttribute.Type, "checkbox")
                writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
                writer.AddAttribute(HtmlTextWriterAttribute.Value, node.Value)
                If node.Checked Then writer.AddAttribute(HtmlTextWriterAttribute.Checked, "checked")
                writer.RenderBeginTag(HtmlTextWriterTag.Input)
                writer.RenderEndTag()
            End If
            If Not String.IsNullOrEmpty(node.ImageUrl) Then
                writer.AddAttribute(HtmlTextWriterAttribute.Src, ResolveUrl(node.ImageUrl))
                writer.AddAttribute(HtmlTextWriterAttribute.Alt, "")
                writer.RenderBeginTag(HtmlTextWriterTag.Img)
                writer.RenderEndTag()
            End If
            writer.RenderBeginTag(HtmlTextWriterTag.Span)
            writer.WriteEncodedText(node.Text)
            writer.RenderEndTag()
            RenderNodes(writer, node.Nodes, node.Expanded)
            writer.RenderEndTag()
        Next
        writer.RenderEndTag()
    End Sub

    Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
        Dim ticked As String() = If(postCollection.GetValues(postDataKey), New String() {})
        For Each node As RadTreeNode In AllNodes(Nodes)
            node.Checked = ticked.Contains(node.Value)
        Next
        ' This stub ticks the children on the server after a postback, so they appear ticked only
        ' on the returned page. Telerik's RadTreeView ticks them in the browser as the parent is
        ' ticked.
        If CheckChildNodes Then
            For Each node As RadTreeNode In CheckedNodes
                For Each child As RadTreeNode In AllNodes(node.Nodes)
                    child.Checked = True
                Next
            Next
        End If
        Return False
    End Function

    Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
    End Sub
End Class
