Imports System.Runtime.InteropServices

<ComClass(VBClass.ClassId, VBClass.InterfaceId, VBClass.EventsId)> _
Public Class VBClass

    ' The value of the ComClass attributes must be exactly as shown.
#Region "COM GUIDs"
    ' These GUIDs provide the COM identity for this class 
    ' and its COM interfaces. If you change them, existing 
    ' clients will no longer be able to access the class.
    Public Const ClassId As String = "61DC7504-5670-483f-A314-3B825A95C248"
    Public Const InterfaceId As String = "8AE6F05B-454C-4d76-9032-9FE53571D8BB"
    Public Const EventsId As String = "785658F6-5047-4989-A7B3-D6A20964901D"
#End Region

    ' A creatable COM class must have a Public Sub New() 
    ' with no parameters. Otherwise, the class will not be 
    ' registered in the COM registry and cannot be created 
    ' via CreateObject.
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Public members form the COM interface, so changing this signature breaks compiled
    ''' early-bound clients.
    ''' </summary>
    Public Function AddValues(ByVal Value1 As Integer, ByVal Value2 As Integer) As Integer
        ' A sum outside the Integer range, such as 2147483647 + 1, overflows; under VB's default
        ' overflow checking this throws, and the COM caller receives an error.
        Return Value1 + Value2
    End Function
End Class
