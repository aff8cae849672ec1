Imports CoordinatesMobile

''' <summary>
''' J3 and J4 on small binary grids written here: six doubles of header (min/max of the two axes,
''' then the two steps), then the nodes row by row from the minimum corner.
''' </summary>
Public Class GridsTests
    ''' <summary>A 6×6 grid with the given step; each node holds valori(riga, colonna).</summary>
    Shared Function Scrivi(ByVal nome As String, ByVal valori As Func(Of Integer, Integer, Double()), ByVal minX As Double, ByVal minY As Double, ByVal passo As Double) As String
        Dim percorso = Path.Combine(Path.GetTempPath(), nome)
        Using w As New BinaryWriter(File.Create(percorso))
            For Each v In {minX, minX + 5 * passo, minY, minY + 5 * passo, passo, passo}
                w.Write(v)
            Next
            For riga = 0 To 5
                For colonna = 0 To 5
                    For Each v In valori(riga, colonna)
                        w.Write(v)
                    Next
                Next
            Next
        End Using
        Return percorso
    End Function

    <Fact> Sub EastNorthCorrection_InsideEdgeAndNoData()
        ' The east correction grows 0.1 a column and the north one 0.2 a row, so the bicubic patch
        ' gives back the linear value anywhere inside.
        Dim f = Scrivi("en.grd.bin", Function(r, c) If(r = 4 And c = 4, {999.0, 999.0}, {0.1 * c, 0.2 * r}), 0, 0, 100)
        Assert.True(Grids.LeggeTestaBinarioEstNord(f))
        Dim est As Double = 150, nord As Double = 150
        Assert.True(Grids.InterpolazioneCubicaEstNord(est, nord))
        ' The Stereo 70 shift (119.7358, 31.8051 with its tiny scale and rotation) comes first.
        Assert.InRange(est, 269.7358 * 1.001 - 0.001, 269.7358 * 1.001 + 0.001)
        Assert.InRange(nord, 181.8051 * 1.002 - 0.001, 181.8051 * 1.002 + 0.001)
        ' The edge test takes the shifted point: (50, 250) lies inside once shifted, (350, 150)
        ' within one cell of the east edge (the block would wrap to the next row).
        est = 50 : nord = 250
        Assert.True(Grids.InterpolazioneCubicaEstNord(est, nord))
        Assert.InRange(est, 169.7361 * 1.001 - 0.001, 169.7361 * 1.001 + 0.001)
        est = 350 : nord = 150
        Assert.False(Grids.InterpolazioneCubicaEstNord(est, nord))
        ' The 4×4 block around the shifted (250, 250) reaches node (4, 4).
        est = 250 : nord = 250
        Assert.False(Grids.InterpolazioneCubicaEstNord(est, nord))
        ' Stereo 30 shifts about 32 km west: (60000, 10000) lands inside, (20000, 20000) outside.
        f = Scrivi("stereo30.grd.bin", Function(r, c) {0.1 * c, 0.2 * r}, 0, 0, 10000)
        Assert.True(Grids.LeggeTestaBinarioEstNord(f))
        est = 60000 : nord = 10000
        Assert.True(Grids.InterpolazioneCubicaEstNord(est, nord))
        est = 20000 : nord = 20000
        Assert.False(Grids.InterpolazioneCubicaEstNord(est, nord))
    End Sub

    <Fact> Sub HeightCorrection_InsideEdgeAndNoData()
        Dim f = Scrivi("q.grd.bin", Function(r, c) {If(r = 4 And c = 1, 999.0, 10 + 0.5 * c + 0.25 * r)}, 10, 40, 1)
        Assert.True(Grids.LeggeTestaBinarioQuota(f))
        Dim quota As Double
        Assert.True(Grids.InterpolazioneCubicaQuota(41.5, 12.5, 100, quota))
        Assert.InRange(quota, 100 - (10 + 1.25 + 0.375) - 0.000001, 100 - (10 + 1.25 + 0.375) + 0.000001)
        Assert.False(Grids.InterpolazioneCubicaQuota(40.5, 12.5, 100, quota))
        Assert.False(Grids.InterpolazioneCubicaQuota(42.5, 12.5, 100, quota))
    End Sub
End Class
