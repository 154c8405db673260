' Stand-in for the commercial ZylSoft.Serial serial-port component, which is not served by any
' registry. It holds only the members CoffeeRoast uses. A real port is handed on to
' System.IO.Ports.SerialPort; a pseudo-terminal (a /dev/pts path or a link to one, as made by socat
' for the roaster stand-in), which Mono's SerialPort refuses to open, is opened as a plain stream.
' Received bytes and a lost link are raised as events from the reading thread; the form's handlers
' marshal them onto the UI thread themselves (InvokeRequired / Invoke).
Imports System.ComponentModel
Imports System.Threading

Namespace ZylSoft.Serial

    Public Enum SerialBaudRate
        Br1200 = 1200
        Br2400 = 2400
        Br4800 = 4800
        Br9600 = 9600
        Br19200 = 19200
        Br38400 = 38400
        Br57600 = 57600
        Br115200 = 115200
    End Enum

    Public Enum SerialDataWidth
        Seven = 7
        Eight = 8
        Data8 = 8
    End Enum

    Public Enum SerialStopBits
        One = 1
        Stop1 = 1
        Two = 2
    End Enum

    Public Enum SerialCommPort
        COM1 = 1
    End Enum

    Public Enum SerialParityBits
        None = IO.Ports.Parity.None
        Odd = IO.Ports.Parity.Odd
        Even = IO.Ports.Parity.Even
    End Enum

    Public Enum SerialHardwareFlowControl
        None = 0
        RtsCts = 1
    End Enum

    Public Enum SerialSoftwareFlowControl
        None = 0
        XonXoff = 1
    End Enum

    Public Class DataEventArgs
        Inherits EventArgs
        Private ReadOnly m_Buffer As Byte()
        Public Sub New(ByVal Buffer As Byte())
            m_Buffer = Buffer
        End Sub
        ''' <summary>The bytes of one read, in arrival order.</summary>
        Public ReadOnly Property Buffer As Byte()
            Get
                Return m_Buffer
            End Get
        End Property
    End Class

    ''' <summary>Raised when the link is lost without Close being called.</summary>
    Public Class ConnectionEventArgs
        Inherits EventArgs
    End Class

    Public Class SerialPort
        Inherits Component

        Private Shared ReadOnly Latin1 As Text.Encoding = Text.Encoding.GetEncoding(28591)
        Private m_Port As IO.Ports.SerialPort
        Private m_Stream As Stream
        Private m_Out As Stream
        Private m_Sending As Boolean

        Public Event Received(ByVal sender As Object, ByVal e As DataEventArgs)
        Public Event ConnectionChanged(ByVal sender As Object, ByVal e As ConnectionEventArgs)

        ''' <summary>A port number ("3", or COM1 from the designer) means COMn; any other text is a device path.</summary>
        Public Property Port As String = "1"
        Public Property BaudRate As SerialBaudRate = SerialBaudRate.Br9600
        Public Property DataWidth As SerialDataWidth = SerialDataWidth.Eight
        Public Property StopBits As SerialStopBits = SerialStopBits.One
        Public Property ParityBits As SerialParityBits = SerialParityBits.None
        Public Property HardwareFlowControl As SerialHardwareFlowControl
        Public Property SoftwareFlowControl As SerialSoftwareFlowControl
        Public Property EnableDtrOnOpen As Boolean = True
        Public Property EnableRtsOnOpen As Boolean = True
        Public Property InputBuffer As Integer = 4096
        Public Property OutputBuffer As Integer = 4096
        Public Property WriteTotalTimeoutConstant As Integer
        ''' <summary>When False no reading thread runs and Received is never raised.</summary>
        Public Property AutoReceive As Boolean = True
        Public Property Priority As ThreadPriority = ThreadPriority.Normal

        ' Set by the designer or the form; this stand-in keeps them and does not act on them.
        Public Property UnlockKey As String
        Public Property CloseWhenLineStatusIsZero As Boolean
        Public Property CustomBaudRate As UInteger
        Public Property CustomPortName As String
        Public Property Delay As Integer
        Public Property DiscardNulls As Boolean
        Public Property DsrSensitivity As Boolean
        Public Property EofChar As UInteger
        Public Property ErrorChar As UInteger
        Public Property EvtChar As UInteger
        Public Property IdleInterval As Integer
        Public Property Interval As Integer
        Public Property LogDateTime As Boolean
        Public Property LogFile As String
        Public Property LogInput As Boolean
        Public Property MaxLineLength As Integer
        Public Property MinCheckDisconnectedInterval As Integer
        Public Property NeedSynchronization As Boolean
        Public Property NewLine As String
        Public Property ParityCheck As Boolean
        Public Property ReadIntervalTimeout As UInteger
        Public Property ReadTotalTimeoutConstant As UInteger
        Public Property ReadTotalTimeoutMultiplier As UInteger
        Public Property ReplaceParityErrors As Boolean
        Public Property SkipSetupFailed As Boolean
        Public Property TxContinueOnXoff As Boolean
        Public Property WriteTotalTimeoutMultiplier As Integer
        Public Property XoffChar As UInteger
        Public Property XoffLim As UShort
        Public Property XonChar As UInteger
        Public Property XonLim As UShort

        Public Sub New()
        End Sub

        <Runtime.InteropServices.DllImport("libc")>
        Private Shared Function tcflush(ByVal fd As Integer, ByVal queue As Integer) As Integer
        End Function

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property IsConnected As Boolean
            Get
                Return m_Stream IsNot Nothing
            End Get
        End Property

        Public ReadOnly Property IsSending As Boolean
            Get
                Return m_Sending
            End Get
        End Property

        Public Sub Open()
            If IsConnected Then Exit Sub
            Dim Name As String = If(IsNumeric(Port), "COM" & CInt(Port), Port)
            Dim sp As New IO.Ports.SerialPort(Name, BaudRate, CType(ParityBits, IO.Ports.Parity), DataWidth,
                                              If(StopBits = SerialStopBits.Two, IO.Ports.StopBits.Two, IO.Ports.StopBits.One))
            sp.Handshake = If(HardwareFlowControl = SerialHardwareFlowControl.RtsCts, IO.Ports.Handshake.RequestToSend,
                              If(SoftwareFlowControl = SerialSoftwareFlowControl.XonXoff, IO.Ports.Handshake.XOnXOff, IO.Ports.Handshake.None))
            sp.DtrEnable = EnableDtrOnOpen
            sp.RtsEnable = EnableRtsOnOpen
            sp.ReadBufferSize = InputBuffer
            sp.WriteBufferSize = OutputBuffer
            If WriteTotalTimeoutConstant > 0 Then sp.WriteTimeout = WriteTotalTimeoutConstant
            Dim s As Stream
            Try
                sp.Open()
                m_Port = sp
                s = sp.BaseStream
                m_Out = s
            Catch ex As IOException When File.Exists(Name)
                ' A pseudo-terminal refuses the line settings; its path reads and writes as a file.
                ' Reading and writing get a stream each: Mono's FileStream shares one buffer for both.
                s = New FileStream(Name, FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
                ' What the device sent while the port was closed is dropped, as a closed port drops it.
                tcflush(CType(s, FileStream).SafeFileHandle.DangerousGetHandle.ToInt32, 0)
                m_Out = New FileStream(Name, FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
            End Try
            m_Stream = s
            If AutoReceive Then
                Dim t As New Thread(Sub() ReadLoop(s))
                t.IsBackground = True
                t.Priority = Priority
                t.Start()
            End If
        End Sub

        Public Sub Close()
            Dim s As Stream = m_Stream
            If s Is Nothing Then Exit Sub
            m_Stream = Nothing
            If m_Port IsNot Nothing Then m_Port.Close() : m_Port = Nothing Else s.Close() : m_Out.Close()
        End Sub

        Public Sub SendAsciiString(ByVal Text As String)
            Dim s As Stream = m_Out
            If m_Stream Is Nothing Then Throw New InvalidOperationException("The port is not open.")
            Dim b As Byte() = Latin1.GetBytes(Text)
            m_Sending = True
            Try
                s.Write(b, 0, b.Length)
                s.Flush()
            Finally
                m_Sending = False
            End Try
        End Sub

        Public Sub ClearInputBuffer()
            If m_Port IsNot Nothing Then m_Port.DiscardInBuffer()
        End Sub

        Public Sub ClearOutputBuffer()
            If m_Port IsNot Nothing Then m_Port.DiscardOutBuffer()
        End Sub

        Public Shared Function AsciiByteArrayToString(ByVal Buffer As Byte()) As String
            Return Latin1.GetString(Buffer)
        End Function

        ' Reads until the stream it was started on is closed. Data that arrives after Close, or on a
        ' stream that was replaced by a later Open, is dropped. An end of stream or read error while
        ' still open means the device went away: the port is closed and ConnectionChanged raised.
        Private Sub ReadLoop(ByVal s As Stream)
            Dim buf(4095) As Byte
            Do
                Dim n As Integer
                Try
                    n = s.Read(buf, 0, buf.Length)
                Catch
                    n = 0
                End Try
                If n <= 0 OrElse s IsNot m_Stream Then Exit Do
                Dim data(n - 1) As Byte
                Array.Copy(buf, data, n)
                RaiseEvent Received(Me, New DataEventArgs(data))
            Loop
            If s Is m_Stream Then
                Close()
                RaiseEvent ConnectionChanged(Me, New ConnectionEventArgs())
            End If
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
