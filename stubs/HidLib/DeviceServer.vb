' Stand-in for the vendor's HID library: finds, reads and switches the relay boards. A board is a file
' in the folder that the environment variable HIDLIB_DEVICES names (adding a file plugs a board in,
' deleting it unplugs it), with the lines Adresse=, ProductName=, SerialNumber= and Output= (eight
' bytes 0-255 for relays 1-8, 9-16, ... 57-64).
Imports System.IO
Imports System.Threading

Public Class DeviceServer
    Public Property DeviceConnectedCallback As Func(Of Device, Task)
    Public Property DeviceDisconnectedCallback As Func(Of Device, Task)
    Public Property DevicesChangedCallback As Func(Of List(Of Device), List(Of Device), List(Of Device), Task)
    Public Property ReadCallback As Func(Of Device, ReadData, Task)
    Public Property ReadAllDevicesContinuously As Boolean
    Public Property ReadAllDevicesInterval As Integer = 100

    Private ReadOnly fileLock As New Object
    Private current As New List(Of Device)
    Private stopping As New CancellationTokenSource
    Private running As Task = Task.CompletedTask

    ' Watches the folder in the background until StopAsync; a watch still ending is awaited first.
    Public Function StartAsync() As Task
        StopAsync()
        stopping = New CancellationTokenSource
        Dim previous = running, token = stopping.Token
        running = Task.Run(Function() WatchAsync(previous, token))
        Return Task.CompletedTask
    End Function

    ' Ends the watch, which then reports every board as disconnected; the returned task ends with it.
    Public Function StopAsync() As Task
        stopping.Cancel()
        Return running
    End Function

    ' The connected board with that address, or Nothing when none has it or several share it.
    Public Function GetDevice(adresse As Integer) As Device
        Return OnlyOne(current, adresse)
    End Function

    Private Shared Function OnlyOne(devices As List(Of Device), adresse As Integer) As Device
        Dim found = devices.Where(Function(d) d.Adresse = adresse).ToList()
        Return If(found.Count = 1, found(0), Nothing)
    End Function

    Public Sub SEND_OUTPUT_STATUS_64(adresse As Integer, b1 As Byte, b2 As Byte, b3 As Byte, b4 As Byte, b5 As Byte, b6 As Byte, b7 As Byte, b8 As Byte)
        Dim device = GetDevice(adresse)
        If device Is Nothing Then Throw New InvalidOperationException("no single connected device has the address " & adresse)
        Dim output = "Output=" & String.Join(",", New Byte() {b1, b2, b3, b4, b5, b6, b7, b8})
        SyncLock fileLock
            File.WriteAllLines(device.Path, File.ReadAllLines(device.Path).Select(Function(l) If(l.StartsWith("Output="), output, l)).ToArray())
        End SyncLock
    End Sub

    Private Async Function WatchAsync(previous As Task, token As CancellationToken) As Task
        Await Task.WhenAny(previous)
        Dim folder = Environment.GetEnvironmentVariable("HIDLIB_DEVICES")
        Dim devices As New List(Of Device)
        Do Until token.IsCancellationRequested
            Dim files = If(Directory.Exists(folder), Directory.GetFiles(folder), New String() {})
            Dim unplugged = devices.Where(Function(d) Not files.Contains(d.Path)).ToList()
            Dim plugged = files.Where(Function(f) Not devices.Any(Function(d) d.Path = f)).Select(AddressOf Load).Where(Function(d) d IsNot Nothing).ToList()
            devices = devices.Except(unplugged).Concat(plugged).ToList()
            Await ReportAsync(plugged, unplugged, devices)
            If ReadAllDevicesContinuously Then
                ' A board whose address another board shares is not read.
                For Each device In devices.Where(Function(d) OnlyOne(devices, d.Adresse) IsNot Nothing)
                    Dim data = Read(device)
                    If data IsNot Nothing AndAlso Not token.IsCancellationRequested Then Await ReadCallback(device, data)
                Next
            End If
            Await Task.WhenAny(Task.Delay(ReadAllDevicesInterval, token))
        Loop
        Await ReportAsync(New List(Of Device), devices, New List(Of Device))
    End Function

    Private Async Function ReportAsync(connected As List(Of Device), disconnected As List(Of Device), currentDevices As List(Of Device)) As Task
        If connected.Count + disconnected.Count = 0 Then Return
        current = currentDevices
        For Each device In connected
            Await DeviceConnectedCallback(device)
        Next
        For Each device In disconnected
            Await DeviceDisconnectedCallback(device)
        Next
        Await DevicesChangedCallback(connected, disconnected, currentDevices)
    End Function

    ' A file that can't be read at the moment, or is only partly written, is left for the next round.
    Private Function Load(path As String) As Device
        Try
            Dim values = ReadBoard(path)
            Return New Device With {.Path = path, .Adresse = CInt(values("Adresse")),
                .Definition = New DeviceDefinition With {.ProductName = values("ProductName"), .SerialNumber = values("SerialNumber")}}
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Private Function Read(device As Device) As ReadData
        Try
            Dim b = ReadBoard(device.Path)("Output").Split(","c).Select(Function(v) Byte.Parse(v)).ToArray()
            If b.Length <> 8 Then Return Nothing
            Return New ReadData With {.RelaisCount1 = b(0), .RelaisCount2 = b(1), .RelaisCount3 = b(2), .RelaisCount4 = b(3),
                .RelaisCount5 = b(4), .RelaisCount6 = b(5), .RelaisCount7 = b(6), .RelaisCount8 = b(7)}
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Private Function ReadBoard(path As String) As Dictionary(Of String, String)
        SyncLock fileLock
            Return File.ReadAllLines(path).Where(Function(l) l.Contains("=")).ToDictionary(
                Function(l) l.Substring(0, l.IndexOf("="c)).Trim(), Function(l) l.Substring(l.IndexOf("="c) + 1).Trim())
        End SyncLock
    End Function
End Class
