''' <summary>
''' Two thin classes expose the module's XOR-and-Base64 routine as the instance method QrEncDec, so
''' both return the same output for the same input. The second is marked ComClass so that COM
''' clients can create it.
''' </summary>
Public Class QrClass_DotNet

    Public Function QrEncDec(ByVal ztextToEncrypt As String, ByVal zkey As String) As String
        Return XOREncDec(ztextToEncrypt, zkey)
    End Function

End Class

<Microsoft.VisualBasic.ComClass(QrClass_Vb6.ClassId, QrClass_Vb6.InterfaceId, QrClass_Vb6.EventsId)> Public Class QrClass_Vb6

#Region "Fields"
    ''' <summary>
    ''' These three GUIDs give the COM class, interface and events their identity, so changing them
    ''' breaks clients already bound to the old ones.
    ''' </summary>
    Public Const ClassId As String = "9943469c-01b1-42d4-b92b-d42cc1aa8e8c"
    Public Const InterfaceId As String = "1bf1641a-6f52-48b2-9ae5-be6100188119"
    Public Const EventsId As String = "ae771617-ff2e-4687-b00f-2d8c20a10242"
#End Region

    ' A creatable COM class must have a Public Sub New() without parameters
    Public Sub New()
        MyBase.New()
    End Sub

    Public Function QrEncDec(ByVal ztextToEncrypt As String, ByVal zkey As String) As String
        Return XOREncDec(ztextToEncrypt, zkey)
    End Function
End Class
