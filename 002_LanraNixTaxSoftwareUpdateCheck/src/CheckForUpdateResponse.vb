Imports System.Xml.Serialization

''' <summary>
''' Lets XmlSerializer read the service's reply element, in the given namespace, into this type.
''' </summary>
<XmlRoot(ElementName:="CheckForUpdateResponse", Namespace:="http://updates.vendor.example/")>
Public Class CheckForUpdateResponse

    ''' <summary>
    ''' Filled from the child element with the same name as this public field.
    ''' </summary>
    Public CheckForUpdateResult As ReturnInformation

End Class

''' <summary>
''' Each property is read from the element of the same name in the reply.
''' </summary>
Public Class ReturnInformation
    Public Property NEW_VERSION_AVAILABLE As Boolean
    Public Property PAGE_URL As String
    Public Property ASK_ME_LATER_DAYS As Integer

End Class
