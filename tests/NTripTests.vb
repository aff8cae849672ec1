Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading.Tasks
Imports NTripConnect

''' <summary>
''' A real NTRIP caster on loopback: RTKLIB's str2str reads what the test writes to its input port
''' and serves it as the mountpoint MOUNT (NTRIP) and as a single base (plain TCP server).
''' </summary>
Public Class Caster
    Implements IDisposable
    ''' <summary>
    ''' Each port is taken free from PortaLibera: one for the NTRIP caster, one for the plain TCP
    ''' base, and one for the input the tests write to.
    ''' </summary>
    Public ReadOnly PortaCaster As Integer = PortaLibera()
    Public ReadOnly PortaBase As Integer = PortaLibera()
    Public ReadOnly PortaIngresso As Integer = PortaLibera()
    Private ReadOnly Processo As Process

    Sub New()
        ' The caster's source-table row carries the values that TabellaDalCaster asserts, such as
        ' RTCM 3.2, 45.50, 9.20, B and 9600. Both output streams are redirected and read
        ' asynchronously so the process's pipes keep draining.
        Processo = Process.Start(New ProcessStartInfo("str2str", String.Format(
            "-in tcpsvr://:{0} -out ""ntripc://user:pass@:{1}/MOUNT:Base;RTCM 3.2;1004(1);2;GPS;EUREF;ITA;45.50;9.20;0;0;str2str;none;B;N;9600;misc"" -out tcpsvr://:{2}",
            PortaIngresso, PortaCaster, PortaBase)) With {.UseShellExecute = False, .RedirectStandardError = True, .RedirectStandardOutput = True})
        Processo.BeginErrorReadLine()
        Processo.BeginOutputReadLine()
        ' Each port is retried every 100 ms until it accepts a connection. After 10 seconds the
        ' When filter is false, so the SocketException escapes and the fixture fails.
        For Each p In {PortaIngresso, PortaCaster, PortaBase}
            Dim limite = Date.Now.AddSeconds(10)
            Do
                Try
                    Using c As New TcpClient("127.0.0.1", p)
                    End Using
                    Exit Do
                Catch ex As SocketException When Date.Now < limite
                    Threading.Thread.Sleep(100)
                End Try
            Loop
        Next
    End Sub

    ''' <summary>
    ''' Port 0 lets the system choose a free loopback port. The listener is stopped at once, so the
    ''' port is released for str2str to bind.
    ''' </summary>
    Shared Function PortaLibera() As Integer
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim p = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Return p
    End Function

    ''' <summary>Writes dati to the caster's input and returns what the socket receives.</summary>
    Function Ricevi(ByVal s As Socket, ByVal dati As String) As String
        ' The pauses separate the reading socket's connection, the input connection and the write.
        Threading.Thread.Sleep(500)
        Using ingresso As New TcpClient("127.0.0.1", PortaIngresso)
            Threading.Thread.Sleep(300)
            ' ASCII encodes one byte per character, so dati.Length is the byte count.
            ingresso.GetStream().Write(Encoding.ASCII.GetBytes(dati), 0, dati.Length)
            Dim testo = "", buf(4095) As Byte, limite = Date.Now.AddSeconds(10)
            s.ReceiveTimeout = 10000
            ' Reading stops once the text holds dati, when the peer closes (Receive returns 0), or
            ' after 10 seconds; ReceiveTimeout bounds each single Receive as well.
            Do Until testo.Contains(dati) OrElse Date.Now > limite
                Dim n = s.Receive(buf)
                If n = 0 Then Exit Do
                testo &= Encoding.ASCII.GetString(buf, 0, n)
            Loop
            s.Close()
            Return testo
        End Using
    End Function

    Sub Dispose() Implements IDisposable.Dispose
        Processo.Kill()
        Processo.WaitForExit()
    End Sub
End Class

''' <summary>
''' xUnit builds one Caster for every test in this class and disposes it after the last test.
''' </summary>
Public Class NTripTests
    Implements IClassFixture(Of Caster)
    Private ReadOnly Caster As Caster

    Sub New(ByVal caster As Caster)
        Me.Caster = caster
    End Sub

    Function Client(ByVal tipo As NTrip.TypeConnection, ByVal porta As Integer) As NTrip
        Dim n As New NTrip With {.Port = porta, .ConnectionType = tipo, .UserName = "user", .Password = "pass"}
        ' SetIP is expected to return 1 for the loopback address.
        Assert.Equal(1, n.SetIP("127.0.0.1"))
        Return n
    End Function

    ''' <summary>Runs azione with an Italian current culture, whose decimal separator is a comma.</summary>
    Shared Sub InItaliano(ByVal azione As Action)
        ' The previous culture is restored in Finally even when azione throws.
        Dim cultura = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("it-IT")
        Try
            azione()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = cultura
        End Try
    End Sub

    ''' <summary>
    ''' Under it-IT a comma is the decimal separator, so "45.50" must still parse as 45.5 for this
    ''' test to pass.
    ''' </summary>
    <Fact> Sub SourceTable_FromCaster()
        InItaliano(AddressOf TabellaDalCaster)
    End Sub

    Sub TabellaDalCaster()
        Dim n = Client(NTrip.TypeConnection.NTrip, Caster.PortaCaster)
        Assert.Equal(1, n.GetCasters("test"))
        Dim s = Assert.Single(n.Info)
        Assert.Equal(NTrip.NetType.STR, s.type)
        Assert.Equal("MOUNT", s.mountpoint)
        Assert.Equal("RTCM 3.2", s.format)
        Assert.Equal(45.5, s.latitude)
        Assert.Equal(9.2, s.longitude)
        Assert.Equal("B"c, s.authentication)
        Assert.Equal(9600, s.bitrate)
        ' Asking for a source table with a SingleBase connection gives 0.
        Assert.Equal(0, Client(NTrip.TypeConnection.SingleBase, Caster.PortaCaster).GetCasters("test"))
    End Sub

    <Fact> Sub SourceTable_RecordsOfEachType()
        InItaliano(AddressOf RecordDiOgniTipo)
    End Sub

    Sub RecordDiOgniTipo()
        ' The XYZ record is absent from the result, so only CAS, NET and STR entries come out, in
        ' table order.
        Dim tabella = "CAS;caster.example;2101;Caster;Op;0;ITA;45.0;9.0;none;0;misc" & vbCrLf &
            "NET;RETE;Op;B;N;http://a;http://b;http://c;none" & vbCrLf &
            "XYZ;unknown" & vbCrLf &
            "STR;M1;Base;RTCM 3;1004;2;GPS;RETE;ITA;45.1;9.1;0;0;gen;none;N;N;4800;x" & vbCrLf & "ENDSOURCETABLE"
        Dim elenco As New ArrayList
        Dim n As New NTrip
        n.ComposizioneMountpoint(tabella, elenco)
        Assert.Equal("CAS NET STR", String.Join(" ", elenco.Cast(Of NTrip.NTripInfo).Select(Function(i) i.type)))
        Assert.Equal(2101, CType(elenco(0), NTrip.NTripInfo).port)
        Assert.Equal(45.0, CType(elenco(0), NTrip.NTripInfo).latitude)
        Assert.Equal(9.0, CType(elenco(0), NTrip.NTripInfo).longitude)
        Assert.Equal("RETE", CType(elenco(1), NTrip.NTripInfo).identifier)
        Assert.Equal("M1", CType(elenco(2), NTrip.NTripInfo).mountpoint)
    End Sub

    <Fact> Sub SourceTable_ReplyWithoutTable()
        ' The single base answers with its data, no source table: 0 after the one-minute wait.
        Dim n = Client(NTrip.TypeConnection.NTrip, Caster.PortaBase)
        ' GetCasters blocks, so it runs on a task while the test writes data to the input one
        ' second later.
        Dim risposta = Task.Run(Function() n.GetCasters("test"))
        Threading.Thread.Sleep(1000)
        Using ingresso As New TcpClient("127.0.0.1", Caster.PortaIngresso)
            ingresso.GetStream().Write(Encoding.ASCII.GetBytes("RTCM-DATA"), 0, 9)
            Assert.Equal(0, risposta.Result)
        End Using
    End Sub

    <Fact> Sub Stream_NTripMountpoint_SingleBase_AndIndexPastTable()
        Dim n = Client(NTrip.TypeConnection.NTrip, Caster.PortaCaster)
        Assert.Equal(1, n.GetCasters("test"))
        Dim ricevuto = Caster.Ricevi(n.Start(0, "test"), "RTCM-DATA-1")
        Assert.StartsWith("ICY 200 OK", ricevuto)
        Assert.Contains("RTCM-DATA-1", ricevuto)
        ' The table holds one mountpoint, so index 1 yields Nothing.
        Assert.Null(n.Start(1, "test"))
        ' A SingleBase client reads the base port directly, without a mountpoint request.
        Dim b = Client(NTrip.TypeConnection.SingleBase, Caster.PortaBase)
        Assert.Contains("RTCM-DATA-2", Caster.Ricevi(b.Start(0, "test"), "RTCM-DATA-2"))
    End Sub
End Class
