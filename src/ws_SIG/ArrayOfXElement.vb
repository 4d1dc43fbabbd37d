' Holds arbitrary XML content as a list of XElement and exchanges it with XmlSerializer through
' IXmlSerializable, reading child elements into the list and writing them back in the same order.
Option Strict On
Option Explicit On

Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace ws_SIG
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.Silverlight.ServiceReference", "5.0.0.0"),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute(Nothing, IsAny:=true)>  _
    Public Class ArrayOfXElement
        Implements System.Xml.Serialization.IXmlSerializable
        
        ''' <summary>
        ''' Created in the constructor and returned as-is by Nodes, so callers and ReadXml share
        ''' this one list.
        ''' </summary>
        Private nodesList As System.Collections.Generic.List(Of System.Xml.Linq.XElement)
        
        Public Sub New()
            MyBase.New
            Me.nodesList = New System.Collections.Generic.List(Of System.Xml.Linq.XElement)
        End Sub
        
        Public Overridable ReadOnly Property Nodes() As System.Collections.Generic.List(Of System.Xml.Linq.XElement)
            Get
                Return Me.nodesList
            End Get
        End Property
        
        Function GetSchema() As System.Xml.Schema.XmlSchema Implements System.Xml.Serialization.IXmlSerializable.GetSchema
            Throw New System.NotImplementedException
        End Function
        
        Sub WriteXml(ByVal writer As System.Xml.XmlWriter) Implements System.Xml.Serialization.IXmlSerializable.WriteXml
            For Each node As IXmlSerializable In Me.nodesList
                node.WriteXml(writer)
            Next
        End Sub
        
        Sub ReadXml(ByVal reader As System.Xml.XmlReader) Implements System.Xml.Serialization.IXmlSerializable.ReadXml
            ' Stops at the enclosing end tag and leaves the reader there; for content <a/>text<b/>
            ' the list gains a and b while the text is skipped, and nodes already in the list are
            ' kept.
            Do Until (reader.NodeType = System.Xml.XmlNodeType.EndElement)
                
                If (reader.NodeType = System.Xml.XmlNodeType.Element) Then
                    ' The placeholder name is replaced by the name of the element read next.
                    Dim node As XElement = New XElement("default")
                    CType(node,IXmlSerializable).ReadXml(reader)
                    Me.Nodes.Add(node)
                Else
                    reader.Skip
                End If
            Loop
        End Sub
    End Class
End Namespace
