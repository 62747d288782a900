Imports System.IO
Imports System.Net
Imports System.Security
Imports System.Xml
Imports System.Xml.Serialization

''' <summary>
''' Client of the update service's SOAP operation CheckForUpdate (namespace http://updates.vendor.example/).
''' </summary>
Public Class WebService

    Private Const Ns As String = "http://updates.vendor.example/"
    Private ReadOnly _url As String

    Public Event CheckForInvokeCompleted(sender As Object, e As ReturnInformation)

    Public Sub New(url As String)
        _url = url
    End Sub

    Public Function Invoke(productId As Integer, version As String) As ReturnInformation
        Dim body As String =
            "<?xml version=""1.0"" encoding=""utf-8""?>" &
            "<soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/""><soap:Body>" &
            "<CheckForUpdate xmlns=""" & Ns & """><productId>" & productId & "</productId>" &
            "<version>" & SecurityElement.Escape(version) & "</version></CheckForUpdate>" &
            "</soap:Body></soap:Envelope>"
        Using client As New WebClient
            client.Headers(HttpRequestHeader.ContentType) = "text/xml; charset=utf-8"
            client.Headers("SOAPAction") = """" & Ns & "CheckForUpdate"""
            client.Encoding = Text.Encoding.UTF8
            Dim doc As New XmlDocument
            doc.LoadXml(client.UploadString(_url, body))
            Dim names As New XmlNamespaceManager(doc.NameTable)
            names.AddNamespace("u", Ns)
            Dim response As XmlNode = doc.SelectSingleNode("//u:CheckForUpdateResponse", names)
            Using reader As New XmlNodeReader(response)
                Return CType(New XmlSerializer(GetType(CheckForUpdateResponse)).Deserialize(reader), CheckForUpdateResponse).CheckForUpdateResult
            End Using
        End Using
    End Function

    Public Sub InvokeAsync(productId As Integer, version As String)
        Task.Run(Sub() RaiseEvent CheckForInvokeCompleted(Me, Invoke(productId, version)))
    End Sub

End Class
