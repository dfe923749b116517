' Stand-in for the vendor's HID library: a relay board, read from its file in the folder HIDLIB_DEVICES.
Public Class Device
    Public Property Adresse As Integer
    Public Property Definition As DeviceDefinition
    Friend Property Path As String
End Class

Public Class DeviceDefinition
    Public Property ProductName As String
    Public Property SerialNumber As String
End Class

' The eight Output bytes of a board: relays 1-8, 9-16, ... 57-64.
Public Class ReadData
    Public Property RelaisCount1 As Byte
    Public Property RelaisCount2 As Byte
    Public Property RelaisCount3 As Byte
    Public Property RelaisCount4 As Byte
    Public Property RelaisCount5 As Byte
    Public Property RelaisCount6 As Byte
    Public Property RelaisCount7 As Byte
    Public Property RelaisCount8 As Byte
End Class
