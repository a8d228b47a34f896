Imports System.Xml

Public Class XMLParse
    Private XMLFilePath As String
    ''' <summary>
    ''' Holds one Node per text value or self-closing element, in document order; xReadNodes fills
    ''' it and xGetNodeValue searches it.
    ''' </summary>
    Private NodeList As Collection
    Public xError As String = ""
    ''' <summary>
    ''' Names of the currently open elements, with the innermost on top.
    ''' </summary>
    Private Hirarchy As Stack

    Enum xRC As Integer
        OK
        XMLError
        NodeNotFound
    End Enum

    Private Structure Node
        Dim path As String
        Dim value As String
    End Structure

    ''' <summary>
    ''' Only stores the path, so it always returns OK; the file is first opened by xReadNodes.
    ''' </summary>
    Public Function xSetFile(ByVal XMLFile As String) As xRC
        XMLFilePath = XMLFile
        Return xRC.OK
    End Function

    Public Function xReadNodes() As xRC
        Dim oXMLTextReader As XmlTextReader = Nothing
        Dim oNode As Node

        ' Both are recreated on each call, so a second read replaces earlier results.
        NodeList = New Collection
        Hirarchy = New Stack

        Try
            oXMLTextReader = New XmlTextReader(XMLFilePath)
            oXMLTextReader.WhitespaceHandling = WhitespaceHandling.None

            While oXMLTextReader.EOF = False
                oXMLTextReader.Read()

                Select Case oXMLTextReader.NodeType
                    Case XmlNodeType.Element
                        ' Self-closing elements produce no EndElement, so they are recorded at
                        ' once with an empty value instead of being pushed.
                        If oXMLTextReader.IsEmptyElement = False Then
                            ' Node with subnodes
                            Hirarchy.Push(oXMLTextReader.Name)
                        Else
                            ' Empty Node?
                            oNode.path = GetPath() + oXMLTextReader.Name
                            oNode.value = ""
                            NodeList.Add(oNode)
                        End If
                    Case XmlNodeType.EndElement
                        ' An EndElement reports IsEmptyElement as False, so each closing tag pops
                        ' its matching name.
                        If oXMLTextReader.IsEmptyElement = False Then
                            Hirarchy.Pop()
                        End If
                    Case XmlNodeType.Text
                        ' For <a><b>x</b></a>, GetPath gives "a/b/", stored as "a/b".
                        oNode.path = GetPath.TrimEnd(New Char() {"/"c})
                        oNode.value = oXMLTextReader.Value
                        NodeList.Add(oNode)
                    Case Else

                End Select
            End While

            oXMLTextReader.Close()

        Catch ex As Exception
            ' Nodes read before the failure stay in NodeList.
            xError = ex.Message
            If Not IsNothing(oXMLTextReader) Then oXMLTextReader.Close()
            Return xRC.XMLError
        End Try

        Return xRC.OK
    End Function

    Private HirarchyArray() As Object

    Private Function GetPath() As String
        Dim NodeName As String
        Dim XMLPath As String

        ' ToArray lists the top first, so prepending each name yields root-first order.
        HirarchyArray = Hirarchy.ToArray
        XMLPath = ""

        For Each NodeName In HirarchyArray
            XMLPath = NodeName & "/" & XMLPath
        Next

        Return XMLPath

    End Function

    Public Function xGetNodeValue(ByVal Path As String, ByRef Value As String) As xRC
        Dim oNode As Node

        ' The first match wins, and Value is left unchanged when nothing matches.
        For Each oNode In NodeList
            If oNode.path = Path Then
                Value = oNode.value
                Return xRC.OK
            End If
        Next

        Return xRC.NodeNotFound
    End Function
End Class
