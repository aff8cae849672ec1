' Declares the native connection functions exported by CellCore.dll, together with the enums and
' the sequential-layout ConnectionInfo class they exchange, so the form can request, watch and
' release connections. ConnectionInfo's constructors all chain to the parameterless one, which
' records the marshaled size before any other field is set. The form's constructor keeps the
' caller's list of connection statuses and copies each entry's description into HiddenListBox.
Imports System.Runtime.InteropServices

Partial Public Class ConnectionSettingsForm
    <StructLayout(LayoutKind.Sequential)> _
       Private Class ConnectionInfo
        ''' <summary>
        ''' Holds the unmanaged size of the whole layout; it is private and set only by the
        ''' parameterless constructor, which every other constructor reaches first.
        ''' </summary>
        Private StructSize As Int32
        ''' <summary>
        ''' Combined with Or from ConnectionParams bits; the Guid constructors set it to
        ''' DestinationNetwork alone, so no other bit is set here.
        ''' </summary>
        Public Params As ConnectionParams = 0
        Public Flags As ProxyFlags = 0
        Public Priority As ConnectionPriority = 0
        Public Exclusive As Int32 = 0
        Public Disabled As Int32 = 0
        Public DestinationNetwork As Guid = Guid.Empty
        Public Window As IntPtr = IntPtr.Zero
        Public Message As UInt32 = 0
        Public MessageParam As Int32 = 0
        Public MaxCost As UInt32 = 0
        Public MinReceiveBandwidth As UInt32 = 0
        Public MaxConnectionLatency As UInt32 = 0
        Public Sub New()
            ' Marshal.SizeOf measures the unmanaged layout, so the size follows pointer width
            ' through the IntPtr field rather than being fixed.
            StructSize = Marshal.SizeOf(GetType(ConnectionInfo))
        End Sub
        ''' <summary>
        ''' The caller's proxy value replaces Flags outright, and Params is overwritten with the
        ''' single DestinationNetwork bit.
        ''' </summary>
        Public Sub New(ByVal destinationNetwork As Guid, ByVal priority As ConnectionPriority, ByVal proxy As ProxyFlags)
            Me.New()
            Me.DestinationNetwork = destinationNetwork
            Params = ConnectionParams.DestinationNetwork
            Me.Priority = priority
            Flags = proxy
        End Sub
        ''' <summary>
        ''' Chained defaults: this overload uses ProxyFlags.None, the single-argument one also uses
        ''' ConnectionPriority.UserInteractive, and all of them set Params to DestinationNetwork.
        ''' </summary>
        Public Sub New(ByVal destinationNetwork As Guid, ByVal priority As ConnectionPriority)
            Me.New(destinationNetwork, priority, ProxyFlags.None)
        End Sub
        Public Sub New(ByVal destinationNetwork As Guid)
            Me.New(destinationNetwork, ConnectionPriority.UserInteractive)
        End Sub
    End Class

    ''' <summary>
    ''' The values are powers of two, so they combine without overlap, e.g. DestinationNetwork Or
    ''' MaxCost = 3.
    ''' </summary>
    <Flags()> Private Enum ConnectionParams As Integer
        DestinationNetwork = 1
        MaxCost = 2
        MinReceiveBandwidth = 4
        MaxConnectionLatency = 8
    End Enum

    ''' <summary>
    ''' Combinable as well: Http Or Socks5 gives 9, and None (0) means no proxy bit at all.
    ''' </summary>
    <Flags()> Private Enum ProxyFlags As Integer
        None = 0
        Http = 1
        Wap = 2
        Socks4 = 4
        Socks5 = 8
    End Enum

    ''' <summary>
    ''' Not a Flags enum, so a priority is chosen as one value, not combined.
    ''' </summary>
    Private Enum ConnectionPriority As Integer
        UserInteractive = &H8000
        HighPriorityBackground = &H200
        LowBackground = &H8
    End Enum

    ''' <summary>
    ''' The high bits group the codes: every value from &amp;H20 to &amp;H2C has bit &amp;H20 set,
    ''' the waiting-to-connect codes carry &amp;H40 and the disconnecting codes carry &amp;H80, so a
    ''' mask test picks out a whole family.
    ''' </summary>
    Private Enum ConnectionStatus
        Unknown = 0
        Connected = &H10
        Suspended = &H11
        Disconnected = &H20
        ConnectionFailed = &H21
        ConnectionCanceled = &H22
        ConnectionDisabled = &H23
        NoPathToDestination = &H24
        WaitingForPath = &H25
        WaitingForPhone = &H26
        PhoneOff = &H27
        ExclusiveConflict = &H28
        NoResources = &H29
        ConnectionLinkFailed = &H2A
        AuthenticationFailed = &H2B
        NoPathWithProperty = &H2C

        WaitingConnection = &H40
        WaitingForResource = &H41
        WaitingForNetwork = &H42

        WaitingDisconnection = &H80
        WaitingConnectionAbort = &H81
    End Enum

    Private Enum ConnectionReferenceType
        Nap = 0
        Proxy = 1
    End Enum


    'funzione importata per fare collegamento tra Windows Mobile e applicazione
    <DllImport("CellCore.dll")> _
    Private Shared Function ConnMgrMapURL(ByVal pwszURL As String, ByRef pguid As Guid, ByVal cbData As Integer) As Integer
    End Function
    'funzione importata per fare collegamento tra Windows Mobile e  applicazione
    <DllImport("CellCore.dll")> _
    Private Shared Function ConnMgrEstablishConnection(ByVal pConnInfo As ConnectionInfo, ByRef phConnection As IntPtr) As Integer
    End Function
    'funzione importata per fare collegamento tra Windows Mobile e applicazione
    <DllImport("CellCore.dll")> _
    Private Shared Function ConnMgrEstablishConnectionSync(ByVal pConnInfo As ConnectionInfo, ByRef phConnection As IntPtr, ByVal dwTimeout As UInt32, ByRef pdwStatus As ConnectionStatus) As Integer
    End Function
    ''' <summary>
    ''' Declared like the others; because ConnectionInfo is a class passed ByVal, the marshaler
    ''' sends a pointer to its fields.
    ''' </summary>
    <DllImport("CellCore.dll")> _
    Private Shared Function ConnMgrReleaseConnection(ByVal hConnection As IntPtr, ByVal fCache As Int32) As Integer
    End Function
    'definizione funzione per lo stato delle connessioni
    <DllImport("CellCore.dll")> _
    Private Shared Function ConnMgrConnectionStatus(ByVal hConnection As IntPtr, ByRef pdwStatus As ConnectionStatus) As Integer
    End Function
    ''' <summary>
    ''' dwParam is sent as the enum's integer, 0 for Nap and 1 for Proxy, and the matching Guid
    ''' comes back through pguid.
    ''' </summary>
    <DllImport("CellCore.dll")> _
    Private Shared Function ConnMgrMapConRef(ByVal dwParam As ConnectionReferenceType, ByVal szName As String, ByRef pguid As Guid) As Integer
    End Function


    Private PhoneStatusDaCercare As Renvaren.Phone.PhoneStatus = CType(2097152, Renvaren.Phone.PhoneStatus)


    ''' <summary>
    ''' Created as a field initializer, so it already exists when the constructor body runs;
    ''' WithEvents lets handlers bind to its events.
    ''' </summary>
    Private WithEvents _Phone As Renvaren.Phone.Phone = New Renvaren.Phone.Phone()

    Private m_colConnects As List(Of Microsoft.Practices.Mobile.ConnectionMonitor.Implementations.ConnectionMonitorNativeHelper.CONNMONITOR_CONNECTION_DETAILED_STATUS)
    Private m_bRtkGps As Boolean = True

    Private m_ISPNames() As String
    Private m_UserNames() As String
    Private m_Password() As String
    Private m_APN() As String
    Private valoreModem As Integer
    Private bRadioComando As Boolean = False

    Private _hSourceEvent As IntPtr = IntPtr.Zero


    Private Const CONNECTION_TIMEOUT As Integer = 60000


    Private nomeLetto As ArrayList = New ArrayList


    ''' <summary>
    ''' The list is stored by reference, so later changes made by the caller show up in
    ''' m_colConnects.
    ''' </summary>
    Public Sub New(ByVal m_colConnects As List(Of Microsoft.Practices.Mobile.ConnectionMonitor.Implementations.ConnectionMonitorNativeHelper.CONNMONITOR_CONNECTION_DETAILED_STATUS))

        ' This call is required by the Windows Form Designer.
        Me.m_colConnects = m_colConnects
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.        
        Me.HiddenListBox.Items.Clear()
        ' A list of Nothing would throw here on Count; an empty list leaves HiddenListBox empty.
        If (Me.m_colConnects.Count > 0) Then

            For i As Integer = 0 To Me.m_colConnects.Count - 1
                Try
                    ' Any exception while adding is swallowed, so that entry is skipped and the
                    ' loop goes on with the next.
                    Me.HiddenListBox.Items.Add(Me.m_colConnects(i).pszDescription)
                Catch ex As Exception

                End Try

            Next
        End If

    End Sub

End Class
