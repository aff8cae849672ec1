Imports System.Net
Imports System.Text
Imports System.Net.Sockets


Public Class NTrip


    Enum NetType
        STR
        CAS
        NET
        ''' <summary>
        ''' Used for records whose first field is not a known tag.
        ''' </summary>
        None
    End Enum

    Enum TypeConnection
        SingleBase = 0
        NTrip = 1
    End Enum

    ''' <summary>
    ''' One structure serves all three record types. Fields that a record type does not use keep
    ''' their default values.
    ''' </summary>
    Structure NTripInfo
        '0=CAS:                       caster name, hostname or IP, port number, operator, 
        '1=NET:   - none

        '0=STR:       source format, navigation system, network, country, latitude

        '                                                                   non-minimum information includes:
        '                                                                   location of the base station,
        '                                                                   format details, carrier type,
        '                                                                   NMEA streaming capability, number of reference stations
        '                                                                   in the solution, compression algorithsecurity, and whether
        '                                                                   the user needs to send NMEA information to the Broadcaster

        '1=NET                      network name, operator,
        '                                 web-site for the network, stream and registration info

        Public type As NetType
        Public identifier As String
        Public mountpoint As String
        Public format As String
        Public format_details As String
        Public carrier As Integer
        Public nav_system As String
        Public network As String
        Public country As String
        Public latitude As Double
        Public longitude As Double
        Public nmea As Integer
        Public solution As Integer
        Public generator As String
        Public encryption As String
        Public authentication As Char
        Public fee As Char
        Public bitrate As Integer
        Public host As String
        Public port As Integer
        Public op As String
        Public fall_host As String
        Public fall_port As Integer
        Public web_net As String
        Public web_str As String
        Public web_reg As String
        Public misc As String
    End Structure


    Public ConnectionType As TypeConnection

    ''' <summary>
    ''' The caster port; 80 unless changed before connecting.
    ''' </summary>
    Public Port As Integer = 80
    Public UserName As String = ""
    Public Password As String = ""
    ''' <summary>
    ''' Filled by GetCasters in source-table order, and Nothing before a successful call.
    ''' </summary>
    Public Info() As NTripInfo = Nothing


    Private m_Ip As IPAddress

    '.....................................................................
    ' Function : NTrip()
    ' Purpose : Class constructor
    '......................................................................
    Sub New()
        ConnectionType = TypeConnection.SingleBase
    End Sub

    '.....................................................................
    ' Function : SetIP()
    ' Purpose : Set the IP address
    '......................................................................
    Function SetIP(ByVal ip As String) As Integer
        Try
            m_Ip = IPAddress.Parse(ip)
            Return 1
        Catch ex As Exception
            Return 0
        End Try
    End Function

    '.....................................................................
    ' Function : Start()
    ' Purpose : If ConnectionType is SingleBase: Send the "GET / HTTP/1.1..." string to the server to request data.
    '           if ConnectionType is NTrip      : Send the "GET / mountpoint..." string to the server to request data.for a NTrip Connection
    '......................................................................
    Function Start(ByVal idxCaster As Integer, ByVal UserAgent As String) As Socket
        Dim Buffer As String = ""


        ' In the case of a Single base connection add the command to the buffer
        If ConnectionType = TypeConnection.SingleBase Then
            Buffer = "GET / HTTP/1.1" & vbCrLf

        ElseIf ConnectionType = TypeConnection.NTrip Then
            ' In NTrip mode Info must first be filled by a successful GetCasters, since
            ' Info.Length is read here.
            If idxCaster >= Info.Length Then Return Nothing
            Dim record As NTripInfo = Info(idxCaster)

            ' In the case of a NTrip connection add the command to the buffer
            If record.type = NetType.STR Then
                Buffer = "GET /" & record.mountpoint & " HTTP/1.1" & vbCrLf
            Else
                Return Nothing
            End If
        Else
            Return Nothing
        End If

        ' Connect to the socketPort
        Dim newsock As New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
        newsock.Connect(New IPEndPoint(m_Ip, Port))

        ' Build the string with the requesting message
        Buffer = Buffer _
              & "User-Agent: NTRIP " & UserAgent & vbCrLf _
              & "Authorization: Basic " & ToBase64(UserName & ":" & Password) & vbCrLf _
              & "Accept: */*" & vbCrLf _
              & "Connection: close" & vbCrLf & vbCrLf

        Dim buff() As Byte = System.Text.Encoding.ASCII.GetBytes(Buffer)

        ' if connection is open write data to stream
        newsock.Send(buff)

        Return newsock
    End Function

    '.....................................................................
    ' Function : GetCasters()
    ' Purpose : Get the data from a ntrip base
    '             Returns a one char if we have the list of casters
    '             Returns a 0 char if we did not read the lists
    '......................................................................
    Function GetCasters(ByVal UserAgent As String) As Integer


        ' The source table is only fetched in NTrip mode; SingleBase always returns 0.
        If ConnectionType = TypeConnection.SingleBase Then Return 0

        ' Cleared first, so a failed download leaves Info as Nothing rather than a stale table.
        Info = Nothing

        Dim newsock As New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
        newsock.Blocking = True
        newsock.Connect(New IPEndPoint(m_Ip, Port))

        Dim Buffer As String
        Dim ByteBuffer() As Byte

        If newsock.Connected = False Then
            Return 0
        End If

        Buffer = UserName & ":" & Password
        ByteBuffer = System.Text.Encoding.ASCII.GetBytes(Buffer)

        Dim EncBuffer As String = Convert.ToBase64String(ByteBuffer, 0, ByteBuffer.Length)

        Try
            Buffer = "GET / HTTP/1.1" & vbCrLf _
                    & "User-Agent: NTRIP " & UserAgent & vbCrLf _
                    & "Authorization: Basic " & EncBuffer & vbCrLf _
                    & "Accept: */*" & vbCrLf _
                    & "Connection: close" & vbCrLf & vbCrLf
        Catch Exc As Exception

        End Try

        ByteBuffer = System.Text.Encoding.Default.GetBytes(Buffer)
        newsock.Send(ByteBuffer, ByteBuffer.Length, SocketFlags.None)


        Threading.Thread.Sleep(500)


        ' Set once before the loop, so the 60-second limit covers the whole download, not each gap
        ' between reads.
        Dim timeWait As Date = Now


        ReDim ByteBuffer(4095)
        Buffer = ""


        Dim count As Integer

        Try

            Do While True
                ' Each read asks for at most what is already buffered, capped at the 4096-byte
                ' array. The 500 ms pause before the loop gives the first part of the reply time
                ' to arrive.
                count = newsock.Receive(ByteBuffer, Math.Min(newsock.Available, ByteBuffer.Length), SocketFlags.None)
                Buffer = Buffer + System.Text.Encoding.Default.GetString(ByteBuffer, 0, count)
                ' The whole accumulated text is searched, so a terminator split across two reads
                ' is still found.
                If InStr(Buffer, "ENDSOURCETABLE") > 0 Then Exit Do
                Do While newsock.Available = 0
                    Threading.Thread.Sleep(100)
                    ' This leaves only the waiting loop; the check below then ends the download
                    ' when nothing has arrived.
                    If Math.Abs(DateAndTime.DateDiff("s", timeWait, Now)) >= 60 Then
                        ' One minute exit
                        Exit Do
                    End If
                Loop
                If newsock.Available = 0 Then Exit Do
            Loop


        Catch ex As Exception
            ' A download cut off by a socket error is no source table.
            newsock.Close()
            Return 0
        End Try
        newsock.Close()


        Dim Content As Integer = 0
        Dim IndexCaster As Integer = 0

        Try
            ' Content is only a flag set to the buffer length; the header's value is never read. A
            ' reply without this header leaves IndexCaster at 0, and the call returns 0.
            If InStr(Buffer, "Content-Length:") > 0 Then
                Content = Len(Buffer)
            End If

            If Content > 0 And IndexCaster = 0 Then
                Dim IdxCasterN() As Integer = Nothing
                Dim gIdxCastN As Integer = -1
                Dim CasterIdx As Integer
                ' Finds the first occurrence of each record tag, and keeps the earliest to mark
                ' where the table starts after the HTTP headers. For example, STR; at 120 and CAS;
                ' at 300 give IndexCaster 120.
                For CasterIdx = 1 To 3
                    Dim tpIdx As Integer
                    If CasterIdx = 1 Then
                        tpIdx = InStr(Buffer, "CAS;")
                    End If
                    If CasterIdx = 2 Then
                        tpIdx = InStr(Buffer, "NET;")
                    End If
                    If CasterIdx = 3 Then
                        tpIdx = InStr(Buffer, "STR;")
                    End If
                    If tpIdx > 0 Then
                        gIdxCastN = gIdxCastN + 1
                        ReDim Preserve IdxCasterN(gIdxCastN)
                        IdxCasterN(gIdxCastN) = tpIdx
                    End If
                Next
                If gIdxCastN = -1 Then
                    Return 0
                End If
                IndexCaster = IdxCasterN(0)
                For CasterIdx = 1 To gIdxCastN
                    If IdxCasterN(CasterIdx) < IndexCaster Then
                        IndexCaster = IdxCasterN(CasterIdx)
                    End If
                Next
            End If
        Catch ex As Exception

        End Try

        If IndexCaster > 0 Then
            Try
                ' Mid$ is 1-based, so the text from the first record tag onward is kept and the
                ' headers are dropped.
                Buffer = Mid$(Buffer, IndexCaster)

                Dim records As New ArrayList
                ComposizioneMountpoint(Buffer, records)

                Try

                    ReDim Info(records.Count - 1)
                    For i As Integer = 0 To records.Count - 1
                        Info(i) = CType(records(i), NTripInfo)
                    Next
                Catch ex As Exception
                    Return 0
                End Try

            Catch ex As Exception

            End Try
        Else
            Return 0
        End If

        Return 1
    End Function

    '-------------------------------------------------
    '   Composizione della call con i dati di CAS,NET e STR
    '-------------------------------------------------
    Public Sub ComposizioneMountpoint(ByVal str As String, ByVal records As ArrayList)
        Dim i As Integer = 0
        Try
            Dim timeWait As Date = Now
            Do While True
                ' This matches only when the trimmed remainder is exactly the terminator.
                If str = "ENDSOURCETABLE" Then
                    Exit Do
                End If
                Dim IdxCasterN() As Integer = Nothing
                Dim gIdxCastN As Integer = -1
                Dim CasterIdx As Integer
                For CasterIdx = 1 To 4
                    Dim tpIdx As Integer
                    If CasterIdx = 1 Then
                        ' Searching from position 5 skips the 4-character tag that starts the
                        ' current record, so the nearest match is the start of the next record.
                        tpIdx = InStr(5, str, "CAS;")
                    End If
                    If CasterIdx = 2 Then
                        tpIdx = InStr(5, str, "NET;")
                    End If
                    If CasterIdx = 3 Then
                        tpIdx = InStr(5, str, "STR;")
                    End If
                    If CasterIdx = 4 Then
                        tpIdx = InStr(5, str, "ENDSOURCETABLE")
                    End If
                    If tpIdx > 0 Then
                        gIdxCastN = gIdxCastN + 1
                        ReDim Preserve IdxCasterN(gIdxCastN)
                        IdxCasterN(gIdxCastN) = tpIdx
                    End If
                Next
                ' With no later tag or terminator, the loop stops, so the last record is only
                ' parsed when something follows it.
                If gIdxCastN = -1 Then
                    Exit Do
                End If
                Dim iIdx As Integer = IdxCasterN(0)
                For CasterIdx = 1 To gIdxCastN
                    If IdxCasterN(CasterIdx) < iIdx Then
                        iIdx = IdxCasterN(CasterIdx)
                    End If
                Next
                If iIdx > 0 Then
                    ' The current record is everything before the next tag or ENDSOURCETABLE. An
                    ' empty record ends parsing.
                    Dim thisMount As String = Trim$(Mid$(str, 1, iIdx - 1))
                    If thisMount = "" Then
                        Exit Do
                    End If
                    str = Trim$(Mid$(str, iIdx))
                    If str = "" Then
                        Exit Do
                    End If
                    Dim RisArr() As String = thisMount.Split(";"c)
                    For i = 1 To RisArr.Length
                        ' Line breaks stay at the ends of fields after splitting on ';', so CR and
                        ' LF are removed from every field.
                        RisArr(i - 1) = Replace(RisArr(i - 1), Chr(13), "")
                        RisArr(i - 1) = Replace(RisArr(i - 1), Chr(10), "")
                    Next
                    ' Records whose first field is not CAS, NET or STR are skipped.
                    Select Case GetNTRIPType(RisArr)
                        Case NetType.STR
                            ParseSTR(RisArr, records)
                        Case NetType.CAS
                            ParseCas(RisArr, records)
                        Case NetType.NET
                            ParseNet(RisArr, records)
                    End Select
                    ' Parsing is capped at two minutes from the start of this call.
                    If Math.Abs(DateAndTime.DateDiff("s", timeWait, Now)) >= 120 Then
                        ' Two minutes exit
                        Exit Do
                    End If
                Else
                    Exit Do
                End If
            Loop
        Catch ex As Exception

        End Try
    End Sub

    Private Function GetNTRIPType(ByVal token() As String) As NetType
        If token(0) = "CAS" Then
            Return NetType.CAS
        ElseIf token(0) = "NET" Then
            Return NetType.NET
        ElseIf token(0) = "STR" Then
            Return NetType.STR
        End If
        Return NetType.None
    End Function

    '.....................................................................
    ' Function : ParseSTR
    ' data format
    ' 0;1;2;3
    ' 0=STR:       source format, navigation system, network, country, latitude

    '                                                                   non-minimum information includes:
    '                                                                   location of the base station,
    '                                                                   format details, carrier type,
    '                                                                   NMEA streaming capability, number of reference stations
    '                                                                   in the solution, compression algorsecurity, and whether
    '                                                                   the user needs to send NMEA information to the Broadcaster

    ' Purpose : Parse reply from Server
    '......................................................................
    Private Sub ParseSTR(ByVal token() As String, ByVal records As ArrayList)
        Dim item As New NTripInfo
        Try
            item.type = NetType.STR


            item.mountpoint = token(1)                           'The assigned mountpoint of the data stream
            item.identifier = token(2)                           'Information about the data stream
            item.format = token(3)                               'Format: some may concatenate
            item.format_details = token(4)                       'e.g. message types, bitrate, etc.
            item.carrier = Integer.Parse(token(5))               'Phase information: L1/L2
            item.nav_system = token(6)                           'Navigation data system (GPS, Glonass, Compass, Galileo)
            item.network = token(7)                              'Network, if a part of one
            item.country = token(8)                              'Country name where the base station is located
            item.latitude = Double.Parse(token(9), Globalization.CultureInfo.InvariantCulture) 'Latitude
            item.longitude = Double.Parse(token(10), Globalization.CultureInfo.InvariantCulture) 'Longitude
            item.nmea = Integer.Parse(token(11))                 'Indicates le client NMEA (0 No 1 Yes)
            item.solution = Integer.Parse(token(12))             'Indicates if it is Single or Network solution
            item.generator = token(13)                           'Generator type, software/hardware
            item.encryption = token(14)                          'code of the algorithm used. (0 non criptato)
            ' Only the first character is kept. An empty field throws here, and the remaining
            ' fields stay unset.
            item.authentication = token(15)(0)                   'Indicates if it is authenticated (needs login and pwd) B=Yes, N=No
            item.fee = token(16)(0)                              '(A fee must be paid to access to the stream)
            item.bitrate = Integer.Parse(token(17))              'bitrate in bit per second

            ' misc is index 18, so at least 19 fields are needed.
            If token.Length >= 19 Then
                item.misc = token(18)                            'Misc information 
            End If
        Catch ex As Exception

        End Try
        records.Add(item)

    End Sub

    '.....................................................................
    ' Function : ParseCas
    ' data format
    ' 0;1;2;3
    ' 0=CAS:                       caster name, hostname or IP, port number, operator,
    '.....................................................................
    Private Sub ParseCas(ByVal token() As String, ByVal records As ArrayList)
        Dim item As New NTripInfo
        Try
            item.type = NetType.CAS

            '  Caster name/Hostname/IP number
            item.host = token(1)

            ' Caster Port number 
            item.port = Integer.Parse(token(2))

            item.identifier = token(3)

            ' Operator of the Caster
            item.op = token(4)

            ' Can the caster accept NMEA info
            item.nmea = Integer.Parse(token(5))

            ' Country
            item.country = token(6)

            ' Latitude
            item.latitude = Double.Parse(token(7), Globalization.CultureInfo.InvariantCulture)

            ' Longitude
            item.longitude = Double.Parse(token(8), Globalization.CultureInfo.InvariantCulture)

            ' Fall back host name (or none)
            item.fall_host = token(9)

            ' If we have one set it
            If token(9) <> "none" AndAlso token(9) <> "" AndAlso token.Length > 10 Then

                ' Fall back port number
                item.fall_port = Integer.Parse(token(10))
            End If

            If token.Length >= 11 Then
                item.misc = token(11)          'Misc information 
            End If
        Catch ex As Exception

        End Try
        records.Add(item)
    End Sub

    '.....................................................................
    ' Function : ParseNet
    ' 0=CAS:                       caster name, hostname or IP, port number, operator, 
    ' 1=NET:   - none
    ' Purpose : Parse reply from Server
    '......................................................................
    Private Sub ParseNet(ByVal token() As String, ByVal records As ArrayList)
        Dim item As New NTripInfo
        Try
            item.type = NetType.NET

            item.identifier = token(1)

            item.op = token(2)

            item.authentication = token(3)(0)

            item.fee = token(4)(0)

            item.web_net = token(5)

            item.web_str = token(6)

            item.web_reg = token(7)

            If token.Length >= 9 Then
                item.misc = token(8)           'Misc information 
            End If
        Catch ex As Exception

        End Try

        records.Add(item)
    End Sub

    ''' <summary>
    ''' Encodes as ASCII, so characters outside ASCII become '?' before the base64 step.
    ''' </summary>
    Private Function ToBase64(ByVal str As String) As String

        Dim enc As System.Text.Encoding = System.Text.Encoding.ASCII

        Dim byteBuffer() As Byte = enc.GetBytes(str)
        Return Convert.ToBase64String(byteBuffer, 0, byteBuffer.Length)
    End Function

End Class
