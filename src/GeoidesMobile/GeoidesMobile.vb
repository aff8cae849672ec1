''' <summary>
''' Subtracts from an ellipsoidal height the geoid value interpolated bilinearly from the four grid
''' nodes around a latitude and longitude. SetGeoide must run first. It reads the header of an
''' EGM2008, .grd/.gsf, .ggf or .geo grid into the shared fields, converting a text grid into a
''' binary file along the way, and points FileNew at a file whose 4-byte float nodes start at
''' Offset_2. LetturaGeoide then maps the point to a row and column. It reads the corners of that
''' cell, and of up to eight neighbouring cells, from the file into shared arrays, and reuses them
''' while later points fall inside any cached cell. All state is shared, so both calls act on one
''' grid and one cache at a time.
''' </summary>
Public Class GeoidesMobile
    ''' <summary>
    ''' Cache of the corner values of up to nine cells, one row per cell. Index 0 is the node on the
    ''' cell's own row at its left column, 1 is the next column, and 2 and 3 are the same two
    ''' columns on the following stored row.
    ''' </summary>
    Public Shared ValoriCasella(8, 3) As Single
    ''' <summary>
    ''' Latitude range of each cached cell, with column 0 the lower bound and column 1 the upper.
    ''' Both ends are inclusive when a point is matched against the cache.
    ''' </summary>
    Public Shared ValoriLat(8, 1) As Double
    ''' <summary>
    ''' Longitude range of each cached cell, lower bound first, in the 0 to 360 form that
    ''' LetturaGeoide gives longitudes.
    ''' </summary>
    Public Shared ValoriLon(8, 1) As Double
    ''' <summary>
    ''' -1 means the cache holds nothing usable. LetturaGeoide only compares it with -1, so any
    ''' other value just marks the cache as filled.
    ''' </summary>
    Public Shared PosizioneInGeo As Integer = -1
    ''' <summary>
    ''' Path of the binary grid that LetturaGeoide reads. For a text grid this is the converted
    ''' copy, not the file passed to SetGeoide.
    ''' </summary>
    Public Shared FileNew As String
    ''' <summary>
    ''' Byte offset of the header fields in .ggf and .geo files. LetturaGeoide doesn't use it.
    ''' </summary>
    Public Shared Offset_1 As Integer
    ''' <summary>
    ''' Byte offset of the first node value. Node k of the row-major grid sits at Offset_2 + 4 * k.
    ''' </summary>
    Public Shared Offset_2 As Integer
    ''' <summary>
    ''' True when the first stored row is at LatMax and rows run south. False when it is at LatMin
    ''' and rows run north.
    ''' </summary>
    Public Shared Rovescio As Boolean
    Public Shared FileEGM As Boolean
    Public Shared LatMax As Double
    Public Shared LatMin As Double
    Public Shared LonMax As Double
    Public Shared LonMin As Double
    ''' <summary>
    ''' Row stride in node values: a row-major index is row * QuadroX + column. QuadroY is the
    ''' number of rows.
    ''' </summary>
    Public Shared QuadroX As Integer
    Public Shared QuadroY As Integer
    ''' <summary>
    ''' Node spacing in degrees of latitude. DLon below is the same for longitude.
    ''' </summary>
    Public Shared Dlat As Double
    Public Shared DLon As Double
    ''' <summary>
    ''' Marker for a missing node. Text grids store it for an "N" line, and interpolation skips
    ''' nodes equal to it.
    ''' </summary>
    Public Shared ValoreErrato As Single = -9999.999F
    ''' <summary>
    ''' Number of cells filled in the cache, 1 to 9, counting from index 0.
    ''' </summary>
    Public Shared ContaPosizione As Integer

    ''' <summary>
    ''' Returns True with Quota set to Altitudine minus the grid value, or to 0 when all four
    ''' corners are missing. Returns False with Quota 0 when the point has no full cell in the grid,
    ''' and False when the grid file can't be read.
    ''' </summary>
    Public Shared Function LetturaGeoide(ByVal Latitudine As Double, ByVal Longitudine As Double, ByVal Altitudine As Double, ByRef Quota As Double) As Boolean
        Dim PosizioneCasella As Integer
        Try
            Dim Lon As Double
            Lon = Longitudine
            ' Longitudes are compared in the 0 to 360 range, so -10 becomes 350. The next two
            ' lines rewrite the shared bounds in place; once they are non-negative, later calls
            ' leave them unchanged.
            If Lon < 0 Then Lon = 360 + Lon
            If LonMax < 0 Then LonMax = 360 + LonMax
            If LonMin < 0 Then LonMin = 360 + LonMin
            Dim QG, QL As Double
            'Calcolo Q positivo nord e LAT
            If Rovescio = True Then
                ' With rows counted from LatMax, QG is the distance south of the first stored row.
                QG = LatMax - Latitudine
            Else
                QG = Latitudine - LatMin
            End If
            Dim NumRiga As Integer
            ' NumRiga is the zero-based row of the node at or before the point in row order.
            ' Example: LatMin 35, Dlat 0.5 and latitude 36.2 give QG 1.2 and row 2.
            NumRiga = System.Convert.ToInt32(Int(QG / Dlat))
            'Inizio Calcolo Long
            Dim QL1 As Double
            QL1 = Lon - LonMin
            ' A point west of LonMin wraps round, so a grid starting at 350 finds longitude 5 at
            ' 15 degrees from its start.
            If QL1 < 0 Then QL1 = 360 + QL1
            Dim NumCol As Integer
            ' NumCol is one-based: the cell's left node is column NumCol - 1, counting from 0.
            ' Example: LonMin 6, DLon 0.5 and longitude 7.3 give QL1 1.3, Int 2 and NumCol 3,
            ' whose left node lies at 7.0.
            NumCol = System.Convert.ToInt32(Int(QL1 / DLon) + 1)
            ' A cell needs a node to its right and a row after it, so the last column and the last
            ' row can't start one. Such points get Quota 0 and False.
            If NumCol < 0 Or NumRiga < 0 Or NumCol >= QuadroX Or NumRiga >= (QuadroY - 1) Then
                Quota = 0
                Return False
            End If

            Dim Posizione As Integer
            ' Zero-based index of the cell's first node. Continuing the example with QuadroX 25, 2
            ' * 25 + 3 - 1 = 52, which is read at byte Offset_2 + 208.
            Posizione = NumRiga * QuadroX + NumCol - 1
            ' A point inside any cell already cached skips all file reading.
            If PosizioneInGeo > -1 Then
                Dim Av As Boolean
                Dim Contatore As Integer
                Av = False
                ' Cached cells are searched in the order they were filled. A point on an edge
                ' shared by two cells therefore takes the earlier one, with the centre cell first.
                For Contatore = 1 To ContaPosizione
                    If Latitudine >= ValoriLat(Contatore - 1, 0) And Latitudine <= ValoriLat(Contatore - 1, 1) And Lon >= ValoriLon(Contatore - 1, 0) And Lon <= ValoriLon(Contatore - 1, 1) Then
                        PosizioneCasella = Contatore
                        Av = True
                        Exit For
                    End If
                Next
                ' A point outside every cached cell drops the cache, so the block below is read
                ' again around the new cell.
                If Av = False Then PosizioneInGeo = -1
            End If
            If PosizioneInGeo = -1 Then
                Dim XO, XC, XE, XEE, YO, YC, YE, YEE As Double
                PosizioneInGeo = Posizione
                ' XO to XEE are the longitudes of four node columns, from one left of the cell to
                ' one right of it; the cell itself spans XC to XE.
                XO = LonMin + (NumCol - 2) * DLon
                XC = LonMin + (NumCol - 1) * DLon
                XE = LonMin + (NumCol) * DLon
                XEE = LonMin + (NumCol + 1) * DLon
                ' In both row orders YC is the cell's lower latitude and YE its upper. YO and YEE
                ' bound the neighbouring rows one step further out.
                If Rovescio = True Then
                    YEE = LatMax - (NumRiga - 1) * Dlat
                    YE = LatMax - (NumRiga) * Dlat
                    YC = LatMax - (NumRiga + 1) * Dlat
                    YO = LatMax - (NumRiga + 2) * Dlat
                Else
                    YO = LatMin + (NumRiga - 1) * Dlat
                    YC = LatMin + (NumRiga) * Dlat
                    YE = LatMin + (NumRiga + 1) * Dlat
                    YEE = LatMin + (NumRiga + 2) * Dlat
                End If
                ' Row NumRiga + 1 lies south of the cell when rows run from LatMax, north otherwise.
                Dim YSopra() As Double = If(Rovescio, New Double() {YO, YC}, New Double() {YE, YEE})
                ' YSotto is the span of row NumRiga - 1, on the opposite side from YSopra.
                Dim YSotto() As Double = If(Rovescio, New Double() {YE, YEE}, New Double() {YO, YC})
                Dim File As System.IO.BinaryReader = Nothing
                Try
                    ' The file is opened on each cache refill and closed once the neighbouring
                    ' cells are read.
                    Dim GeoFS As System.IO.FileStream = New System.IO.FileStream(FileNew, System.IO.FileMode.Open)
                    File = New System.IO.BinaryReader(GeoFS)
                    ' Refilling starts again from slot 0. Entries left from the old cache beyond
                    ' the new count are never searched, because the search stops at
                    ' ContaPosizione.
                    ContaPosizione = 1
                    ValoriLat(ContaPosizione - 1, 0) = YC
                    ValoriLat(ContaPosizione - 1, 1) = YE
                    ValoriLon(ContaPosizione - 1, 0) = XC
                    ValoriLon(ContaPosizione - 1, 1) = XE
                    'PRIMO Valore
                    GeoFS.Position = Offset_2 + Posizione * 4
                    ValoriCasella(ContaPosizione - 1, 0) = File.ReadSingle
                    GeoFS.Position = Offset_2 + Posizione * 4 + 4
                    ValoriCasella(ContaPosizione - 1, 1) = File.ReadSingle
                    ' Same column on the following stored row, QuadroX values further on.
                    Posizione = (NumRiga + 1) * QuadroX + NumCol - 1
                    GeoFS.Position = Offset_2 + Posizione * 4
                    ValoriCasella(ContaPosizione - 1, 2) = File.ReadSingle
                    GeoFS.Position = Offset_2 + Posizione * 4 + 4
                    ValoriCasella(ContaPosizione - 1, 3) = File.ReadSingle
                    ' The point lies in the centre cell, which is slot 1 of the fresh cache.
                    PosizioneCasella = ContaPosizione
                    Dim ColSinistra, ColDestra, RigaSopra, RigaSotto As Integer

                    'PARTE SINISTRA
                    ColSinistra = NumCol - 1
                    Dim ElaborazioneXO As Boolean = False
                    ' A left neighbour exists only when the cell's left node isn't column 0, that
                    ' is, when NumCol is at least 2.
                    If ColSinistra > 0 Then
                        Posizione = (NumRiga) * QuadroX + ColSinistra - 1
                        ContaPosizione += 1
                        ValoriLat(ContaPosizione - 1, 0) = YC
                        ValoriLat(ContaPosizione - 1, 1) = YE
                        ValoriLon(ContaPosizione - 1, 0) = XO
                        ValoriLon(ContaPosizione - 1, 1) = XC
                        ElaborazioneXO = True

                        GeoFS.Position = Offset_2 + Posizione * 4
                        ValoriCasella(ContaPosizione - 1, 0) = File.ReadSingle
                        GeoFS.Position = Offset_2 + Posizione * 4 + 4
                        ValoriCasella(ContaPosizione - 1, 1) = File.ReadSingle
                        Posizione = (NumRiga + 1) * QuadroX + ColSinistra - 1
                        GeoFS.Position = Offset_2 + Posizione * 4
                        ValoriCasella(ContaPosizione - 1, 2) = File.ReadSingle
                        GeoFS.Position = Offset_2 + Posizione * 4 + 4
                        ValoriCasella(ContaPosizione - 1, 3) = File.ReadSingle
                    End If

                    'PARTE DESTRA
                    ColDestra = NumCol + 1
                    Dim ElaborazioneXEE As Boolean = False
                    ' A right neighbour needs its right node, column NumCol + 1 counting from 0,
                    ' to be at most QuadroX - 1.
                    If ColDestra < QuadroX Then
                        Posizione = (NumRiga) * QuadroX + ColDestra - 1
                        ContaPosizione += 1
                        ValoriLat(ContaPosizione - 1, 0) = YC
                        ValoriLat(ContaPosizione - 1, 1) = YE
                        ValoriLon(ContaPosizione - 1, 0) = XE
                        ValoriLon(ContaPosizione - 1, 1) = XEE
                        ElaborazioneXEE = True

                        GeoFS.Position = Offset_2 + Posizione * 4
                        ValoriCasella(ContaPosizione - 1, 0) = File.ReadSingle
                        GeoFS.Position = Offset_2 + Posizione * 4 + 4
                        ValoriCasella(ContaPosizione - 1, 1) = File.ReadSingle
                        Posizione = (NumRiga + 1) * QuadroX + ColDestra - 1
                        GeoFS.Position = Offset_2 + Posizione * 4
                        ValoriCasella(ContaPosizione - 1, 2) = File.ReadSingle
                        GeoFS.Position = Offset_2 + Posizione * 4 + 4
                        ValoriCasella(ContaPosizione - 1, 3) = File.ReadSingle
                    End If

                    'Parte sopra
                    Dim ElaborazioneYE As Boolean = False
                    RigaSopra = NumRiga + 1
                    ' Row NumRiga + 1 can start a cell only if a row follows it, the same limit as
                    ' the range check at the top. Diagonal cells are added only where the matching
                    ' side cell was.
                    If RigaSopra < (QuadroY - 1) Then
                        ElaborazioneYE = True
                        If ElaborazioneXO = True Then
                            Posizione = RigaSopra * QuadroX + ColSinistra - 1
                            ContaPosizione += 1
                            ValoriLat(ContaPosizione - 1, 0) = YSopra(0)
                            ValoriLat(ContaPosizione - 1, 1) = YSopra(1)
                            ValoriLon(ContaPosizione - 1, 0) = XO
                            ValoriLon(ContaPosizione - 1, 1) = XC

                            GeoFS.Position = Offset_2 + Posizione * 4
                            ValoriCasella(ContaPosizione - 1, 0) = File.ReadSingle
                            GeoFS.Position = Offset_2 + Posizione * 4 + 4
                            ValoriCasella(ContaPosizione - 1, 1) = File.ReadSingle
                            Posizione = (RigaSopra + 1) * QuadroX + ColSinistra - 1
                            GeoFS.Position = Offset_2 + Posizione * 4
                            ValoriCasella(ContaPosizione - 1, 2) = File.ReadSingle
                            GeoFS.Position = Offset_2 + Posizione * 4 + 4
                            ValoriCasella(ContaPosizione - 1, 3) = File.ReadSingle
                        End If
                        ' This is the cell straight after in row order. With rows from LatMax it
                        ' lies to the south, so its latitude span comes from YSopra.
                        Posizione = RigaSopra * QuadroX + NumCol - 1
                        ContaPosizione += 1
                        ValoriLat(ContaPosizione - 1, 0) = YSopra(0)
                        ValoriLat(ContaPosizione - 1, 1) = YSopra(1)
                        ValoriLon(ContaPosizione - 1, 0) = XC
                        ValoriLon(ContaPosizione - 1, 1) = XE

                        GeoFS.Position = Offset_2 + Posizione * 4
                        ValoriCasella(ContaPosizione - 1, 0) = File.ReadSingle
                        GeoFS.Position = Offset_2 + Posizione * 4 + 4
                        ValoriCasella(ContaPosizione - 1, 1) = File.ReadSingle
                        Posizione = (RigaSopra + 1) * QuadroX + NumCol - 1
                        GeoFS.Position = Offset_2 + Posizione * 4
                        ValoriCasella(ContaPosizione - 1, 2) = File.ReadSingle
                        GeoFS.Position = Offset_2 + Posizione * 4 + 4
                        ValoriCasella(ContaPosizione - 1, 3) = File.ReadSingle
                        If ElaborazioneXEE = True Then
                            Posizione = RigaSopra * QuadroX + ColDestra - 1
                            ContaPosizione += 1
                            ValoriLat(ContaPosizione - 1, 0) = YSopra(0)
                            ValoriLat(ContaPosizione - 1, 1) = YSopra(1)
                            ValoriLon(ContaPosizione - 1, 0) = XE
                            ValoriLon(ContaPosizione - 1, 1) = XEE

                            GeoFS.Position = Offset_2 + Posizione * 4
                            ValoriCasella(ContaPosizione - 1, 0) = File.ReadSingle
                            GeoFS.Position = Offset_2 + Posizione * 4 + 4
                            ValoriCasella(ContaPosizione - 1, 1) = File.ReadSingle
                            Posizione = (RigaSopra + 1) * QuadroX + ColDestra - 1
                            GeoFS.Position = Offset_2 + Posizione * 4
                            ValoriCasella(ContaPosizione - 1, 2) = File.ReadSingle
                            GeoFS.Position = Offset_2 + Posizione * 4 + 4
                            ValoriCasella(ContaPosizione - 1, 3) = File.ReadSingle
                        End If
                    End If

                    'Parte sotto
                    Dim ElaborazioneYO As Boolean = False
                    RigaSotto = NumRiga - 1
                    ' Row NumRiga - 1 exists only when the cell isn't on row 0. Its second row is
                    ' the cell's own first row.
                    If RigaSotto >= 0 Then
                        If ElaborazioneXO = True Then
                            Posizione = RigaSotto * QuadroX + ColSinistra - 1
                            ContaPosizione += 1
                            ValoriLat(ContaPosizione - 1, 0) = YSotto(0)
                            ValoriLat(ContaPosizione - 1, 1) = YSotto(1)
                            ValoriLon(ContaPosizione - 1, 0) = XO
                            ValoriLon(ContaPosizione - 1, 1) = XC

                            GeoFS.Position = Offset_2 + Posizione * 4
                            ValoriCasella(ContaPosizione - 1, 0) = File.ReadSingle
                            GeoFS.Position = Offset_2 + Posizione * 4 + 4
                            ValoriCasella(ContaPosizione - 1, 1) = File.ReadSingle
                            Posizione = (RigaSotto + 1) * QuadroX + ColSinistra - 1
                            GeoFS.Position = Offset_2 + Posizione * 4
                            ValoriCasella(ContaPosizione - 1, 2) = File.ReadSingle
                            GeoFS.Position = Offset_2 + Posizione * 4 + 4
                            ValoriCasella(ContaPosizione - 1, 3) = File.ReadSingle
                        End If
                        Posizione = RigaSotto * QuadroX + NumCol - 1
                        ContaPosizione += 1
                        ValoriLat(ContaPosizione - 1, 0) = YSotto(0)
                        ValoriLat(ContaPosizione - 1, 1) = YSotto(1)
                        ValoriLon(ContaPosizione - 1, 0) = XC
                        ValoriLon(ContaPosizione - 1, 1) = XE

                        GeoFS.Position = Offset_2 + Posizione * 4
                        ValoriCasella(ContaPosizione - 1, 0) = File.ReadSingle
                        GeoFS.Position = Offset_2 + Posizione * 4 + 4
                        ValoriCasella(ContaPosizione - 1, 1) = File.ReadSingle
                        Posizione = (RigaSotto + 1) * QuadroX + NumCol - 1
                        GeoFS.Position = Offset_2 + Posizione * 4
                        ValoriCasella(ContaPosizione - 1, 2) = File.ReadSingle
                        GeoFS.Position = Offset_2 + Posizione * 4 + 4
                        ValoriCasella(ContaPosizione - 1, 3) = File.ReadSingle
                        If ElaborazioneXEE = True Then
                            Posizione = RigaSotto * QuadroX + ColDestra - 1
                            ContaPosizione += 1
                            ValoriLat(ContaPosizione - 1, 0) = YSotto(0)
                            ValoriLat(ContaPosizione - 1, 1) = YSotto(1)
                            ValoriLon(ContaPosizione - 1, 0) = XE
                            ValoriLon(ContaPosizione - 1, 1) = XEE

                            GeoFS.Position = Offset_2 + Posizione * 4
                            ValoriCasella(ContaPosizione - 1, 0) = File.ReadSingle
                            GeoFS.Position = Offset_2 + Posizione * 4 + 4
                            ValoriCasella(ContaPosizione - 1, 1) = File.ReadSingle
                            Posizione = (RigaSotto + 1) * QuadroX + ColDestra - 1
                            GeoFS.Position = Offset_2 + Posizione * 4
                            ValoriCasella(ContaPosizione - 1, 2) = File.ReadSingle
                            GeoFS.Position = Offset_2 + Posizione * 4 + 4
                            ValoriCasella(ContaPosizione - 1, 3) = File.ReadSingle
                        End If
                    End If
                    ' At most 1 + 2 + 3 + 3 = 9 cells are filled: centre, left, right, the three
                    ' after in row order, then the three before. That matches the nine rows of the
                    ' cache arrays.
                    GeoFS.Close()
                    File.Close()
                Catch ex As Exception
                    ' A failed read closes the file and leaves no cache behind.
                    If File IsNot Nothing Then File.Close()
                    PosizioneInGeo = -1
                    Return False
                End Try
            End If

            'FINE LETTURA DATI
            'LETTURA VALORE
            If Rovescio = True Then
                ' QL and QG become offsets inside the cell whose values are used, measured from the
                ' node of Valore1 in the same direction as the row count.
                QL = ValoriLat(PosizioneCasella - 1, 1) - Latitudine
            Else
                ' QL is the latitude distance from the cell's first-row node. Without Rovescio
                ' that node is the lower bound, so latitude 36.2 in a cell starting at 36.0 gives
                ' QL 0.2.
                QL = Latitudine - ValoriLat(PosizioneCasella - 1, 0)
            End If
            ' QG is the longitude distance from the cell's left node, taken on the wrapped QL1 so
            ' the cached lower bound becomes an offset from LonMin the same way. In the example,
            ' 1.3 - (7.0 - 6) = 0.3.
            QG = QL1 - (ValoriLon(PosizioneCasella - 1, 0) - LonMin)

            ' Validi counts the usable corner values. A node equal to ValoreErrato is left out.
            Dim Validi As Integer = 0
            Dim TotValori As Single = 0
            Dim Valore1, Valore2, Valore3, Valore4 As Single
            Dim ValoreFinale As Double
            Valore1 = ValoriCasella(PosizioneCasella - 1, 0)
            If Valore1 = ValoreErrato Then
            Else
                Validi = Validi + 1
                TotValori = TotValori + Valore1
            End If
            Valore2 = ValoriCasella(PosizioneCasella - 1, 1)
            If Valore2 = ValoreErrato Then
            Else
                Validi = Validi + 1
                TotValori = TotValori + Valore2
            End If
            Valore3 = ValoriCasella(PosizioneCasella - 1, 2)
            If Valore3 = ValoreErrato Then
            Else
                Validi = Validi + 1
                TotValori = TotValori + Valore3
            End If
            Valore4 = ValoriCasella(PosizioneCasella - 1, 3)
            If Valore4 = ValoreErrato Then
            Else
                Validi = Validi + 1
                TotValori = TotValori + Valore4
            End If

            ' Bilinear interpolation: A and B are the slopes along the first row and the first
            ' column, and D corrects for the twist between them. With values 40, 42, 44 and 47,
            ' spacing 0.5, QG 0.3 and QL 0.2, A is 4, B is 8 and D is 4, so C = 1.2 + 1.6 + 0.24 +
            ' 40 = 43.04.
            If Validi = 4 Then
                Dim A, B, C, D As Double
                A = (Valore2 - Valore1) / DLon
                B = (Valore3 - Valore1) / Dlat
                D = (Valore4 - Valore3 - Valore2 + Valore1) / (Dlat * DLon)
                C = A * QG + B * QL + D * QG * QL + Valore1
                Quota = Altitudine - C
            Else
                If Validi > 0 Then
                    ' With one to three usable nodes the plain average replaces interpolation, so
                    ' the result no longer depends on where in the cell the point sits.
                    ValoreFinale = TotValori / Validi
                    Quota = Altitudine - ValoreFinale
                Else
                    ' With no usable node Quota is 0, yet the call still returns True.
                    Quota = 0
                End If
            End If

            Return True
        Catch ex As Exception
            ' Any exception outside the file block returns False, and Quota then keeps whatever
            ' was last assigned to it.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Loads the header of the chosen grid into the shared fields. Returns False for an unknown
    ''' extension, an unreadable text grid or a binary header that can't be read.
    ''' </summary>
    Public Shared Function SetGeoide(ByVal Filep As String) As Boolean
        Dim Estensione As String = ""
        Dim Contatore As Integer
        Contatore = Len(Filep)
        ' Estensione is the extension from the last dot, lowercased. A path without a dot matches
        ' no branch and gives False.
        While Contatore >= 1
            If Mid(Filep, Contatore, 1) = "." Then
                Estensione = LCase(Mid(Filep, Contatore))
                Exit While
            End If
            Contatore -= 1
        End While
        FileEGM = False
        ' A new grid starts with an empty cell cache.
        PosizioneInGeo = -1
        ' The name test comes before the extension test. Any path containing EGM2008, in any
        ' letter case, is read as a raw EGM2008 binary, and only .1x1 or .2_5 are accepted.
        If InStr(UCase(Filep), "EGM2008") > 0 Then
            LatMin = -90
            LatMax = 90
            LonMin = 0
            LonMax = 360
            Offset_1 = 0
            ' EGM2008 binaries carry no header. Each row sits between two 4-byte record-length
            ' words, so values start at byte 4, and rows run from LatMax southward.
            Offset_2 = 4
            Rovescio = True
            FileEGM = True
            FileNew = Filep
            ' Rows hold 180 / (1/60) + 1 = 10801 nodes from pole to pole; the 2.5-minute grid
            ' gives 180 * 24 + 1 = 4321.
            If Estensione = ".1x1" Then
                QuadroY = 10801
                QuadroX = 21602
                Dlat = 1 / 60
                DLon = 1 / 60
                Return True
            ElseIf Estensione = ".2_5" Then
                QuadroY = 4321
                QuadroX = 8642
                Dlat = 2.5 / 60
                DLon = 2.5 / 60
                Return True
            Else
                Return False
            End If
        ElseIf Estensione = ".grd" Or Estensione = ".gsf" Then
            ' percorso keeps the path up to and including the last \ or :, so the binary copy is
            ' named _bin.bin in the folder of the text grid. With no separator it lands in the
            ' current folder.
            Dim percorso As String = ""
            Contatore = Len(Filep)
            While Contatore >= 1
                If Mid(Filep, Contatore, 1) = "\" Or Mid(Filep, Contatore, 1) = ":" Then
                    percorso = Mid(Filep, 1, Contatore)
                    Exit While
                End If
                Contatore -= 1
            End While
            'CREO IL FILE BINARIO
            FileNew = percorso & "_bin.bin"
            ' Any earlier copy is removed, so every call rebuilds the binary from the text.
            If System.IO.File.Exists(FileNew) Then
                System.IO.File.Delete(FileNew)
            End If
            Dim codifica As System.Text.Encoding = System.Text.Encoding.Default
            Dim streamReader1 As System.IO.StreamReader = New System.IO.StreamReader(Filep, codifica)
            Dim WriterFile As System.IO.FileStream = New System.IO.FileStream(FileNew, System.IO.FileMode.Create)
            Dim streamWriter1 As System.IO.BinaryWriter = New System.IO.BinaryWriter(WriterFile, codifica)
            Dim Riga As String
            Dim ComodoNumero As Single
            Riga = ""
            ' en-GB parsing fixes the dot as the decimal separator whatever the device culture.
            Dim cult As New System.Globalization.CultureInfo("en-GB")
            Try
                ' The text header is six lines: LatMin, LonMin, LatMax, LonMax, then the column
                ' and row counts, given as numbers of intervals.
                Riga = streamReader1.ReadLine()
                LatMin = Double.Parse(Riga, cult)
                Riga = streamReader1.ReadLine()
                LonMin = Double.Parse(Riga, cult)
                Riga = streamReader1.ReadLine()
                LatMax = Double.Parse(Riga, cult)
                Riga = streamReader1.ReadLine()
                LonMax = Double.Parse(Riga, cult)
                Riga = streamReader1.ReadLine()
                QuadroX = System.Convert.ToInt32(Riga)
                Riga = streamReader1.ReadLine()
                QuadroY = System.Convert.ToInt32(Riga)
                ' The binary header written here is six doubles and two integers, 48 + 8 = 56
                ' bytes, which is why Offset_2 is set to 56 below.
                streamWriter1.Write(LatMin)
                streamWriter1.Write(LatMax)
                streamWriter1.Write(LonMin)
                streamWriter1.Write(LonMax)
                ' Spacing is the span over the interval count, and each count then grows by one to
                ' count nodes. LatMin 35, LatMax 48 and 26 intervals give Dlat 0.5 and 27 rows.
                Dlat = Math.Abs(LatMax - LatMin) / QuadroY
                streamWriter1.Write(Dlat)
                DLon = Math.Abs(LonMax - LonMin) / QuadroX
                streamWriter1.Write(DLon)
                QuadroY = QuadroY + 1
                streamWriter1.Write(QuadroY)
                QuadroX = QuadroX + 1
                streamWriter1.Write(QuadroX)
            Catch em As Exception
                streamWriter1.Close()
                WriterFile.Close()
                streamReader1.Close()
                Return False
            End Try
            ' Every remaining line becomes one 4-byte float in file order, with rows starting at
            ' LatMin since Rovescio is False. A line that won't parse stops the conversion with
            ' False.
            Do
                Try
                    Riga = streamReader1.ReadLine()
                    If Riga IsNot Nothing Then
                        If Riga = "N" Then
                            ComodoNumero = ValoreErrato
                        Else
                            ComodoNumero = Single.Parse(Riga, cult)
                        End If
                        streamWriter1.Write(ComodoNumero)
                    End If
                Catch em As Exception
                    streamWriter1.Close()
                    WriterFile.Close()
                    streamReader1.Close()
                    Return False
                End Try
            Loop Until Riga Is Nothing
            streamWriter1.Close()
            WriterFile.Close()
            streamReader1.Close()
            Offset_1 = 0
            Offset_2 = 56
            Rovescio = False
            Return True
        ElseIf Estensione = ".ggf" Then
            FileNew = Filep
            ' The .ggf header fields start at byte 48 and are read as six doubles, then the row
            ' and column counts, which are used as node counts without adding one. Rows run from
            ' LatMax unless the name contains DMA10.
            Offset_1 = 48
            Offset_2 = 146
            Rovescio = True
            If InStr(UCase(Filep), "DMA10") > 0 Then
                Rovescio = False
            End If
            Dim GeoFS As System.IO.FileStream = New System.IO.FileStream(FileNew, System.IO.FileMode.Open)
            Dim File As System.IO.BinaryReader
            File = New System.IO.BinaryReader(GeoFS)
            Try
                GeoFS.Position = Offset_1
                LatMin = File.ReadDouble
                LatMax = File.ReadDouble
                LonMin = File.ReadDouble
                LonMax = File.ReadDouble
                Dlat = File.ReadDouble
                DLon = File.ReadDouble
                QuadroY = File.ReadInt32
                QuadroX = File.ReadInt32
            Catch em As Exception
                File.Close()
                Return False
            End Try
            File.Close()
            GeoFS.Close()
            Return True
        ElseIf Estensione = ".geo" Then
            FileNew = Filep

            ' The .geo values start right after the header read below: 48 + 2 + 6 * 8 + 2 * 4 =
            ' 106.
            Offset_1 = 48
            Offset_2 = 106
            Dim GeoFS As System.IO.FileStream = New System.IO.FileStream(FileNew, System.IO.FileMode.Open)
            Dim File As System.IO.BinaryReader
            File = New System.IO.BinaryReader(GeoFS)
            Try
                GeoFS.Position = Offset_1
                Dim ComodoShort As Int16
                ' A 16-bit flag ahead of the bounds sets the row order, with 1 meaning rows run
                ' from LatMax; the counts that follow are used as node counts as read.
                ComodoShort = File.ReadInt16
                Rovescio = False
                If ComodoShort = 1 Then Rovescio = True
                LatMin = File.ReadDouble
                LatMax = File.ReadDouble
                LonMin = File.ReadDouble
                LonMax = File.ReadDouble
                Dlat = File.ReadDouble
                DLon = File.ReadDouble
                QuadroY = File.ReadInt32
                QuadroX = File.ReadInt32
            Catch em As Exception
                File.Close()
                Return False
            End Try
            File.Close()
            GeoFS.Close()
            Return True
        Else
            Return False
        End If
    End Function

End Class
