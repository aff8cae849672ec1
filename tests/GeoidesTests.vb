Imports GeoidesMobile

''' <summary>
''' J5: each grid format SetGeoide reads, written here as a 3×3 grid over 40..41 N, 10..11 E with
''' a step of 0.5°. From the south-west corner the rows hold 10 12 14 / 11 15 N / 20 20 20, where
''' N is a missing node.
''' </summary>
Public Class GeoidesTests
    Shared ReadOnly Righe As Single()() = {New Single() {10, 12, 14}, New Single() {11, 15, GeoidesMobile.GeoidesMobile.ValoreErrato}, New Single() {20, 20, 20}}
    Shared ReadOnly Cartella As String = Path.Combine(Path.GetTempPath(), "geoidi")

    ''' <summary>Checks the three cases: bilinear inside, the missing node, a point outside.</summary>
    Shared Sub Verifica(ByVal file As String)
        Dim quota As Double
        Assert.True(GeoidesMobile.GeoidesMobile.SetGeoide(file))
        ' At the centre of the south-west cell the bilinear value is the mean 12.
        Assert.True(GeoidesMobile.GeoidesMobile.LetturaGeoide(40.25, 10.25, 100, quota))
        Assert.Equal(88, quota, 5)
        ' The cell with the missing node takes the mean of the other three.
        Assert.True(GeoidesMobile.GeoidesMobile.LetturaGeoide(40.4, 10.6, 100, quota))
        Assert.Equal(100 - (12 + 14 + 15) / 3, quota, 5)
        Assert.False(GeoidesMobile.GeoidesMobile.LetturaGeoide(41.5, 10.25, 100, quota))
    End Sub

    ''' <summary>A binary grid: the header at 48 (after the .geo row-order flag), values at inizio.</summary>
    Shared Function Binario(ByVal nome As String, ByVal flag As Short?, ByVal inizio As Integer, ByVal daNord As Boolean) As String
        Directory.CreateDirectory(Cartella)
        Dim percorso = Path.Combine(Cartella, nome)
        Using w As New BinaryWriter(File.Create(percorso))
            w.Write(New Byte(47) {})
            If flag.HasValue Then w.Write(flag.Value)
            For Each v In {40.0, 41.0, 10.0, 11.0, 0.5, 0.5}
                w.Write(v)
            Next
            w.Write(3) : w.Write(3)
            w.BaseStream.Position = inizio
            For i = 0 To 2
                For Each v In Righe(If(daNord, 2 - i, i))
                    w.Write(v)
                Next
            Next
        End Using
        Return percorso
    End Function

    <Fact> Sub TextGrid_ConvertedToBinary()
        Directory.CreateDirectory(Cartella)
        Dim percorso = Path.Combine(Cartella, "griglia.grd")
        File.WriteAllLines(percorso, {"40", "10", "41", "11", "2", "2", "10", "12", "14", "11", "15", "N", "20", "20", "20"})
        Verifica(percorso)
    End Sub

    <Fact> Sub GgfGrid()
        Verifica(Binario("griglia.ggf", Nothing, 146, True))
    End Sub

    <Fact> Sub GeoGrid_BothRowOrders()
        Verifica(Binario("sud.geo", 0, 106, False))
        Verifica(Binario("nord.geo", 1, 106, True))
    End Sub

    <Fact> Sub Egm2008Grid_AndUnknownExtension()
        ' A 2.5' world grid from 90 N southward, 8642 values a row; only one cell is written.
        Directory.CreateDirectory(Cartella)
        Dim percorso = Path.Combine(Cartella, "EGM2008.2_5")
        Using w As New BinaryWriter(File.Create(percorso))
            w.BaseStream.SetLength(4321L * 8642 * 4)
            For Each p In {({1079, 240, 1.0F}), ({1079, 241, 2.0F}), ({1080, 240, 3.0F}), ({1080, 241, 4.0F})}
                w.BaseStream.Position = (CLng(p(0)) * 8642 + p(1)) * 4
                w.Write(CSng(p(2)))
            Next
        End Using
        Dim quota As Double, passo = 2.5 / 60
        Assert.True(GeoidesMobile.GeoidesMobile.SetGeoide(percorso))
        Assert.True(GeoidesMobile.GeoidesMobile.LetturaGeoide(90 - 1079.5 * passo, 240.5 * passo, 100, quota))
        Assert.Equal(97.5, quota, 4)
        Assert.False(GeoidesMobile.GeoidesMobile.SetGeoide(Path.Combine(Cartella, "griglia.xyz")))
    End Sub
End Class
