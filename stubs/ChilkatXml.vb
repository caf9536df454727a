' Stand-in for the ChilkatXml COM library, which can't be had here. It holds only the members
' that frmTimelog calls, and keeps one element of a System.Xml document behind each object.
Imports System.Xml

Namespace CHILKATXMLLib

    Public Class ChilkatXml
        Private xmlElement As XmlElement

        Public Sub New()
            Dim xmlDoc As New XmlDocument
            xmlElement = xmlDoc.AppendChild(xmlDoc.CreateElement("root"))
        End Sub

        Private Sub New(ByVal xmlNode As XmlElement)
            xmlElement = xmlNode
        End Sub

        Public Function LoadXmlFile(ByVal strPath As String) As Boolean
            Dim xmlDoc As New XmlDocument
            xmlDoc.Load(strPath)
            xmlElement = xmlDoc.DocumentElement
            Return True
        End Function

        ''' <summary>
        ''' Writes the element that this object stands on, with all that it holds.
        ''' </summary>
        Public Function SaveXml(ByVal strPath As String) As Boolean
            Dim xmlDoc As New XmlDocument
            xmlDoc.AppendChild(xmlDoc.ImportNode(xmlElement, True))
            xmlDoc.Save(strPath)
            Return True
        End Function

        Public ReadOnly Property NumChildren() As Integer
            Get
                Return xmlElement.SelectNodes("*").Count
            End Get
        End Property

        Public Function GetChild(ByVal intIndex As Integer) As ChilkatXml
            Return New ChilkatXml(xmlElement.SelectNodes("*")(intIndex))
        End Function

        ''' <summary>
        ''' A new tag replaces the element by one of that name holding the same attributes and
        ''' children, since System.Xml can't rename an element.
        ''' </summary>
        Public Property Tag() As String
            Get
                Return xmlElement.Name
            End Get
            Set(ByVal value As String)
                Dim xmlRenamed As XmlElement = xmlElement.OwnerDocument.CreateElement(value)
                While xmlElement.HasAttributes
                    xmlRenamed.Attributes.Append(xmlElement.Attributes(0))
                End While
                While xmlElement.HasChildNodes
                    xmlRenamed.AppendChild(xmlElement.FirstChild)
                End While
                xmlElement.ParentNode.ReplaceChild(xmlRenamed, xmlElement)
                xmlElement = xmlRenamed
            End Set
        End Property

        ''' <summary>
        ''' The element's own text, without the text of its children.
        ''' </summary>
        Public Property Content() As String
            Get
                Dim strContent As String = ""
                For Each xmlNode As XmlNode In xmlElement.SelectNodes("text()")
                    strContent &= xmlNode.Value
                Next
                Return strContent
            End Get
            Set(ByVal value As String)
                For Each xmlNode As XmlNode In xmlElement.SelectNodes("text()")
                    xmlElement.RemoveChild(xmlNode)
                Next
                xmlElement.PrependChild(xmlElement.OwnerDocument.CreateTextNode(value))
            End Set
        End Property

        Public Function NewChild(ByVal strTag As String, ByVal strContent As String) As ChilkatXml
            Dim xmlChild As New ChilkatXml(xmlElement.AppendChild(xmlElement.OwnerDocument.CreateElement(strTag)))
            xmlChild.Content = strContent
            Return xmlChild
        End Function

        ''' <summary>
        ''' The first child with this tag, or Nothing.
        ''' </summary>
        Public Function FindChild(ByVal strTag As String) As ChilkatXml
            Dim xmlChild As XmlElement = xmlElement.Item(strTag)
            If xmlChild Is Nothing Then Return Nothing
            Return New ChilkatXml(xmlChild)
        End Function

        ''' <summary>
        ''' Moves this object onto the first child with this tag, if there is one.
        ''' </summary>
        Public Function FindChild2(ByVal strTag As String) As Boolean
            Dim xmlChild As XmlElement = xmlElement.Item(strTag)
            If xmlChild Is Nothing Then Return False
            xmlElement = xmlChild
            Return True
        End Function

        Public Function RemoveChild(ByVal strTag As String) As Boolean
            Dim xmlChild As XmlElement = xmlElement.Item(strTag)
            If xmlChild Is Nothing Then Return False
            xmlElement.RemoveChild(xmlChild)
            Return True
        End Function
    End Class

End Namespace
