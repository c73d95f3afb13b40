' Drives a device over an RS232 serial link and exposes it to COM clients. Commands are
' comma-separated text lines ending in a carriage return; the public command methods build them
' and SendRS232 writes them. The device answers with "|"-separated frames ending in "€", which
' RS232_Received_Data parses into the read-only properties before raising Connected. Connect must
' open the port first, because SendRS232 silently drops anything while the port is closed. Arming
' a timeout starts a BackgroundWorker that pings every 100 ms until TIMEOUT_DISABLE cancels it, so
' the receive handler, the worker and the caller's thread all use the same port and properties.
Imports System.ComponentModel
Imports System.IO
Imports System.IO.Ports
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.Threading
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.ApplicationServices

''' <summary>
''' ComClass builds a COM class interface from the public members and an event interface from
''' Connected and Disconnected, using the three GUID constants below. ComVisible exposes the type
''' itself to COM.
''' </summary>
<ComClass(YMRS232.ClassId, YMRS232.InterfaceId, YMRS232.EventsId),
 ComVisible(True)>
Public Class YMRS232
    'These GUIDs provide the COM identity for this class
    'and its COM interfaces. If you change them, existing
    'clients will no longer be able to access the class.

    Public Const ClassId As String = "37892814-8212-426F-B6CA-9FB9420FEE11"
    ''' <summary>
    ''' GUID for events
    ''' </summary>
    ''' <remarks></remarks>
    Public Const EventsId As String = "A2311A9D-DD30-4DED-9872-F2C9BFC1415A"
    Public Const InterfaceId As String = "756901E1-00AF-46A0-8FA8-9DB3A5EACA90"

    '------------------------------RS232--------------------------------------
    '-------------------------------------------------------------------------
    Private WithEvents BGW As New BackgroundWorker
    ''' <summary>
    ''' Fixed at 8 data bits, no parity, one stop bit and no handshake; Connect sets the port name
    ''' and baud rate. DataReceived fires only once at least 20 bytes are buffered, so a shorter
    ''' reply frame waits in the buffer until more bytes arrive.
    ''' </summary>
    Private WithEvents COM_Port_RS232 As New SerialPort With {.Handshake = Handshake.None, .Parity = Parity.None, .StopBits = StopBits.One, .DataBits = 8, .ReceivedBytesThreshold = 20, .Encoding = Encoding.GetEncoding("Windows-1252")}

    ''' <summary>
    ''' Raised on the serial port's event thread rather than the caller's, after every recognised
    ''' status frame. Handlers therefore see it on each reply to a ping, not only on the first
    ''' connection, and UI handlers must marshal back to their own thread.
    ''' </summary>
    Public Event Connected()
    ''' <summary>
    ''' Raised only after the "Hardware reset carried out" reply, once the port has already been
    ''' closed.
    ''' </summary>
    Public Event Disconnected()

    ''' <summary>
    ''' Holds the last result of Get_Interval. Because it is a field and not a local, a code that
    ''' matches no case returns whatever the previous call left here, which is 0 before the first
    ''' match.
    ''' </summary>
    Private intzahl As Integer

    ''' <summary>
    ''' Filled once in the constructor. Ports added or removed later do not appear until a new
    ''' instance is made.
    ''' </summary>
    Private mYM_COM_Ports As New List(Of String)
    ''' <summary>
    ''' Set to 0 or 1 from the triggered flag of a status frame, and reset to 0 by the hardware
    ''' reset reply.
    ''' </summary>
    Private mYM_TimeOutTriggered As Byte
    Private mYM_Con_DeviceName As String
    Private mYM_WatchdogStatus As String
    Private mYM_TimeoutStatus As String
    ''' <summary>
    ''' Mirrors the active flag of a status frame as 0 or 1; YM_TimeOutChecked holds the same state
    ''' as a Boolean.
    ''' </summary>
    Private mYM_TimeOutActive As Byte
    Private mYM_SecIndex As Integer
    Private mYM_TimeOutChecked As Boolean
    Private mYM_SerialNr As String
    ''' <summary>
    ''' The YM_OUTPUT and YM_InPut fields are written only by the receive handler, and there only
    ''' with 0 when the matching frame field is blank.
    ''' </summary>
    Private mYM_OUTPUT1 As Integer
    Private mYM_OUTPUT2 As Integer
    Private mYM_OUTPUT3 As Integer
    Private mYM_OUTPUT4 As Integer
    Private mYM_OUTPUT5 As Integer
    Private mYM_OUTPUT6 As Integer
    Private mYM_OUTPUT7 As Integer
    Private mYM_OUTPUT8 As Integer
    Private mYM_InPut1 As Integer
    Private mYM_InPut2 As Integer
    Private mYM_InPut3 As Integer
    Private mYM_InPut4 As Integer
    Private mYM_InPut5 As Integer
    Private mYM_InPut6 As Integer
    Private mYM_InPut7 As Integer
    Private mYM_InPut8 As Integer
    ''' <summary>
    ''' Trimmed data fields of the last status frame in frame order, starting at field 3. A frame
    ''' fills as many as its case reads and leaves the rest from earlier frames.
    ''' </summary>
    Private mYM_Parse1 As String
    Private mYM_Parse2 As String
    Private mYM_Parse3 As String
    Private mYM_Parse4 As String
    Private mYM_Parse5 As String
    Private mYM_Parse6 As String
    Private mYM_Parse7 As String
    Private mYM_Parse8 As String

    ''' <summary>
    ''' Takes a snapshot of the port names the system reports at construction; no port is opened
    ''' here.
    ''' </summary>
    Public Sub New()
        For Each sp As String In IO.Ports.SerialPort.GetPortNames
            YM_COM_Ports.Add(sp)
        Next
    End Sub
    ''' <summary>
    ''' COM port list
    ''' </summary>
    ''' <value>string(list)</value>
    ''' <returns>A list of COM ports</returns>
    Public Property YM_COM_Ports As List(Of String)
        Get
            ' Returns the same list instance each time, so a change a caller makes to it is seen
            ' by every later reader.
            Return mYM_COM_Ports
        End Get
        Private Set(value As List(Of String))
            mYM_COM_Ports = value
        End Set
    End Property

    ''' <summary>
    ''' Holds "SN: " followed by the trimmed field 2 of the last status frame, for example "SN: 42".
    ''' </summary>
    Public Property YM_SerialNR As String
        Get
            Return mYM_SerialNr
        End Get
        Private Set(value As String)
            mYM_SerialNr = value
        End Set
    End Property

    Public Property YM_TimeOutTriggered As Byte
        Get
            Return mYM_TimeOutTriggered
        End Get
        Private Set(value As Byte)
            mYM_TimeOutTriggered = value
        End Set
    End Property

    ''' <summary>
    ''' Field 1 of the last status frame, stored untrimmed, unlike every other field the handler
    ''' reads.
    ''' </summary>
    Public Property YM_Con_DeviceName As String
        Get
            Return mYM_Con_DeviceName
        End Get
        Private Set(value As String)
            mYM_Con_DeviceName = value
        End Set
    End Property

    ''' <summary>
    ''' Set to an empty string on every recognised status frame; nothing in this class sets any
    ''' other value.
    ''' </summary>
    Public Property YM_WatchdogStatus As String
        Get
            Return mYM_WatchdogStatus
        End Get
        Private Set(value As String)
            mYM_WatchdogStatus = value
        End Set
    End Property

    ''' <summary>
    ''' The text "TimeOut = " plus the trimmed triggered flag, for example "TimeOut = 1". It is set
    ''' even when the flag is neither 0 nor 1, and in that case YM_TimeOutTriggered keeps its old
    ''' value.
    ''' </summary>
    Public Property YM_TimeoutStatus As String
        Get
            Return mYM_TimeoutStatus
        End Get
        Private Set(value As String)
            mYM_TimeoutStatus = value
        End Set
    End Property

    ''' <summary>
    ''' Every setter in this class is private. All values are filled by the receive handler, and COM
    ''' and .NET callers can only read them.
    ''' </summary>
    Public Property YM_OUTPUT1 As Integer
        Get
            Return mYM_OUTPUT1
        End Get
        Private Set(value As Integer)
            mYM_OUTPUT1 = value
        End Set
    End Property

    Public Property YM_OUTPUT2 As Integer
        Get
            Return mYM_OUTPUT2
        End Get
        Private Set(value As Integer)
            mYM_OUTPUT2 = value
        End Set
    End Property

    Public Property YM_OUTPUT3 As Integer
        Get
            Return mYM_OUTPUT3
        End Get
        Private Set(value As Integer)
            mYM_OUTPUT3 = value
        End Set
    End Property

    Public Property YM_OUTPUT4 As Integer
        Get
            Return mYM_OUTPUT4
        End Get
        Private Set(value As Integer)
            mYM_OUTPUT4 = value
        End Set
    End Property

    Public Property YM_OUTPUT5 As Integer
        Get
            Return mYM_OUTPUT5
        End Get
        Private Set(value As Integer)
            mYM_OUTPUT5 = value
        End Set
    End Property

    Public Property YM_OUTPUT6 As Integer
        Get
            Return mYM_OUTPUT6
        End Get
        Private Set(value As Integer)
            mYM_OUTPUT6 = value
        End Set
    End Property

    Public Property YM_OUTPUT7 As Integer
        Get
            Return mYM_OUTPUT7
        End Get
        Private Set(value As Integer)
            mYM_OUTPUT7 = value
        End Set
    End Property

    Public Property YM_OUTPUT8 As Integer
        Get
            Return mYM_OUTPUT8
        End Get
        Private Set(value As Integer)
            mYM_OUTPUT8 = value
        End Set
    End Property

    Public Property YM_InPut1 As Integer
        Get
            Return mYM_InPut1
        End Get
        Private Set(value As Integer)
            mYM_InPut1 = value
        End Set
    End Property

    Public Property YM_InPut2 As Integer
        Get
            Return mYM_InPut2
        End Get
        Private Set(value As Integer)
            mYM_InPut2 = value
        End Set
    End Property

    Public Property YM_InPut3 As Integer
        Get
            Return mYM_InPut3
        End Get
        Private Set(value As Integer)
            mYM_InPut3 = value
        End Set
    End Property

    Public Property YM_InPut4 As Integer
        Get
            Return mYM_InPut4
        End Get
        Private Set(value As Integer)
            mYM_InPut4 = value
        End Set
    End Property

    Public Property YM_InPut5 As Integer
        Get
            Return mYM_InPut5
        End Get
        Private Set(value As Integer)
            mYM_InPut5 = value
        End Set
    End Property

    Public Property YM_InPut6 As Integer
        Get
            Return mYM_InPut6
        End Get
        Private Set(value As Integer)
            mYM_InPut6 = value
        End Set
    End Property

    Public Property YM_InPut7 As Integer
        Get
            Return mYM_InPut7
        End Get
        Private Set(value As Integer)
            mYM_InPut7 = value
        End Set
    End Property

    Public Property YM_InPut8 As Integer
        Get
            Return mYM_InPut8
        End Get
        Private Set(value As Integer)
            mYM_InPut8 = value
        End Set
    End Property

    ''' <summary>
    ''' YM_Parse1 always comes from field 3, whichever case reads the frame. In the mixed output and
    ''' input frames the outputs come first in the Parse slots and the inputs follow in higher ones.
    ''' </summary>
    Public Property YM_Parse1 As String
        Get
            Return mYM_Parse1
        End Get
        Private Set(value As String)
            mYM_Parse1 = value
        End Set
    End Property

    Public Property YM_Parse2 As String
        Get
            Return mYM_Parse2
        End Get
        Private Set(value As String)
            mYM_Parse2 = value
        End Set
    End Property

    Public Property YM_Parse3 As String
        Get
            Return mYM_Parse3
        End Get
        Private Set(value As String)
            mYM_Parse3 = value
        End Set
    End Property

    Public Property YM_Parse4 As String
        Get
            Return mYM_Parse4
        End Get
        Private Set(value As String)
            mYM_Parse4 = value
        End Set
    End Property

    Public Property YM_Parse5 As String
        Get
            Return mYM_Parse5
        End Get
        Private Set(value As String)
            mYM_Parse5 = value
        End Set
    End Property

    Public Property YM_Parse6 As String
        Get
            Return mYM_Parse6
        End Get
        Private Set(value As String)
            mYM_Parse6 = value
        End Set
    End Property

    Public Property YM_Parse7 As String
        Get
            Return mYM_Parse7
        End Get
        Private Set(value As String)
            mYM_Parse7 = value
        End Set
    End Property

    Public Property YM_Parse8 As String
        Get
            Return mYM_Parse8
        End Get
        Private Set(value As String)
            mYM_Parse8 = value
        End Set
    End Property

    Public Property YM_TimeOutActive As Byte
        Get
            Return mYM_TimeOutActive
        End Get
        Private Set(value As Byte)
            mYM_TimeOutActive = value
        End Set
    End Property

    ''' <summary>
    ''' The index Get_Interval returns for the interval field: 0 to 48 for the known codes.
    ''' </summary>
    Public Property YM_SecIndex As Integer
        Get
            Return mYM_SecIndex
        End Get
        Private Set(value As Integer)
            mYM_SecIndex = value
        End Set
    End Property

    ''' <summary>
    ''' True when the active flag is "1" and False when it is "0"; any other flag leaves it
    ''' unchanged.
    ''' </summary>
    Public Property YM_TimeOutChecked As Boolean
        Get
            Return mYM_TimeOutChecked
        End Get
        Private Set(value As Boolean)
            mYM_TimeOutChecked = value
        End Set
    End Property

    ''' <summary>
    ''' Returns True as soon as the port opens and the ping is written, before the device replies.
    ''' The reply arrives in RS232_Received_Data, which raises Connected. Both parameters are ByRef
    ''' but never assigned. Any failure, such as a missing, busy or already open port, is caught and
    ''' reported as False.
    ''' </summary>
    Public Function Connect(ByRef ComPort_Name As String, ByRef BaudRate As Integer) As Boolean
        Try
            ' Execution continues after the message box, so the empty name still reaches PortName,
            ' and the resulting exception makes Connect return False.
            If ComPort_Name = "" Then
                MsgBox("Please select COM port", MsgBoxStyle.Critical, "NorsaDex")
            End If
            COM_Port_RS232.PortName = ComPort_Name
            COM_Port_RS232.BaudRate = BaudRate
            ' Open must come before PING_SEND, because SendRS232 writes nothing while the port is
            ' closed.
            COM_Port_RS232.Open()
            PING_SEND()
            Return True
        Catch ex As Exception

            Return False
        End Try
    End Function

    ''' <summary>
    ''' Only IOException and InvalidOperationException are turned into False; other exceptions reach
    ''' the caller. Closing the port does not cancel the ping worker, and SendRS232 drops that
    ''' worker's later pings while the port is closed.
    ''' </summary>
    Public Function Close_RS232_Port() As Boolean
        Try
            COM_Port_RS232.Close()
            Application.DoEvents()
            Return True
        Catch ex As IO.IOException

            Return False
        Catch ex As InvalidOperationException

            Return False
        End Try
    End Function

    ''' <summary>
    ''' Equivalent to COM_Port_RS232.IsOpen; the Catch turns any exception into False.
    ''' </summary>
    Public Function Is_Port_Open() As Boolean
        Try
            If COM_Port_RS232.IsOpen Then
                Return True
            ElseIf COM_Port_RS232.IsOpen = False Then
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sends "0,1,0,0,0,". If the device answers with "Hardware reset carried out", the receive
    ''' handler closes the port and raises Disconnected.
    ''' </summary>
    Public Sub HW_RESET()
        SendRS232("0,1,0,0,0,")
    End Sub

    ''' <summary>
    ''' Sends the ping command "0,1,2,0,0,". Connect sends it once, and the worker sends it every
    ''' 100 ms while a timeout is armed. Replies to it are handled like any other status frame.
    ''' </summary>
    Private Sub PING_SEND()
        SendRS232("0,1,2,0,0,")
    End Sub

    Public Sub TIMEOUT_INTERVAL_AND_CHANNEL_64(TOvalue As Byte, Ch1 As Byte, Ch2 As Byte, Ch3 As Byte, Ch4 As Byte, Ch5 As Byte, Ch6 As Byte, Ch7 As Byte, Ch8 As Byte)
        Try
            ' Each Byte is written as decimal text. For example, TOvalue 10 and Ch1 3 give
            ' "0,1,1,10,1,3,". RunWorkerAsync throws if the worker is still running, and that
            ' exception is swallowed here. Re-arming therefore resends the command but keeps the
            ' existing ping loop. TIMEOUT_DISABLE waits for the cancelled worker to finish, so
            ' arming after it starts a new loop.
            SendRS232("0,1,1," & TOvalue & ",1," & Ch1 & "," & Ch2 & "," & Ch3 & "," & Ch4 & "," & Ch5 & "," & Ch6 & "," & Ch7 & "," & Ch8 & ",")
            ' TIMEOUT_DISABLE calls CancelAsync, which throws unless WorkerSupportsCancellation
            ' has been set to True.
            BGW.WorkerSupportsCancellation = True
            BGW.WorkerReportsProgress = True
            BGW.RunWorkerAsync()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Builds the same frame and starts the same worker as the 64 variant, but with four channel
    ''' bytes. For example, TOvalue 5 and channels 1, 2, 3, 4 give "0,1,1,5,1,1,2,3,4,".
    ''' </summary>
    Public Sub TIMEOUT_INTERVAL_AND_CHANNEL_32(TOvalue As Byte, Ch1 As Byte, Ch2 As Byte, Ch3 As Byte, Ch4 As Byte)
        Try
            SendRS232("0,1,1," & TOvalue & ",1," & Ch1 & "," & Ch2 & "," & Ch3 & "," & Ch4 & ",")
            BGW.WorkerSupportsCancellation = True
            BGW.WorkerReportsProgress = True
            BGW.RunWorkerAsync()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as the 64 variant with two channel bytes, for example "0,1,1,5,1,1,2,".
    ''' </summary>
    Public Sub TIMEOUT_INTERVAL_AND_CHANNEL_16(TOvalue As Byte, Ch1 As Byte, Ch2 As Byte)
        Try
            SendRS232("0,1,1," & TOvalue & ",1," & Ch1 & "," & Ch2 & ",")
            BGW.WorkerSupportsCancellation = True
            BGW.WorkerReportsProgress = True
            BGW.RunWorkerAsync()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Takes one channel byte; the frame it sends is identical to the one
    ''' TIMEOUT_INTERVAL_AND_CHANNEL_4 sends.
    ''' </summary>
    Public Sub TIMEOUT_INTERVAL_AND_CHANNEL_8(TOvalue As Byte, Ch1 As Byte)
        Try
            SendRS232("0,1,1," & TOvalue & ",1," & Ch1 & ",")
            BGW.WorkerSupportsCancellation = True
            BGW.WorkerReportsProgress = True
            BGW.RunWorkerAsync()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Sends the same frame as TIMEOUT_INTERVAL_AND_CHANNEL_8.
    ''' </summary>
    Public Sub TIMEOUT_INTERVAL_AND_CHANNEL_4(TOvalue As Byte, Ch1 As Byte)
        Try
            SendRS232("0,1,1," & TOvalue & ",1," & Ch1 & ",")
            BGW.WorkerSupportsCancellation = True
            BGW.WorkerReportsProgress = True
            BGW.RunWorkerAsync()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Sends the same frame as TIMEOUT_INTERVAL_AND_CHANNEL_32; only the name differs.
    ''' </summary>
    Public Sub TIMEOUT_INTERVAL_AND_CHANNEL_HYBRID32(TOvalue As Byte, Ch1 As Byte, Ch2 As Byte, Ch3 As Byte, Ch4 As Byte)
        Try
            SendRS232("0,1,1," & TOvalue & ",1," & Ch1 & "," & Ch2 & "," & Ch3 & "," & Ch4 & ",")
            BGW.WorkerSupportsCancellation = True
            BGW.WorkerReportsProgress = True
            BGW.RunWorkerAsync()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Sends the same frame as TIMEOUT_INTERVAL_AND_CHANNEL_16.
    ''' </summary>
    Public Sub TIMEOUT_INTERVAL_AND_CHANNEL_HYBRID16(TOvalue As Byte, Ch1 As Byte, Ch2 As Byte)
        Try
            SendRS232("0,1,1," & TOvalue & ",1," & Ch1 & "," & Ch2 & ",")
            BGW.WorkerSupportsCancellation = True
            BGW.WorkerReportsProgress = True
            BGW.RunWorkerAsync()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Sends the same frame as TIMEOUT_INTERVAL_AND_CHANNEL_8.
    ''' </summary>
    Public Sub TIMEOUT_INTERVAL_AND_CHANNEL_HYBRID8(TOvalue As Byte, Ch1 As Byte)
        Try
            SendRS232("0,1,1," & TOvalue & ",1," & Ch1 & ",")
            BGW.WorkerSupportsCancellation = True
            BGW.WorkerReportsProgress = True
            BGW.RunWorkerAsync()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Cancels the worker, sends "0,0,0,0,0,", then blocks the calling thread while pumping
    ''' messages. The wait ends within about one 100 ms cycle, because the worker checks for
    ''' cancellation after each sleep and ping.
    ''' </summary>
    Public Sub TIMEOUT_DISABLE()
        ' The worker may still be sleeping, and it can send one more ping after the disable
        ' command below. The wait until it has finished lets the next TIMEOUT_INTERVAL_AND_CHANNEL
        ' call start a new ping loop instead of failing on the busy worker.
        BGW.CancelAsync()
        SendRS232("0,0,0,0,0,")
        Do While BGW.IsBusy
            Application.DoEvents()
        Loop
    End Sub

    ''' <summary>
    ''' Sends "1," followed by each string and a comma. For example, "255" and seven "0" values give
    ''' "1,255,0,0,0,0,0,0,0,". The strings go out unchecked, so a value that contains a comma adds
    ''' fields to the frame.
    ''' </summary>
    Public Sub SEND_STATUS_64(SendeByte1 As String,
                           SendeByte2 As String,
                           SendeByte3 As String,
                           SendeByte4 As String,
                           SendeByte5 As String,
                           SendeByte6 As String,
                           SendeByte7 As String,
                           SendeByte8 As String)

        SendRS232("1," & SendeByte1 & "," & SendeByte2 & "," & SendeByte3 & "," & SendeByte4 & "," & SendeByte5 & "," & SendeByte6 & "," & SendeByte7 & "," & SendeByte8 & ",")
    End Sub
    ''' <summary>
    ''' Four values; for example "1", "2", "3", "4" give "1,1,2,3,4,".
    ''' </summary>
    Public Sub SEND_STATUS_32(SendeByte1 As String,
                           SendeByte2 As String,
                           SendeByte3 As String,
                           SendeByte4 As String)
        SendRS232("1," & SendeByte1 & "," & SendeByte2 & "," & SendeByte3 & "," & SendeByte4 & ",")
    End Sub

    ''' <summary>
    ''' Two values; for example "12", "0" give "1,12,0,".
    ''' </summary>
    Public Sub SEND_STATUS_16(SendeByte1 As String, SendeByte2 As String)
        SendRS232("1," & SendeByte1 & "," & SendeByte2 & ",")
    End Sub

    ''' <summary>
    ''' One value; the frame is identical to the ones from SEND_STATUS_4 and SEND_STATUS_HYBRID8.
    ''' </summary>
    Public Sub SEND_STATUS_8(SendeByte1 As String)
        SendRS232("1," & SendeByte1 & ",")
    End Sub

    Public Sub SEND_STATUS_4(SendeByte1 As String)
        SendRS232("1," & SendeByte1 & ",")
    End Sub

    ''' <summary>
    ''' Sends the same frame as SEND_STATUS_32.
    ''' </summary>
    Public Sub SEND_STATUS_HYBRID32(SendeByte1 As String,
                           SendeByte2 As String,
                           SendeByte3 As String,
                           SendeByte4 As String)
        SendRS232("1," & SendeByte1 & "," & SendeByte2 & "," & SendeByte3 & "," & SendeByte4 & ",")
    End Sub
    ''' <summary>
    ''' Sends the same frame as SEND_STATUS_16.
    ''' </summary>
    Public Sub SEND_STATUS_HYBRID16(SendeByte1 As String, SendeByte2 As String)
        SendRS232("1," & SendeByte1 & "," & SendeByte2 & ",")
    End Sub

    Public Sub SEND_STATUS_HYBRID8(SendeByte1 As String)
        SendRS232("1," & SendeByte1 & ",")
    End Sub
    ''' <summary>
    ''' Creates a new InfoBox on each call and shows it modally; the method returns only after the
    ''' dialog closes.
    ''' </summary>
    Public Sub CALL_ABOUT_BOX()
        Dim fi As New InfoBox
        fi.ShowDialog()
    End Sub

    '-------------------------------------------------------------------------
    '-------------------------------------------------------------------------
    'http://stackoverflow.com/questions/4183225/how-to-determine-if-a-variable-is-null-or-empty-string-in-vb-net
    Private Sub RS232_Received_Data() Handles COM_Port_RS232.DataReceived
        ' Blocks on the serial event thread until the "€" terminator arrives, then splits the
        ' frame on "|". The port's Windows-1252 encoding gives "€" a single-byte form, so the
        ' terminator is matched byte for byte. Field 0 selects the case below, field 1 becomes the
        ' device name and field 2 the serial number. A frame with fewer fields than its case reads
        ' is dropped at the first missing field, without Connected; properties set before that
        ' field keep their new values.
        Dim daten As String() = Split(COM_Port_RS232.ReadTo("€"), "|")
        ' Only field 0 is trimmed before matching. An unknown command, including a frame with no
        ' "|" at all, matches no case, changes nothing and raises no event.
        Dim Comand = CType(daten(0).Trim, String)

        ' ReadTo and Split sit outside this Try, so it catches only the index errors of short
        ' frames; any other exception propagates out of the handler.
        Try
        Select Case Comand
            ' This runs on the serial event thread, so the port is closed from inside its own
            ' DataReceived handler, and Disconnected fires afterwards.
            Case "Hardware reset carried out"
                YM_TimeOutTriggered = 0
                Me.Close_RS232_Port()
                RaiseEvent Disconnected()
            ' Field layout is 3 data, 4 active flag, 5 interval code and 6 triggered flag, so the
            ' frame needs at least 7 fields. For example, "53|Dev|42|7|1|27|0" gives Parse1 "7",
            ' TimeOutActive 1, SecIndex 0, TimeOutTriggered 0 and SerialNR "SN: 42".
            Case "53", "54", "55"
                YM_Con_DeviceName = daten(1)
                YM_WatchdogStatus = ""
                ' Any value other than "0" or "1" leaves YM_TimeOutTriggered unchanged.
                If daten(6).Trim = "0" Then
                    YM_TimeOutTriggered = 0
                ElseIf daten(6).Trim = "1" Then
                    YM_TimeOutTriggered = 1
                End If
                YM_TimeoutStatus = "TimeOut = " & daten(6).Trim

                ' A blank field resets YM_OUTPUT1 to 0; the text itself goes to YM_Parse1 either
                ' way.
                If daten(3).Trim = "" Then
                    YM_OUTPUT1 = 0
                End If

                YM_Parse1 = daten(3).Trim

                ' An active flag of "0" or "1" refreshes SecIndex from the interval field. Any
                ' other value leaves the active, interval and checked state from the previous
                ' frame.
                If daten(4).Trim = "0" Then
                    YM_TimeOutActive = 0
                    YM_SecIndex = Get_Interval(daten(5).Trim)
                    YM_TimeOutChecked = False
                ElseIf daten(4).Trim = "1" Then
                    YM_TimeOutActive = 1
                    YM_SecIndex = Get_Interval(daten(5).Trim)
                    YM_TimeOutChecked = True
                End If
                YM_SerialNR = "SN: " & daten(2).Trim
                ' Connected fires only after every field of this case has been read, so handlers
                ' see a complete set of properties from this frame.
                RaiseEvent Connected()
            ' Two data fields at 3 and 4, then active at 5, interval at 6 and triggered at 7, so
            ' the frame needs at least 8 fields.
            Case "56", "57", "58"
                YM_Con_DeviceName = daten(1)
                YM_WatchdogStatus = ""
                If daten(7).Trim = "0" Then
                    YM_TimeOutTriggered = 0
                ElseIf daten(7).Trim = "1" Then
                    YM_TimeOutTriggered = 1
                End If
                YM_TimeoutStatus = "TimeOut = " & daten(7).Trim

                If daten(3).Trim = "" Then
                    YM_OUTPUT1 = 0
                End If
                If daten(4).Trim = "" Then
                    YM_OUTPUT2 = 0
                End If

                YM_Parse1 = daten(3).Trim
                YM_Parse2 = daten(4).Trim


                If daten(5).Trim = "0" Then
                    YM_TimeOutActive = 0
                    YM_SecIndex = Get_Interval(daten(6).Trim)
                    YM_TimeOutChecked = False
                ElseIf daten(5).Trim = "1" Then
                    YM_TimeOutActive = 1
                    YM_SecIndex = Get_Interval(daten(6).Trim)
                    YM_TimeOutChecked = True
                End If
                YM_SerialNR = "SN: " & daten(2).Trim
                RaiseEvent Connected()
            ' Four data fields at 3 to 6, then active at 7, interval at 8 and triggered at 9, so
            ' the frame needs at least 10 fields.
            Case "59", "60", "61"
                YM_Con_DeviceName = daten(1)
                YM_WatchdogStatus = ""
                If daten(9).Trim = "0" Then
                    YM_TimeOutTriggered = 0
                ElseIf daten(9).Trim = "1" Then
                    YM_TimeOutTriggered = 1
                End If
                YM_TimeoutStatus = "TimeOut = " & daten(9).Trim

                If daten(3).Trim = "" Then
                    YM_OUTPUT1 = 0
                End If
                If daten(4).Trim = "" Then
                    YM_OUTPUT2 = 0
                End If
                If daten(5).Trim = "" Then
                    YM_OUTPUT3 = 0
                End If
                If daten(6).Trim = "" Then
                    YM_OUTPUT4 = 0
                End If

                YM_Parse1 = daten(3).Trim
                YM_Parse2 = daten(4).Trim

                YM_Parse3 = daten(5).Trim
                YM_Parse4 = daten(6).Trim

                If daten(7).Trim = "0" Then
                    YM_TimeOutActive = 0
                    YM_SecIndex = Get_Interval(daten(8).Trim)
                    YM_TimeOutChecked = False
                ElseIf daten(7).Trim = "1" Then
                    YM_TimeOutActive = 1
                    YM_SecIndex = Get_Interval(daten(8).Trim)
                    YM_TimeOutChecked = True
                End If
                YM_SerialNR = "SN: " & daten(2).Trim
                RaiseEvent Connected()
                '-------------------------------------------------------------------------
                '-------------------------------------------------------------------------
            Case "62", "63", "64"
                ' Eight data fields at 3 to 10, then active at 11, interval at 12 and triggered at
                ' 13, so the frame needs at least 14 fields.
                YM_Con_DeviceName = daten(1)
                YM_WatchdogStatus = ""
                If daten(13).Trim = "0" Then
                    YM_TimeOutTriggered = 0
                ElseIf daten(13).Trim = "1" Then
                    YM_TimeOutTriggered = 1
                End If
                YM_TimeoutStatus = "TimeOut = " & daten(13).Trim

                If daten(3).Trim = "" Then
                    YM_OUTPUT1 = 0
                End If
                If daten(4).Trim = "" Then
                    YM_OUTPUT2 = 0
                End If
                If daten(5).Trim = "" Then
                    YM_OUTPUT3 = 0
                End If
                If daten(6).Trim = "" Then
                    YM_OUTPUT4 = 0
                End If
                If daten(7).Trim = "" Then
                    YM_OUTPUT5 = 0
                End If
                If daten(8).Trim = "" Then
                    YM_OUTPUT6 = 0
                End If
                If daten(9).Trim = "" Then
                    YM_OUTPUT7 = 0
                End If
                If daten(10).Trim = "" Then
                    YM_OUTPUT8 = 0
                End If

                YM_Parse1 = daten(3).Trim
                YM_Parse2 = daten(4).Trim
                YM_Parse3 = daten(5).Trim
                YM_Parse4 = daten(6).Trim
                YM_Parse5 = daten(7).Trim
                YM_Parse6 = daten(8).Trim
                YM_Parse7 = daten(9).Trim
                YM_Parse8 = daten(10).Trim


                If daten(11).Trim = "0" Then
                    YM_TimeOutActive = 0
                    YM_SecIndex = Get_Interval(daten(12).Trim)
                    YM_TimeOutChecked = False
                ElseIf daten(11).Trim = "1" Then
                    YM_TimeOutActive = 1
                    YM_SecIndex = Get_Interval(daten(12).Trim)
                    YM_TimeOutChecked = True
                End If
                YM_SerialNR = "SN: " & daten(2).Trim
                RaiseEvent Connected()
                '-------------------------------------------------------------------------
                '-------------------------------------------------------------------------
            Case "66"
                ' Input-only frames carry no timeout fields. Command 66 reads one data field at 3
                ' and needs 4 fields; 67, 68 and 69 read two, four and eight data fields from
                ' field 3 on. None of these cases touches the timeout properties.
                YM_Con_DeviceName = daten(1)
                YM_WatchdogStatus = ""
                If daten(3).Trim = "" Then
                    YM_InPut1 = 0
                End If

                YM_Parse1 = daten(3).Trim
                YM_SerialNR = "SN: " & daten(2).Trim
                RaiseEvent Connected()
            Case "67"
                YM_Con_DeviceName = daten(1)
                YM_WatchdogStatus = ""
                If daten(3).Trim = "" Then
                    YM_InPut1 = 0

                End If
                If daten(4).Trim = "" Then
                    YM_InPut2 = 0
                End If
                YM_Parse1 = daten(3).Trim
                YM_Parse2 = daten(4).Trim
                YM_SerialNR = "SN: " & daten(2).Trim
                RaiseEvent Connected()

            Case "68"
                YM_Con_DeviceName = daten(1)
                YM_WatchdogStatus = ""
                If daten(3).Trim = "" Then
                    YM_InPut1 = 0

                End If
                If daten(4).Trim = "" Then
                    YM_InPut2 = 0
                End If
                If daten(5).Trim = "" Then
                    YM_InPut3 = 0

                End If
                If daten(6).Trim = "" Then
                    YM_InPut4 = 0
                End If
                YM_Parse1 = daten(3).Trim
                YM_Parse2 = daten(4).Trim
                YM_Parse3 = daten(5).Trim
                YM_Parse4 = daten(6).Trim
                YM_SerialNR = "SN: " & daten(2).Trim
                RaiseEvent Connected()
            Case "69"
                YM_Con_DeviceName = daten(1)
                YM_WatchdogStatus = ""
                If daten(3).Trim = "" Then
                    YM_InPut1 = 0
                End If
                If daten(4).Trim = "" Then
                    YM_InPut2 = 0
                End If
                If daten(5).Trim = "" Then
                    YM_InPut3 = 0
                End If
                If daten(6).Trim = "" Then
                    YM_InPut4 = 0
                End If

                If daten(7).Trim = "" Then
                    YM_InPut5 = 0
                End If
                If daten(8).Trim = "" Then
                    YM_InPut6 = 0
                End If
                If daten(9).Trim = "" Then
                    YM_InPut7 = 0
                End If
                If daten(10).Trim = "" Then
                    YM_InPut8 = 0
                End If

                YM_Parse1 = daten(3).Trim
                YM_Parse2 = daten(4).Trim
                YM_Parse3 = daten(5).Trim
                YM_Parse4 = daten(6).Trim

                YM_Parse5 = daten(7).Trim
                YM_Parse6 = daten(8).Trim
                YM_Parse7 = daten(9).Trim
                YM_Parse8 = daten(10).Trim
                YM_SerialNR = "SN: " & daten(2).Trim
                RaiseEvent Connected()
            ' Mixed frame with the output at 3 and the input at 4, then active at 5, interval at 6
            ' and triggered at 7, the same positions as 56 to 58. Parse1 holds the output and
            ' Parse2 the input.
            Case "70", "71"
                YM_Con_DeviceName = daten(1)
                YM_WatchdogStatus = ""
                If daten(7).Trim = "0" Then
                    YM_TimeOutTriggered = 0
                ElseIf daten(7).Trim = "1" Then
                    YM_TimeOutTriggered = 1
                End If
                YM_TimeoutStatus = "TimeOut = " & daten(7).Trim

                If daten(3).Trim = "" Then
                    YM_OUTPUT1 = 0
                End If
                If daten(4).Trim = "" Then
                    YM_InPut1 = 0
                End If

                YM_Parse1 = daten(3).Trim
                YM_Parse2 = daten(4).Trim


                If daten(5).Trim = "0" Then
                    YM_TimeOutActive = 0
                    YM_SecIndex = Get_Interval(daten(6).Trim)
                    YM_TimeOutChecked = False
                ElseIf daten(5).Trim = "1" Then
                    YM_TimeOutActive = 1
                    YM_SecIndex = Get_Interval(daten(6).Trim)
                    YM_TimeOutChecked = True
                End If
                YM_SerialNR = "SN: " & daten(2).Trim
                RaiseEvent Connected()
            ' Two outputs at 3 and 4 and two inputs at 5 and 6, then the timeout fields at 7 to 9,
            ' as in 59 to 61.
            Case "72", "73"
                YM_Con_DeviceName = daten(1)
                YM_WatchdogStatus = ""
                If daten(9).Trim = "0" Then
                    YM_TimeOutTriggered = 0
                ElseIf daten(9).Trim = "1" Then
                    YM_TimeOutTriggered = 1
                End If
                YM_TimeoutStatus = "TimeOut = " & daten(9).Trim

                If daten(3).Trim = "" Then
                    YM_OUTPUT1 = 0
                End If
                If daten(4).Trim = "" Then
                    YM_OUTPUT2 = 0
                End If
                If daten(5).Trim = "" Then
                    YM_InPut1 = 0
                End If
                If daten(6).Trim = "" Then
                    YM_InPut2 = 0
                End If

                YM_Parse1 = daten(3).Trim
                YM_Parse2 = daten(4).Trim
                YM_Parse3 = daten(5).Trim
                YM_Parse4 = daten(6).Trim


                If daten(7).Trim = "0" Then
                    YM_TimeOutActive = 0
                    YM_SecIndex = Get_Interval(daten(8).Trim)
                    YM_TimeOutChecked = False
                ElseIf daten(7).Trim = "1" Then
                    YM_TimeOutActive = 1
                    YM_SecIndex = Get_Interval(daten(8).Trim)
                    YM_TimeOutChecked = True
                End If
                YM_SerialNR = "SN: " & daten(2).Trim
                RaiseEvent Connected()
            ' Four outputs at 3 to 6 and four inputs at 7 to 10, then the timeout fields at 11 to
            ' 13, as in 62 to 64.
            Case "74", "75"
                YM_Con_DeviceName = daten(1)
                YM_WatchdogStatus = ""
                If daten(13).Trim = "0" Then
                    YM_TimeOutTriggered = 0
                ElseIf daten(13).Trim = "1" Then
                    YM_TimeOutTriggered = 1
                End If
                YM_TimeoutStatus = "TimeOut = " & daten(13).Trim

                If daten(3).Trim = "" Then
                    YM_OUTPUT1 = 0
                End If
                If daten(4).Trim = "" Then
                    YM_OUTPUT2 = 0
                End If
                If daten(5).Trim = "" Then
                    YM_OUTPUT3 = 0
                End If
                If daten(6).Trim = "" Then
                    YM_OUTPUT4 = 0
                End If

                If daten(7).Trim = "" Then
                    YM_InPut1 = 0
                End If

                If daten(8).Trim = "" Then
                    YM_InPut2 = 0
                End If
                If daten(9).Trim = "" Then
                    YM_InPut3 = 0
                End If
                If daten(10).Trim = "" Then
                    YM_InPut4 = 0
                End If

                YM_Parse1 = daten(3).Trim
                YM_Parse2 = daten(4).Trim
                YM_Parse3 = daten(5).Trim
                YM_Parse4 = daten(6).Trim
                YM_Parse5 = daten(7).Trim
                YM_Parse6 = daten(8).Trim
                YM_Parse7 = daten(9).Trim
                YM_Parse8 = daten(10).Trim

                If daten(11).Trim = "0" Then
                    YM_TimeOutActive = 0
                    YM_SecIndex = Get_Interval(daten(12).Trim)
                    YM_TimeOutChecked = False
                ElseIf daten(11).Trim = "1" Then
                    YM_TimeOutActive = 1
                    YM_SecIndex = Get_Interval(daten(12).Trim)
                    YM_TimeOutChecked = True
                End If
                YM_SerialNR = "SN: " & daten(2).Trim
                RaiseEvent Connected()
        End Select
        Catch ex As IndexOutOfRangeException
        End Try
    End Sub

    ''' <summary>
    ''' Appends a carriage return and writes the text with the port's Windows-1252 encoding. Nothing
    ''' is sent while the port is closed, and write errors are swallowed, so a caller cannot tell a
    ''' dropped command from a sent one. Both the caller's thread and the worker thread write
    ''' through here. No caller uses the return value.
    ''' </summary>
    Private Function SendRS232(ByVal txtMsg As String) As Boolean
        Try
            If COM_Port_RS232.IsOpen Then
                COM_Port_RS232.Write(txtMsg & vbCr)
                Application.DoEvents()
            End If
        Catch ex As Exception
        End Try
        Return SendRS232
    End Function
    ''' <summary>
    ''' Maps the exact interval codes "27" to "255", which rise in steps of 4 or 5, to the
    ''' consecutive indexes 0 to 48. For example, "27" gives 0, "31" gives 1 and "255" gives 48.
    ''' Matching is by exact text, so "027" matches nothing; the handler passes trimmed fields. An
    ''' unmatched code returns the value the previous call left in intzahl.
    ''' </summary>
    Private Function Get_Interval(Data As String) As Integer
        Select Case Data
            Case "27"
                intzahl = 0
            Case "31"
                intzahl = 1
            Case "36"
                intzahl = 2
            Case "41"
                intzahl = 3
            Case "46"
                intzahl = 4
            Case "51"
                intzahl = 5
            Case "55"
                intzahl = 6
            Case "60"
                intzahl = 7
            Case "65"
                intzahl = 8
            Case "70"
                intzahl = 9
            Case "74"
                intzahl = 10
            Case "79"
                intzahl = 11
            Case "84"
                intzahl = 12
            Case "89"
                intzahl = 13
            Case "93"
                intzahl = 14
            Case "98"
                intzahl = 15
            Case "103"
                intzahl = 16
            Case "108"
                intzahl = 17
            Case "112"
                intzahl = 18
            Case "117"
                intzahl = 19
            Case "122"
                intzahl = 20
            Case "127"
                intzahl = 21
            Case "131"
                intzahl = 22
            Case "136"
                intzahl = 23
            Case "141"
                intzahl = 24
            Case "146"
                intzahl = 25
            Case "151"
                intzahl = 26
            Case "155"
                intzahl = 27
            Case "160"
                intzahl = 28
            Case "165"
                intzahl = 29
            Case "170"
                intzahl = 30
            Case "174"
                intzahl = 31
            Case "179"
                intzahl = 32
            Case "184"
                intzahl = 33
            Case "189"
                intzahl = 34
            Case "193"
                intzahl = 35
            Case "198"
                intzahl = 36
            Case "203"
                intzahl = 37
            Case "208"
                intzahl = 38
            Case "212"
                intzahl = 39
            Case "217"
                intzahl = 40
            Case "222"
                intzahl = 41
            Case "227"
                intzahl = 42
            Case "231"
                intzahl = 43
            Case "236"
                intzahl = 44
            Case "241"
                intzahl = 45
            Case "246"
                intzahl = 46
            Case "251"
                intzahl = 47
            Case "255"
                intzahl = 48
        End Select
        Return intzahl
    End Function

    ''' <summary>
    ''' Pings every 100 ms until cancelled. The check comes after the ping, so at least one ping is
    ''' sent even if cancellation was requested during the first sleep. After the loop
    ''' CancellationPending is always True, so the worker's result is always marked as cancelled.
    ''' </summary>
    Private Sub BGW_DoWork(sender As Object, e As DoWorkEventArgs) Handles BGW.DoWork
        Do
            Thread.Sleep(100)

            Me.PING_SEND()
        Loop While BGW.CancellationPending = False
        If BGW.CancellationPending = True Then
            e.Cancel = True
        End If
    End Sub
End Class
