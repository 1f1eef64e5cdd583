''' <summary>
''' Drives one FTDI device through FTD2XX.DLL, keeping the handle from the open call in DeviceHandle
''' for every later call. FTDIopenbyname has to run first: it opens the device by its description
''' and sets 115200 baud, 8 data bits, 1 stop bit, no parity, no flow control and one-second
''' timeouts. It then drains any bytes already waiting. FTDIreceive and FTDIsend then move data, and
''' FTDIclose releases the handle. Every method reports its outcome as a status string rather than
''' by throwing. Received data is left in the public strReadBuffer and BytesRead fields, and
''' FTDIbusy is true while a send or receive runs.
''' </summary>
Public Class FTDIinterface

    '++++++++++++++++++++++++++++++++++++++++
    '++++++++++++++++++++++++++++++++++++++++
    '++++++++++++++++++++++++++++++++++++++++

    '++++++++++++++++++++++++++++++++++++++++
    'FTD2XX.DLL link information

    Private Declare Function FT_OpenEx Lib "FTD2XX.DLL" (ByVal DeviceName As String, ByVal dwFlag As Integer, ByRef Handle As Integer) As UInteger
    Private Declare Function FT_Close Lib "FTD2XX.DLL" (ByVal Handle As Integer) As UInteger
    ''' <summary>
    ''' The buffer is passed as a String, so callers pad strReadBuffer to the expected byte count
    ''' before each read to give the native side that many characters to fill.
    ''' </summary>
    Private Declare Function FT_Read Lib "FTD2XX.DLL" (ByVal Handle As Integer, ByVal ptrBuffer As String, ByVal BufferSize As UInteger, ByRef BytesReturned As UInteger) As UInteger
    Private Declare Function FT_Write Lib "FTD2XX.DLL" (ByVal Handle As Integer, ByVal ptrBuffer As String, ByVal BufferSize As UInteger, ByRef BytesWritten As UInteger) As UInteger
    Declare Function FT_SetBaudRate Lib "FTD2XX.DLL" (ByVal Handle As UInteger, ByVal BaudRate As Integer) As UInteger
    Declare Function FT_SetDataCharacteristics Lib "FTD2XX.DLL" (ByVal Handle As UInteger, ByVal WordLength As Byte, ByVal StopBits As Byte, ByVal Parity As Byte) As UInteger
    Declare Function FT_SetFlowControl Lib "FTD2XX.DLL" (ByVal Handle As UInteger, ByVal FlowControl As UShort, ByVal XonChar As Byte, ByVal XoffChar As Byte) As UInteger
    Private Declare Function FT_GetQueueStatus Lib "FTD2XX.DLL" (ByVal Handle As Integer, ByRef RxBytes As UInteger) As UInteger
    Declare Function FT_SetTimeouts Lib "FTD2XX.DLL" (ByVal Handle As UInteger, ByVal ReadTimeout As UInteger, ByVal WriteTimeout As UInteger) As UInteger
    Public Declare Function ShellExecuteA Lib "shell32.dll" (ByVal Handle As Integer, ByVal Operation As String, ByVal File As String, ByVal Parameters As String, ByVal Directory As String, ByVal ShowCMD As Integer) As UInteger

    '++++++++++++++++++++++++++++++++++++++++
    'FTD2XX.DLL constant information
    'status codes
    Const FT_OK As Integer = 0
    ''' <summary>
    ''' These are the status codes the D2XX calls return; this class only ever compares a result
    ''' against FT_OK (zero).
    ''' </summary>
    Const FT_INVALID_HANDLE As Integer = 1
    Const FT_DEVICE_NOT_FOUND As Integer = 2
    Const FT_DEVICE_NOT_OPENED As Integer = 3
    Const FT_IO_ERROR As Integer = 4
    Const FT_INSUFFICIENT_RESOURCES As Integer = 5
    Const FT_INVALID_PARAMETER As Integer = 6
    Const FT_INVALID_ARGS As Integer = 16
    Const FT_NOT_SUPPORTED As Integer = 17
    Const FT_OTHER_ERROR As Integer = 18

    'open options
    Const FT_OPEN_BY_SERIAL_NUMBER As Integer = 1
    Const FT_OPEN_BY_DESCRIPTION As Integer = 2
    Const FT_OPEN_BY_LOCATION As Integer = 4


    'baud rate options
    Const FT_BAUD_300 As UInteger = 300
    Const FT_BAUD_600 As UInteger = 600
    Const FT_BAUD_1200 As UInteger = 1200
    Const FT_BAUD_2400 As UInteger = 2400
    Const FT_BAUD_4800 As UInteger = 4800
    Const FT_BAUD_9600 As UInteger = 9600
    Const FT_BAUD_14400 As UInteger = 14400
    Const FT_BAUD_19200 As UInteger = 19200
    Const FT_BAUD_38400 As UInteger = 38400
    Const FT_BAUD_57600 As UInteger = 57600
    Const FT_BAUD_115200 As UInteger = 115200
    Const FT_BAUD_230400 As UInteger = 230400
    Const FT_BAUD_460800 As UInteger = 460800
    Const FT_BAUD_921600 As UInteger = 921600

    'Data characteristics options
    Const FT_BITS_8 As Byte = 8
    Const FT_BITS_7 As Byte = 7
    Const FT_STOP_BITS_1 As Byte = 0
    Const FT_STOP_BITS_2 As Byte = 2
    Const FT_PARITY_NONE As Byte = 0
    Const FT_PARITY_ODD As Byte = 1
    Const FT_PARITY_EVEN As Byte = 2
    Const FT_PARITY_MARK As Byte = 3
    Const FT_PARITY_SPACE As Byte = 4

    'Flow Control options
    Const FT_FLOW_NONE As UShort = 0
    Const FT_FLOW_RTS_CTS As UShort = &H100
    Const FT_FLOW_DTR_DSR As UShort = &H200
    Const FT_FLOW_XON_XOFF As UShort = &H400

    'Purge Receive and Transmit Buffers options
    Const FT_PURGE_RX As Integer = 1
    Const FT_PURGE_TX As Integer = 2

    '++++++++++++++++++++++++++++++++++++++++
    'FTDI custom port settings
    Const Read_Timeout As Integer = 1000
    Const Write_Timeout As Integer = 1000

    '++++++++++++++++++++++++++++++++++++++++
    'FTDI custom global variables
    Public strReadBuffer As String
    Public BytesRead As UInteger
    ''' <summary>
    ''' Set on entry to FTDIsend and FTDIreceive and cleared on every exit path of both.
    ''' </summary>
    Public FTDIbusy As Boolean
    ''' <summary>
    ''' Filled ByRef by FT_OpenEx and reused unchanged by read, write, queue-status and close calls.
    ''' </summary>
    Private DeviceHandle As Integer
    Public BytesWritten As UInteger

    '++++++++++++++++++++++++++++++++++++++++
    '++++++++++++++++++++++++++++++++++++++++
    '++++++++++++++++++++++++++++++++++++++++

    Sub New()
        FTDIbusy = False
    End Sub

    '++++++++++++++++++++++++++++++++++++++++
    '++++++++++++++++++++++++++++++++++++++++
    '++++++++++++++++++++++++++++++++++++++++

    Public Function FTDIopenbyname(ByVal DeviceName As String) As String
        Dim ErrorCode As UInteger = FT_OK
        Dim QueueStatus As UInteger
        QueueStatus = FT_OK

        '++++++++++++++++++++++++++++++++++++++++
        'step one, get the device going
        '++++++++++++++++++++++++++++++++++++++++

        ErrorCode = FT_OpenEx(DeviceName, FT_OPEN_BY_DESCRIPTION, DeviceHandle)

        ' If the open fails, the method returns before any configuration, since there is no valid
        ' handle to configure or close.
        If ErrorCode <> FT_OK Then

            FTDIopenbyname = "Open failed"
            Exit Function

        End If

        '++++++++++++++++++++++++++++++++++++++++
        'step two, set the characteristics
        '++++++++++++++++++++++++++++++++++++++++

        ErrorCode = FT_SetBaudRate(DeviceHandle, 115200)
        ' The four status codes are OR'd together, so any nonzero result makes the check below
        ' fail, but the specific code is lost; for example, 4 Or 6 gives 6.
        ErrorCode = ErrorCode Or FT_SetDataCharacteristics(DeviceHandle, FT_BITS_8, FT_STOP_BITS_1, FT_PARITY_NONE)

        ErrorCode = ErrorCode Or FT_SetFlowControl(DeviceHandle, FT_FLOW_NONE, 0, 0)
        ErrorCode = ErrorCode Or FT_SetTimeouts(DeviceHandle, Read_Timeout, Write_Timeout)

        If ErrorCode <> FT_OK Then

            ' A configuration failure closes the handle, so the device is not left open when "Open
            ' failed" is returned.
            FT_Close(DeviceHandle)
            FTDIopenbyname = "Open failed"
            Exit Function

        End If

        '++++++++++++++++++++++++++++++++++++++++
        'Lastly, purge the receive buffer
        '++++++++++++++++++++++++++++++++++++++++
        ErrorCode = FT_GetQueueStatus(DeviceHandle, QueueStatus)

        ' Any bytes queued before the open are read into strReadBuffer and dropped from the device
        ' queue. For example, 5 waiting bytes pad the buffer to 5 characters and are read. The
        ' drain's error code is not checked, so the method still returns "Open Success".
        If QueueStatus <> 0 Then

            ' PadRight cannot be called on Nothing, so the first open starts from an empty string.
            If strReadBuffer Is Nothing Then strReadBuffer = ""
            strReadBuffer = strReadBuffer.PadRight(CInt(QueueStatus))
            ErrorCode = FT_Read(DeviceHandle, strReadBuffer, QueueStatus, BytesRead)

        End If

        FTDIopenbyname = "Open Success"


    End Function

    ''' <summary>
    ''' Polls the receive queue until at least BytesRequested bytes (at most 255, as a Byte) are
    ''' waiting, then reads everything queued, which may be more than requested. For example, a
    ''' request of 10 with 12 bytes queued at 0.4 s reads 12. A request of 0 skips polling and reads
    ''' zero bytes.
    ''' </summary>
    Public Function FTDIreceive(ByVal BytesRequested As Byte) As String

        Dim ErrorCode As UInteger
        Dim RxBytes As UInteger = 0
        ' The one-second deadline is measured from now, on a clock that does not wrap at midnight.
        Dim Tmr As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()

        ' The buffer is reset to a single space below, so stale data from an earlier read never
        ' carries over.
        FTDIbusy = True

        '++++++++++++++++++++++++++++++++++++++++
        'purge the read buffer, if necessary

        strReadBuffer = " "

        '++++++++++++++++++++++++++++++++++++++++
        'processing

        Do While (Tmr.Elapsed.TotalSeconds <= 1) And (BytesRequested <> 0) And (BytesRequested > RxBytes)
            'get content of read buffer
            ErrorCode = FT_GetQueueStatus(DeviceHandle, RxBytes)

        Loop


        ' Bytes that arrive on the last poll still count as a failure if the clock has passed one
        ' second by this check.
        If Tmr.Elapsed.TotalSeconds > 1 Or ErrorCode <> 0 Then

            FTDIbusy = False
            FTDIreceive = "Read failed"
            Exit Function

        Else

            ' The buffer is padded to the queued byte count, so " " becomes 12 characters when 12
            ' bytes are waiting.
            strReadBuffer = strReadBuffer.PadRight(CInt(RxBytes))
            ErrorCode = FT_Read(DeviceHandle, strReadBuffer, RxBytes, BytesRead)

        End If

        FTDIbusy = False
        ' Success here depends only on FT_Read's status; BytesRead is not compared with RxBytes.
        If ErrorCode <> FT_OK Then FTDIreceive = "Read failed" Else FTDIreceive = "Read success"


    End Function

    ''' <summary>
    ''' Success requires both a zero status from FT_Write and BytesWritten equal to the string
    ''' length.
    ''' </summary>
    Public Function FTDIsend(ByVal strWriteBuffer As String) As String
        Dim ErrorCode As UInteger
        Dim Buffersize As UInteger

        FTDIbusy = True
        BytesWritten = 0

        ' Len returns 0 for Nothing, so a null string is sent as a zero-length write.
        Buffersize = CUInt(Len(strWriteBuffer))
        ErrorCode = FT_Write(DeviceHandle, strWriteBuffer, Buffersize, BytesWritten)

        If ErrorCode <> 0 Or (Len(strWriteBuffer) <> BytesWritten) Then

            FTDIbusy = False
            FTDIsend = "Write Failed"
            Exit Function

        Else

            FTDIbusy = False
            FTDIsend = "Write Success"

        End If


    End Function

    '++++++++++++++++++++++++++++++++++++++++
    Public Function FTDIclose() As String

        Dim ErrorCode As UInteger
        ' DeviceHandle is not cleared after closing, so a second close or a later send passes the
        ' same stale value.
        ErrorCode = FT_Close(DeviceHandle)

        If ErrorCode <> 0 Then

            FTDIclose = "Close Failed"
            Exit Function

        Else

            FTDIclose = "Close Success"
            Exit Function

        End If

    End Function

End Class
