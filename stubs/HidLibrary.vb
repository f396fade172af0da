' Stand-in for the Windows USB HID library (a DLL with its interface module) that the program talks
' to the winder through. It is not that library: it offers only the members that the program calls,
' in the same shapes (a report passed as the first byte of a buffer, ByRef), and hands every report
' to the Winder stand-in beside it. Plug, unplug and read are raised on the host form's thread by
' calling the host's OnPlugged, OnUnplugged and OnRead.
Imports System.Runtime.CompilerServices

Public Module HidLibrary

    ' A report is the report number followed by 64 bytes.
    Public Const ReportLength As Integer = 65

    Private host As Object
    Private device As Winder
    Private ReadOnly pending As New System.Collections.Generic.Queue(Of Byte())

    ' Connects the host form and tells it whether the winder is plugged in, as its settings say.
    Public Sub ConnectToHID(ByVal hostForm As Object)
        DisconnectFromHID()
        host = hostForm
        pending.Clear()
        device = New Winder()
        AddHandler device.InputReport, AddressOf OnInputReport
        If device.Plugged Then host.OnPlugged(Winder.DeviceHandle) Else host.OnUnplugged(Winder.DeviceHandle)
    End Sub

    Public Sub DisconnectFromHID()
        If device IsNot Nothing Then device.Halt()
        device = Nothing
        host = Nothing
    End Sub

    Public Function hidGetVendorID(ByVal pHandle As Integer) As Integer
        Return Winder.VendorID
    End Function

    Public Function hidGetProductID(ByVal pHandle As Integer) As Integer
        Return Winder.ProductID
    End Function

    ' Sends one output report to the device with these IDs; False when no such device is plugged.
    Public Function hidWriteEx(ByVal vendorID As Integer, ByVal productID As Integer, ByRef pData As Byte) As Boolean
        If device Is Nothing OrElse Not device.Plugged OrElse vendorID <> Winder.VendorID OrElse productID <> Winder.ProductID Then Return False
        Dim report(ReportLength - 1) As Byte
        For i As Integer = 0 To ReportLength - 1
            report(i) = Unsafe.Add(pData, i)
        Next
        device.Receive(report)
        Return True
    End Function

    ' Copies the oldest input report into the caller's buffer; False when none is waiting.
    Public Function hidRead(ByVal pHandle As Integer, ByRef pData As Byte) As Boolean
        If pending.Count = 0 Then Return False
        Dim report() As Byte = pending.Dequeue()
        For i As Integer = 0 To ReportLength - 1
            Unsafe.Add(pData, i) = report(i)
        Next
        Return True
    End Function

    Private Sub OnInputReport(ByVal report() As Byte)
        If host Is Nothing Then Exit Sub
        pending.Enqueue(report)
        host.OnRead(Winder.DeviceHandle)
    End Sub
End Module
