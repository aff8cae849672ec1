Imports GeoidesMobile

''' <summary>
''' J5: each grid format SetGeoide reads, written here as a 4×4 grid over 40..41.5 N, 10..11.5 E
''' with a step of 0.5°. Node (r, c), counted from the south-west corner, holds k + r² + c² + rc/2,
''' with k set apart for each format; node (3, 3) is missing.
''' </summary>
Public Class GeoidesTests
    Shared ReadOnly Cartella As String = Path.Combine(Path.GetTempPath(), "geoidi")

    Shared Function Nodo(ByVal k As Single, ByVal r As Integer, ByVal c As Integer) As Single
        Return If(r = 3 And c = 3, GeoidesMobile.GeoidesMobile.ValoreErrato, k + r * r + c * c + 0.5F * r * c)
    End Function

    ''' <summary>The bilinear value at a point of a cell whose four nodes are all present.</summary>
    Shared Function Atteso(ByVal k As Single, ByVal lat As Double, ByVal lon As Double) As Double
        Dim y = (lat - 40) / 0.5, x = (lon - 10) / 0.5
        Dim r = CInt(Math.Min(Math.Floor(y), 2)), c = CInt(Math.Min(Math.Floor(x), 2))
        y -= r : x -= c
        Return Nodo(k, r, c) * (1 - x) * (1 - y) + Nodo(k, r, c + 1) * x * (1 - y) + Nodo(k, r + 1, c) * (1 - x) * y + Nodo(k, r + 1, c + 1) * x * y
    End Function

    ''' <summary>
    ''' A point of the centre cell, then its neighbours and its borders from the cells cached with
    ''' it, the cell with the missing node and a point outside. The first point lies in the cell the
    ''' grid read before last read, so a cache left from it gives that grid's value.
    ''' </summary>
    Shared Sub Verifica(ByVal file As String, ByVal k As Single)
        Dim quota As Double
        Assert.True(GeoidesMobile.GeoidesMobile.SetGeoide(file))
        For Each p In {({40.7, 10.8}), ({41.2, 10.7}), ({40.3, 10.7}), ({40.7, 11.3}), ({40.7, 10.2}), ({40.2, 10.2}), ({41.0, 10.7}), ({40.5, 10.7}), ({40.7, 11.0})}
            Assert.True(GeoidesMobile.GeoidesMobile.LetturaGeoide(p(0), p(1), 100, quota))
            Assert.Equal(100 - Atteso(k, p(0), p(1)), quota, 4)
        Next
        ' The cell with the missing node takes the mean of the other three.
        Assert.True(GeoidesMobile.GeoidesMobile.LetturaGeoide(41.3, 11.3, 100, quota))
        Assert.Equal(100 - (Nodo(k, 2, 2) + Nodo(k, 2, 3) + Nodo(k, 3, 2)) / 3, quota, 4)
        Assert.False(GeoidesMobile.GeoidesMobile.LetturaGeoide(41.6, 10.25, 100, quota))
    End Sub

    ''' <summary>A binary grid: the header at 48 (after the .geo row-order flag), values at inizio.</summary>
    Shared Function Binario(ByVal nome As String, ByVal flag As Short?, ByVal inizio As Integer, ByVal daNord As Boolean, ByVal k As Single) As String
        Directory.CreateDirectory(Cartella)
        Dim percorso = Path.Combine(Cartella, nome)
        Using w As New BinaryWriter(File.Create(percorso))
            w.Write(New Byte(47) {})
            If flag.HasValue Then w.Write(flag.Value)
            For Each v In {40.0, 41.5, 10.0, 11.5, 0.5, 0.5}
                w.Write(v)
            Next
            w.Write(4) : w.Write(4)
            w.BaseStream.Position = inizio
            For i = 0 To 3
                For c = 0 To 3
                    w.Write(Nodo(k, If(daNord, 3 - i, i), c))
                Next
            Next
        End Using
        Return percorso
    End Function

    <Fact> Sub TextGrid_ConvertedToBinary()
        Directory.CreateDirectory(Cartella)
        Dim percorso = Path.Combine(Cartella, "griglia.grd"), righe As New List(Of String) From {"40", "10", "41.5", "11.5", "3", "3"}
        For r = 0 To 3
            For c = 0 To 3
                righe.Add(If(r = 3 And c = 3, "N", Nodo(0, r, c).ToString(Globalization.CultureInfo.InvariantCulture)))
            Next
        Next
        File.WriteAllLines(percorso, righe)
        Verifica(percorso, 0)
    End Sub

    <Fact> Sub GgfGrid_BothRowOrders()
        Verifica(Binario("griglia.ggf", Nothing, 146, True, 100), 100)
        Verifica(Binario("DMA10.ggf", Nothing, 146, False, 200), 200)
    End Sub

    <Fact> Sub GeoGrid_BothRowOrders()
        Verifica(Binario("sud.geo", 0, 106, False, 300), 300)
        Verifica(Binario("nord.geo", 1, 106, True, 400), 400)
    End Sub

    <Fact> Sub GgfGrid_CutOffBeforeItsValues()
        Dim percorso = Binario("corto.ggf", Nothing, 146, True, 500), quota As Double
        Using f = File.Open(percorso, FileMode.Open)
            f.SetLength(146)
        End Using
        Assert.True(GeoidesMobile.GeoidesMobile.SetGeoide(percorso))
        Assert.False(GeoidesMobile.GeoidesMobile.LetturaGeoide(40.7, 10.8, 100, quota))
        ' Once the values are there, the cell is read from the file, not from the failed read.
        Binario("corto.ggf", Nothing, 146, True, 500)
        Assert.True(GeoidesMobile.GeoidesMobile.LetturaGeoide(40.7, 10.8, 100, quota))
        Assert.Equal(100 - Atteso(500, 40.7, 10.8), quota, 4)
    End Sub

    <Fact> Sub Egm2008Grid_AndUnknownExtension()
        ' NGA's 2.5' world grid from 90 N southward: each row holds 8640 values between two
        ' record-length words. Only the cell east of 0° at row 1079 is filled.
        Directory.CreateDirectory(Cartella)
        Dim percorso = Path.Combine(Cartella, "EGM2008.2_5")
        Using w As New BinaryWriter(File.Create(percorso))
            For riga = 0 To 4320
                w.Write(8640 * 4)
                w.BaseStream.Position += 8640 * 4
                w.Write(8640 * 4)
            Next
            For Each p In {({1079, 0, 1.0F}), ({1079, 1, 2.0F}), ({1080, 0, 3.0F}), ({1080, 1, 4.0F})}
                w.BaseStream.Position = (CLng(p(0)) * 8642 + p(1)) * 4 + 4
                w.Write(CSng(p(2)))
            Next
        End Using
        Dim quota As Double, passo = 2.5 / 60
        Assert.True(GeoidesMobile.GeoidesMobile.SetGeoide(percorso))
        Assert.True(GeoidesMobile.GeoidesMobile.LetturaGeoide(90 - 1079.5 * passo, 0.5 * passo, 100, quota))
        Assert.Equal(97.5, quota, 4)
        Assert.False(GeoidesMobile.GeoidesMobile.SetGeoide(Path.Combine(Cartella, "griglia.xyz")))
    End Sub
End Class
