''' <summary>
''' Drives one FTDI device through the FTD2XX driver. FTDIopenbyname opens the device and stores its
''' handle in DeviceHandle, which FTDIsend, FTDIreceive and FTDIclose then all use, so open must
''' come first and close last. Received data lands in the public strReadBuffer and BytesRead, and
''' the count sent in BytesWritten. FTDIsend and FTDIreceive set FTDIbusy while they run. Each
''' public function reports its outcome as a status string rather than an exception, so callers must
''' compare the returned text.
''' </summary>
Public Class FTDIinterface
    'Constants
    Const FT_OK = 0
    Const FT_INVALID_HANDLE = 1
    Const FT_DEVICE_NOT_FOUND = 2
    Const FT_DEVICE_NOT_OPENED = 3
    Const FT_IO_ERROR = 4
    Const FT_INSUFFICIENT_RESOURCES = 5
    Const FT_INVALID_PARAMETER = 6
    Const FT_INVALID_ARGS = 16
    Const FT_NOT_SUPPORTED = 17
    Const FT_OTHER_ERROR = 18

    'Open by serial number
    Const FT_OPEN_BY_SERIAL_NUMBER = 1
    'Open by description
    Const FT_OPEN_BY_DESCRIPTION = 2
    'Open by location
    Const FT_OPEN_BY_LOCATION = 4


    Const FT_PURGE_RX = 1
    Const FT_PURGE_TX = 2
    'FTD2XX API funciton prototypes
    Private Declare Function FT_OpenEx Lib "FTD2XX.DLL" (ByVal DeviceName As String, ByVal dwFlag As Integer, ByRef Handle As Integer) As UInt32
    Private Declare Function FT_Close Lib "FTD2XX.DLL" (ByVal Handle As Integer) As UInt32
    Private Declare Function FT_Read Lib "FTD2XX.DLL" (ByVal Handle As Integer, ByVal ptrBuffer As String, ByVal BufferSize As UInt32, ByRef BytesReturned As UInt32) As UInt32
    Private Declare Function FT_Write Lib "FTD2XX.DLL" (ByVal Handle As Integer, ByVal ptrBuffer As String, ByVal BufferSize As UInt32, ByRef BytesWritten As UInt32) As UInt32
    Private Declare Function FT_GetQueueStatus Lib "FTD2XX.DLL" (ByVal Handle As Integer, ByRef RxBytes As UInt32) As UInt32
    Declare Function FT_SetTimeouts Lib "FTD2XX.DLL" (ByVal Handle As UInt32, ByVal ReadTimeout As UInt32, ByVal WriteTimeout As UInt32) As UInt32
    Const Read_Timeout As Integer = 1000
    Const Write_Timeout As Integer = 1000
    Declare Function ShellExecuteA Lib "shell32.dll" Alias "ShellExecuteA" _
    (ByVal Handle As Integer, ByVal Operation _
    As String, ByVal File As String, ByVal Parameters As String, ByVal _
    Directory As String, ByVal ShowCMD As Integer) As UInt32

    'Public Data
    Public strReadBuffer As String
    Public BytesRead As UInt32
    Public FTDIbusy As Boolean  'this signals that a send or receive is in progress and we must wait
    Public BytesWritten As UInt32

    'Private
    Private DeviceHandle As Integer 'this is the handle assigned by Windows

    Public Sub New()
        FTDIbusy = False
    End Sub

    Public Function FTDIopenbyname(ByVal DeviceName As String) As String
        Dim ReturnCode As UInt32
        Dim RxBytes As UInt32

        ReturnCode = 0
        RxBytes = 0

        ' Opening by description means DeviceName must match the device's description string, not
        ' its serial number.
        ReturnCode = FT_OpenEx(DeviceName, FT_OPEN_BY_DESCRIPTION, DeviceHandle) 'open by name
        If ReturnCode <> FT_OK Then
            FTDIopenbyname = "Open failed"
            Exit Function
        End If

        ' If the 1000 ms timeouts cannot be set, the handle is closed before returning so the
        ' device is not left open.
        ReturnCode = FT_SetTimeouts(DeviceHandle, Read_Timeout, Write_Timeout)
        If ReturnCode <> FT_OK Then
            FT_Close(DeviceHandle)
            FTDIopenbyname = "Open failed"
            Exit Function
        End If

        ' Any bytes already waiting in the receive queue are read off here, so a later FTDIreceive
        ' starts on fresh data.
        ReturnCode = FT_GetQueueStatus(DeviceHandle, RxBytes)
        If RxBytes > 0 Then
            If strReadBuffer Is Nothing Then strReadBuffer = ""
            ' FT_Read writes into the string's own memory, so the string is first padded to
            ' RxBytes characters; for example, 5 queued bytes need a 5-character buffer.
            strReadBuffer = strReadBuffer.PadRight(RxBytes)
            ReturnCode = FT_Read(DeviceHandle, strReadBuffer, RxBytes, BytesRead)
        End If
        FTDIopenbyname = "Open Success"
    End Function

    Public Function FTDIreceive(ByVal BytesRequested As Byte) As String
        Dim RxBytes As UInt32
        Dim ReturnCode As UInt32
        Dim EndTime As Double

        RxBytes = 0
        FTDIbusy = True

        ' Timer counts seconds since midnight, so this deadline is one second from now.
        EndTime = DateAndTime.Timer() + 1

        strReadBuffer = ""

        ' The loop polls the queue until it holds at least BytesRequested bytes or the second runs
        ' out. For example, a request of 4 with the queue reporting 2 and then 6 exits with
        ' RxBytes at 6. A request of 0 skips polling, so 0 bytes are read.
        Do While (DateAndTime.Timer() <= EndTime) And (BytesRequested <> 0) And (BytesRequested > RxBytes)

            ReturnCode = FT_GetQueueStatus(DeviceHandle, RxBytes)

        Loop

        ' Running past the deadline counts as failure even if some bytes arrived.
        If DateAndTime.Timer() > EndTime Or ReturnCode <> FT_OK Then
            FTDIbusy = False
            FTDIreceive = "Read failed"
            Exit Function
        End If

        ' All RxBytes queued bytes are read, which can be more than were requested, so
        ' strReadBuffer may hold extra characters.
        strReadBuffer = strReadBuffer.PadRight(RxBytes)
        ReturnCode = FT_Read(DeviceHandle, strReadBuffer, RxBytes, BytesRead)

        FTDIbusy = False
        If ReturnCode <> FT_OK Then
            FTDIreceive = "Read failed"
            Exit Function
        End If
        FTDIreceive = "Read success"

    End Function

    ' the following writes strWriteBuffer to the FT232.
    ' BufferSize is the number of characters in the string
    Public Function FTDIsend(ByVal strWriteBuffer As String) As String
        Dim ReturnCode As UInt32
        Dim BufferSize As UInt32

        FTDIbusy = True
        BytesWritten = 0

        ' Len counts characters, and Declare passes the string as ANSI, so each character goes out
        ' as one byte.
        BufferSize = Len(strWriteBuffer)
        ReturnCode = FT_Write(DeviceHandle, strWriteBuffer, BufferSize, BytesWritten)

        ' A short write, such as 8 of 10 characters, is reported as failure while BytesWritten
        ' still holds 8.
        If ReturnCode <> FT_OK Or Len(strWriteBuffer) <> BytesWritten Then
            FTDIbusy = False
            FTDIsend = "Write Failed"
            Exit Function
        End If

        FTDIbusy = False
        FTDIsend = "Write Success"

    End Function

    Public Function FTDIclose() As String
        Dim RetVal As UInt32

        ' DeviceHandle keeps its old value after closing, whatever the result.
        RetVal = FT_Close(DeviceHandle)

        If RetVal <> FT_OK Then
            FTDIclose = "Close Failed"
        Else
            FTDIclose = "Close Success"
        End If

    End Function

End Class
