' Keeps an XML error log named SP_log.xml in the application folder. createXML writes a skeleton
' with an empty Details element under Log, and RecordErrorTofile appends an Error element with
' Date and Type attributes under the first Details node it finds. The file must exist and contain
' Details first; otherwise nothing is recorded. WriteXML serializes a Cls_xmlwriter to the same
' path.
Imports Microsoft.Win32
Imports System.IO
Imports System.IO.IsolatedStorage
Imports System.Xml
Imports System.Xml.Serialization

Public Class Cls_BugRecorder

#Region "Declare variables"

    Private tempModifyXmlFile As String = My.Application.Info.DirectoryPath & "\SP_log.xml"
#End Region

    Public Function createXML() As String
        Dim doc As New XmlDocument()
        Try
            ' 1. Write the xml statement
            Dim decl As XmlProcessingInstruction = doc.CreateProcessingInstruction("xml", "version='1.0'")
            doc.AppendChild(decl)
            ' Write a comment
            Dim xmlComment As XmlComment = doc.CreateComment("EvmeDorGSM: Error Log Information")
            doc.AppendChild(xmlComment)
            ' Write an element
            Dim myxml As XmlElement = doc.CreateElement("xml")
            doc.AppendChild(myxml)
            Dim xnlStation As XmlElement
            xnlStation = myxml.AppendChild(doc.CreateElement("Log"))
            xnlStation.AppendChild(doc.CreateElement("Details"))
            ' An existing log is never replaced, so errors already recorded are kept.
            If My.Computer.FileSystem.FileExists(tempModifyXmlFile) = False Then
                doc.Save(tempModifyXmlFile)
            End If

        Catch
        End Try

        ' The markup is returned even when saving fails.
        Return doc.OuterXml
    End Function

    Public Sub WriteXML()

        Dim XmlClassobj As New Cls_xmlwriter
        XmlClassobj.Title = "Intro to Visual Basic"
        ' Create an instance of the XmlSerializer specifying type.
        Dim serializer As New XmlSerializer(GetType(Cls_xmlwriter))
        ' A StreamWriter is needed to write the XML document.
        Dim objFileWrite As New StreamWriter(tempModifyXmlFile)
        ' Use the Serialize method to write the object's state
        ' to the XML document. 
        serializer.Serialize(objFileWrite, XmlClassobj)

        objFileWrite.Close()
    End Sub

    Public Function InsertTextNode(ByVal xDoc As XmlDocument, ByVal xNode As XmlNode, ByVal strTag As String, ByVal strText As String) As XmlElement
        Dim xElem As XmlNode = xDoc.CreateElement(strTag) ' create the node
        xElem.AppendChild(xDoc.CreateTextNode(strText))  ' Set the body of the node
        xNode.AppendChild(xElem) ' add the node to the document
        Return CType(xElem, XmlElement)
    End Function

    Public Sub RecordErrorTofile(ByVal errortype As String, ByVal errordescription As String)

        creatxmlfile = New Cls_BugRecorder
        Dim doc As New XmlDocument

        Dim xElem As XmlElement

        Try
            ' If the file is missing, Load throws, the empty Catch swallows it, and the error is
            ' lost.
            doc.Load(tempModifyXmlFile)

            Dim Details As XmlElement = Nothing

            Dim x As XmlNode = doc.SelectSingleNode("//Details")

            If Not x Is Nothing Then
                If TypeOf x Is XmlElement Then
                    Details = CType(x, XmlElement)
                End If

                xElem = creatxmlfile.InsertTextNode(doc, Details, "Error", errordescription)

                ' The date text follows the current culture's format.
                xElem.SetAttribute("Date", CStr(Now))

                xElem.SetAttribute("Type", errortype)

                doc.Save(tempModifyXmlFile)
            Else
                Exit Sub
            End If

        Catch ex As Exception
        End Try


    End Sub

End Class

Public Class Cls_xmlwriter
    Public Title As String
End Class
