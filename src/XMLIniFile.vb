Imports System.Xml

Namespace XMLtools

    ''' <summary>
    ''' Settings file laid out as Root/Section/Key, like an ini file. Read takes any root element;
    ''' writing uses XML_Main as the root.
    ''' </summary>
    Public Class XMLIniFile
        ''' <summary>
        ''' 0 after a successful Read, 1 when the file, the section or the key is missing or the
        ''' file is not XML.
        ''' </summary>
        Public XML_Error As Integer
        Public XML_Main As String
        Private Writer As XmlTextWriter

        ''' <summary>
        ''' Returns the text of Root/Section/Key in File, or "" with XML_Error 1. Never throws.
        ''' </summary>
        Public Function Read(ByVal Section As String, ByVal Key As String, ByVal File As String) As String
            Dim Doc As New XmlDocument
            XML_Error = 1
            Try
                Doc.Load(File)
                ' Item returns Nothing for a missing element, so the next line throws into the Catch.
                Dim Node As XmlElement = Doc.DocumentElement.Item(Section).Item(Key)
                Read = Node.InnerText
                XML_Error = 0
            Catch ex As Exception
                Read = ""
            End Try
        End Function

        ''' <summary>
        ''' Opens File for writing, replacing it, and starts the root element XML_Main. Returns 0
        ''' when opened, 1 when not.
        ''' </summary>
        Public Function OpenWrite(ByVal File As String) As Integer
            Try
                Writer = New XmlTextWriter(File, System.Text.Encoding.UTF8)
                Writer.Formatting = Formatting.Indented
                Writer.WriteStartDocument()
                Writer.WriteStartElement(XML_Main)
                Return 0
            Catch ex As Exception
                If Writer IsNot Nothing Then Writer.Close()
                Writer = Nothing
                Return 1
            End Try
        End Function

        Public Sub SectionStart(ByVal Name As String)
            Writer.WriteStartElement(Name)
        End Sub

        Public Sub KeyValue(ByVal Key As String, ByVal Value As String)
            Writer.WriteElementString(Key, Value)
        End Sub

        Public Sub SectionEnd()
            Writer.WriteEndElement()
        End Sub

        ''' <summary>
        ''' Ends the root element and closes the file.
        ''' </summary>
        Public Sub CloseWrite()
            Writer.WriteEndDocument()
            Writer.Close()
            Writer = Nothing
        End Sub
    End Class

End Namespace
