Imports CoordinatesMobile

''' <summary>
''' J1 and J2: each projection family converts a point forward and back. The expected grid values
''' are PROJ 9's answers for the same parameters (the EPSG Guidance Note 7-2 worked examples where
''' the parameters are theirs).
''' </summary>
Public Class GeoTests
    ''' <summary>
    ''' Semi-major axis in metres and inverse flattening, paired as A/Fl, Bessel/FlBessel and
    ''' Clarke/FlClarke; Mercator1sp derives its eccentricity from FlBessel as sqrt(1 - (1 -
    ''' 1/Fl)²).
    ''' </summary>
    Const A As Double = 6378137.0
    Const Fl As Double = 298.257223563
    Const Bessel As Double = 6377397.155
    Const FlBessel As Double = 299.1528128
    Const Clarke As Double = 6378206.4
    Const FlClarke As Double = 294.9786982

    ''' <summary>
    ''' Every angle handed to Geo goes through here: R(45) is about 0.7853982 and R(-3) about
    ''' -0.0523599.
    ''' </summary>
    Shared Function R(ByVal gradi As Double) As Double
        Return gradi * Math.PI / 180
    End Function

    ''' <summary>Forward result within 2 mm.</summary>
    Shared Sub Near(ByVal attesoEst As Double, ByVal attesoNord As Double, ByVal est As Double, ByVal nord As Double)
        ' The expected pair comes first, east then north; the south- and west-orientated tests
        ' pass their westing and southing in the east and north places.
        Assert.InRange(est, attesoEst - 0.002, attesoEst + 0.002)
        Assert.InRange(nord, attesoNord - 0.002, attesoNord + 0.002)
    End Sub

    ''' <summary>Inverse result back to the input within 1e-8 rad (about 6 cm).</summary>
    Shared Sub Back(ByVal lat As Double, ByVal lon As Double, ByVal f As Double, ByVal l As Double)
        ' Latitude and longitude are compared as they come, with no wrapping, so a caller whose
        ' inverse may return a longitude 360° away adjusts the expected or actual value first.
        Assert.InRange(f, R(lat) - 0.00000001, R(lat) + 0.00000001)
        Assert.InRange(l, R(lon) - 0.00000001, R(lon) + 0.00000001)
    End Sub

    <Fact> Sub Lambert2sp()
        Dim s As New Geo.Lambert2sp, b, e, n, es, f, l As Double
        ' Each test runs in the same order: a Get call, whose e and s the later calls take, then
        ' the forward call writing northing n before easting es, then the inverse turning n and es
        ' back into f and l. Here the expected easting lies about 146 km east of 700000, which is
        ' 2° of longitude at 49° N.
        Assert.True(Geo.GetLambert2p(A, Fl, R(44), R(49), R(46.5), b, e, s))
        Assert.True(Geo.Lambert2sp_From_Geographic_To_Cartesian(A, e, R(3), 6600000, 700000, R(49), R(5), n, es, s))
        Near(846327.9398, 6879639.9326, es, n)
        Assert.True(Geo.Lambert2sp_From_Cartesian_To_Geographic(A, e, R(3), 6600000, 700000, n, es, f, l, s))
        Back(49, 5, f, l)
    End Sub

    <Fact> Sub Lambert1sp_And_WestOrientated()
        Dim s As New Geo.Lambert1sp, b, e, n, es, f, l As Double
        Assert.True(Geo.GetLambert1p(A, Fl, 0.9996, R(45), b, e, s))
        Assert.True(Geo.Lambert1sp_From_Geographic_To_Cartesian(A, e, R(10), 0.9996, 200000, 500000, R(47), R(12), n, es, s))
        Near(652129.1934, 424136.683, es, n)
        Assert.True(Geo.Lambert1sp_From_Cartesian_To_Geographic(A, e, R(10), 0.9996, 200000, 500000, n, es, f, l, s))
        Back(47, 12, f, l)
        ' The westing grows westward from the false easting.
        Assert.True(Geo.LambertWO_From_Geographic_To_Cartesian(A, e, R(10), 0.9996, 200000, 500000, R(47), R(12), n, es, s))
        ' The westing mirrors the easting about the false easting 500000: 500000 - (652129.1934 -
        ' 500000) = 347870.8066, which is 1000000 - 652129.1934.
        Near(1000000 - 652129.1934, 424136.683, es, n)
        ' The inverse is entered with f already at the point's latitude, as the hyperbolic Cassini
        ' and polar stereographic inverses are below.
        f = R(47)
        Assert.True(Geo.LambertWO_From_Cartesian_To_Geographic(A, e, R(10), 0.9996, 200000, 500000, n, es, f, l, s))
        Back(47, 12, f, l)
    End Sub

    <Fact> Sub LambertNearConformal()
        Dim s As New Geo.LambertNC, b, e, n, es, f, l As Double
        Assert.True(Geo.GetLambertNC(A, Fl, 0.9996, R(45), b, e, s))
        Assert.True(Geo.LambertNC_From_Geographic_To_Cartesian(A, e, R(45), R(10), 0.9996, 200000, 500000, R(47), R(12), n, es, s))
        ' For the same inputs the near-conformal result differs from the 1SP one by about 1 cm
        ' east (652129.2035 against 652129.1934) and 41 cm north (424136.2747 against 424136.683).
        Near(652129.2035, 424136.2747, es, n)
        Assert.True(Geo.LambertNC_From_Cartesian_To_Geographic(A, e, R(45), R(10), 0.9996, 200000, 500000, n, es, f, l, s))
        Back(47, 12, f, l)
    End Sub

    <Fact> Sub Krovak()
        ' EPSG example: longitudes from 17°40' E of Greenwich (24°50' E of Ferro).
        Dim s As New Geo.Krovak, alfa, b, e, sud, ovest, f, l As Double
        ' l0 is 24°50' - 17°40' = 7°10', about 0.12508 rad, and ac is 30°17'17.30311" in radians;
        ' the point's longitude is shifted by the same 17°40' so both use one reference.
        Dim l0 = R(24 + 50 / 60 - 17 - 40 / 60), ac = R(30 + 17 / 60 + 17.30311 / 3600)
        Dim lat = 50 + 12 / 60 + 32.442 / 3600, lon = 16 + 50 / 60 + 59.179 / 3600 - 17 - 40 / 60
        Assert.True(Geo.GetKrovak(Bessel, FlBessel, R(49.5), l0, alfa, R(78.5), 0.9999, b, e, s))
        Assert.True(Geo.Krovak_From_Geographic_To_Cartesian(e, l0, ac, R(78.5), 0.9999, 0, 0, R(lat), R(lon), sud, ovest, s))
        ' Krovak writes a southing and a westing, both positive here; the westing goes in Near's
        ' east place and the southing in its north place.
        Near(568990.9954, 1050538.6308, ovest, sud)
        Assert.True(Geo.Krovak_From_Cartesian_To_Geographic(e, l0, ac, R(78.5), 0.9999, 0, 0, sud, ovest, f, l, s))
        Back(lat, lon, f, l)
    End Sub

    <Fact> Sub Mercator1sp()
        ' No Get call here: with f = 1/299.1528128 = 0.00334277, e² = 2f - f² = 0.00667437 and e ≈
        ' 0.0816968. The Mercator 1SP calls take no state argument.
        Dim e = Math.Sqrt(1 - (1 - 1 / FlBessel) ^ 2), n, es, f, l As Double
        Assert.True(Geo.Mercator1sp_From_Geographic_To_Cartesian(Bessel, e, 0.997, R(110), 3900000, 900000, R(-3), R(120), n, es))
        Near(5009726.5833, 569150.8185, es, n)
        Assert.True(Geo.Mercator1sp_From_Cartesian_To_Geographic(Bessel, e, 0.997, R(110), 3900000, 900000, n, es, f, l))
        Back(-3, 120, f, l)
    End Sub

    <Fact> Sub Mercator2sp()
        Dim s As New Geo.Mercator2Sp, b, e, n, es, f, l As Double
        Assert.True(Geo.GetMercator2sp(6378245, 298.3, R(42), 0, b, e, s))
        ' With central meridian 51° and zero false values, the point 2° east at 53° N comes out at
        ' an easting of about 165.7 km.
        Assert.True(Geo.Mercator2sp_From_Geographic_To_Cartesian(6378245, e, R(51), 0, 0, R(53), R(53), n, es, s))
        Near(165704.2933, 5171848.0729, es, n)
        Assert.True(Geo.Mercator2sp_From_Cartesian_To_Geographic(6378245, e, R(51), 0, 0, n, es, f, l, s))
        Back(53, 53, f, l)
    End Sub

    <Fact> Sub CassiniSoldner()
        ' 3.3° off the central meridian the fifth-order easting term counts.
        Dim s As New Geo.Cassini, b, e, n, es, f, l As Double
        Assert.True(Geo.GetCassini(A, Fl, R(45), b, e, s))
        ' The point sits 3.3° east of the central meridian 10°, and 3.3° at 45° N is about 260 km,
        ' which matches 300122.5856 - 40000.
        Assert.True(Geo.Cassini_Soldner_From_Geographic_To_Cartesian(A, e, R(10), 40000, 50000, R(45), R(13.3), n, es, s))
        Near(300122.5856, 55301.3415, es, n)
        Assert.True(Geo.Cassini_Soldner_From_Cartesian_To_Geographic(A, e, R(10), 40000, 50000, n, es, f, l, s))
        Back(45, 13.3, f, l)
    End Sub

    <Fact> Sub HyperbolicCassiniSoldner()
        Dim s As New Geo.Cassini, b, e, n, es, f, l As Double
        Assert.True(Geo.GetCassini(A, Fl, R(45), b, e, s))
        Assert.True(Geo.HCassini_Soldner_From_Geographic_To_Cartesian(A, e, R(10), 40000, 50000, R(45.2), R(10.5), n, es, s))
        Near(79285.7735, 72348.3351, es, n)
        f = R(45)
        ' Unlike the forward call, the hyperbolic inverse also takes the origin latitude R(45)
        ' ahead of the central meridian, and it is entered with f set to 45°.
        Assert.True(Geo.HCassini_Soldner_From_Cartesian_To_Geographic(A, e, R(45), R(10), 40000, 50000, n, es, f, l, s))
        Back(45.2, 10.5, f, l)
    End Sub

    <Fact> Sub TransverseMercator_UTM32_AndEquator()
        Dim s As New Geo.Transverser_Mercator, b, e, n, es, f, l As Double
        Assert.True(Geo.GetTransverser_Mercator(A, Fl, 0, 0.9996, b, e, s))
        ' Latitude of origin 0 and scale 0.9996, with central meridian 9° and false easting
        ' 500000; the point at 7° lies 2° west, so its easting 342369 is below 500000.
        Assert.True(Geo.Transverser_Mercator_From_Geographic_To_Cartesian(A, e, R(9), 0.9996, 500000, 0, R(45), R(7), n, es, s))
        Near(342369.3593, 4984896.1713, es, n)
        Assert.True(Geo.Transverser_Mercator_From_Cartesian_To_Geographic(A, e, R(9), 0.9996, 500000, 0, n, es, f, l, s))
        Back(45, 7, f, l)
        ' A point on the equator has a finite easting and comes back.
        Assert.True(Geo.Transverser_Mercator_From_Geographic_To_Cartesian(A, e, R(9), 0.9996, 500000, 0, 0, R(7), n, es, s))
        ' With latitude of origin 0, a point on the equator must come out at northing 0 within the
        ' 2 mm tolerance.
        Near(277404.5603, 0, es, n)
        Assert.True(Geo.Transverser_Mercator_From_Cartesian_To_Geographic(A, e, R(9), 0.9996, 500000, 0, n, es, f, l, s))
        Back(0, 7, f, l)
    End Sub

    <Fact> Sub TransverseMercatorSouthOrientated_Lo29()
        Dim s As New Geo.Transverser_Mercator, b, e, sud, ovest, f, l As Double
        Dim lat = -(25 + 43 / 60 + 55.302 / 3600), lon = 28 + 16 / 60 + 57.479 / 3600
        Assert.True(Geo.GetTransverser_Mercator(A, Fl, 0, 1, b, e, s))
        ' With scale 1 and zero false values, a point about 0.72° west of 29° and 25.7° south of
        ' the equator gives a positive westing 71984 and a positive southing 2847342.
        Assert.True(Geo.Transverser_MercatorSO_From_Geographic_To_Cartesian(A, e, R(29), 1, 0, 0, R(lat), R(lon), sud, ovest, s))
        Near(71984.4797, 2847342.7352, ovest, sud)
        Assert.True(Geo.Transverser_MercatorSO_From_Cartesian_To_Geographic(A, e, R(29), 1, 0, 0, sud, ovest, f, l, s))
        Back(lat, lon, f, l)
    End Sub

    <Fact> Sub HotineObliqueMercator_VariantsAandB()
        Dim s As New Geo.HObliqueMercator, b, e, n, es, f, l As Double
        Dim ev = 6377298.556, az = R(53 + 18 / 60 + 56.9537 / 3600), gam = R(53 + 7 / 60 + 48.3685 / 3600)
        Dim lat = 5 + 23 / 60 + 14.1129 / 3600, lon = 115 + 48 / 60 + 19.8196 / 3600
        Assert.True(Geo.GetHOblique_Mercator(ev, 300.8017, R(4), R(115), b, e, az, 0.99984, s))
        ' Variant B takes the false values 590476.87 and 442857.65; variant A below gets zero
        ' false values and is expected within 5.3 mm east and 6.4 mm north of the variant B
        ' result.
        Assert.True(Geo.HOblique_MercatorVB_From_Geographic_To_Cartesian(ev, e, R(115), az, gam, 590476.87, 442857.65, R(lat), R(lon), n, es, s))
        Near(679245.7282, 596562.7775, es, n)
        Assert.True(Geo.HOblique_MercatorVB_From_Cartesian_To_Geographic(ev, e, R(115), az, gam, 590476.87, 442857.65, n, es, f, l, s))
        Back(lat, lon, f, l)
        Assert.True(Geo.HOblique_MercatorVA_From_Geographic_To_Cartesian(ev, e, R(115), az, gam, 0, 0, R(lat), R(lon), n, es, s))
        Near(679245.7335, 596562.7839, es, n)
        Assert.True(Geo.HOblique_MercatorVA_From_Cartesian_To_Geographic(ev, e, R(115), az, gam, 0, 0, n, es, f, l, s))
        Back(lat, lon, f, l)
        ' With an azimuth of 90° a point east of the centre comes back on its own side.
        Dim f0 = R(46 + 57 / 60 + 8.66 / 3600), l0 = R(7 + 26 / 60 + 22.5 / 3600)
        ' A second centre with azimuth 90° and R(90) also passed for gam; the point about 1.1°
        ' east of l0 gets an easting 83 km past 600000.
        Assert.True(Geo.GetHOblique_Mercator(Bessel, FlBessel, f0, l0, b, e, R(90), 1, s))
        Assert.True(Geo.HOblique_MercatorVB_From_Geographic_To_Cartesian(Bessel, e, l0, R(90), R(90), 600000, 200000, R(47.3769), R(8.5417), n, es, s))
        Near(683220.7548, 247772.8486, es, n)
        Assert.True(Geo.HOblique_MercatorVB_From_Cartesian_To_Geographic(Bessel, e, l0, R(90), R(90), 600000, 200000, n, es, f, l, s))
        Back(47.3769, 8.5417, f, l)
        ' Variant A is checked here only by its round trip, with no expected grid value.
        Assert.True(Geo.HOblique_MercatorVA_From_Geographic_To_Cartesian(Bessel, e, l0, R(90), R(90), 600000, 200000, R(47.3769), R(8.5417), n, es, s))
        Assert.True(Geo.HOblique_MercatorVA_From_Cartesian_To_Geographic(Bessel, e, l0, R(90), R(90), 600000, 200000, n, es, f, l, s))
        Back(47.3769, 8.5417, f, l)
    End Sub

    <Fact> Sub LabordeObliqueMercator()
        Dim s As New Geo.LObliqueMercator, b, e, n, es, f, l As Double
        Assert.True(Geo.GetLOblique_Mercator(6378388, 297, R(-18.9), R(44.1), b, e, R(18.9), 0.9995, s))
        ' The point at -16.1911 lies 2.71° north of the origin latitude -18.9, about 300 km, which
        ' matches 1099628 - 800000.
        Assert.True(Geo.LOblique_MercatorVB_From_Geographic_To_Cartesian(6378388, e, R(44.1), R(18.9), 400000, 800000, R(-16.1911), R(44.4573), n, es, s))
        Near(438226.2369, 1099628.1363, es, n)
        Assert.True(Geo.LOblique_MercatorVB_From_Cartesian_To_Geographic(6378388, e, R(44.1), R(18.9), 400000, 800000, n, es, f, l, s))
        Back(-16.1911, 44.4573, f, l)
    End Sub

    <Fact> Sub ObliqueStereographic_RDNew()
        Dim s As New Geo.OEStereographic, b, e, n, es, f, l As Double
        Dim f0 = R(52 + 9 / 60 + 22.178 / 3600), l0 = R(5 + 23 / 60 + 15.5 / 3600)
        Assert.True(Geo.GetOEStereographic(Bessel, FlBessel, f0, l0, b, e, s))
        ' The point at 53 N, 6 E lies north-east of the origin, so both its easting 196105 and
        ' northing 557057 come out above 155000 and 463000.
        Assert.True(Geo.OEStereographic_From_Geographic_To_Cartesian(Bessel, e, l0, 0.9999079, 463000, 155000, R(53), R(6), n, es, s))
        Near(196105.283, 557057.7394, es, n)
        Assert.True(Geo.OEStereographic_From_Cartesian_To_Geographic(Bessel, e, l0, 0.9999079, 463000, 155000, n, es, f, l, s))
        Back(53, 6, f, l)
    End Sub

    <Fact> Sub AmericanPolyconic_AndEquator()
        Dim s As New Geo.AmericanPolyConic, b, e, n, es, f, l As Double
        Assert.True(Geo.GetAmericanPolyconic(A, Fl, R(30), b, e, s))
        Assert.True(Geo.AmericanPolyconic_From_Geographic_To_Cartesian(A, e, R(30), R(-96), 1000, 2000, R(40), R(-90), n, es, s))
        Near(512976.3115, 1128653.36, es, n)
        Assert.True(Geo.AmericanPolyconic_From_Cartesian_To_Geographic(A, e, R(30), R(-96), 1000, 2000, n, es, f, l, s))
        Back(40, -90, f, l)
        ' This second point is on the equator, 30° south of the origin latitude, so its northing
        ' is over 3.3 million metres negative.
        Assert.True(Geo.AmericanPolyconic_From_Geographic_To_Cartesian(A, e, R(30), R(-96), 1000, 2000, 0, R(-90), n, es, s))
        Near(668916.9448, -3318113.398, es, n)
        Assert.True(Geo.AmericanPolyconic_From_Cartesian_To_Geographic(A, e, R(30), R(-96), 1000, 2000, n, es, f, l, s))
        Back(0, -90, f, l)
    End Sub

    <Fact> Sub LambertAzimuthalEqualArea()
        Dim s As New Geo.LambertAEA, b, e, n, es, f, l As Double
        Assert.True(Geo.GetlambertAEA(A, 298.257222101, R(52), b, e, s))
        ' GRS80 inverse flattening with the same A; the point 5° west and 2° south of the origin
        ' comes out below both 4321000 and 3210000.
        Assert.True(Geo.LambertAEA_From_Geographic_To_Cartesian(A, e, R(52), R(10), 4321000, 3210000, R(50), R(5), n, es, s))
        Near(3962799.451, 2999718.8532, es, n)
        Assert.True(Geo.LambertAEA_From_Cartesian_To_Geographic(A, e, R(52), R(10), 4321000, 3210000, n, es, f, l, s))
        Back(50, 5, f, l)
        ' More than 90° of longitude east of the origin.
        Assert.True(Geo.LambertAEA_From_Geographic_To_Cartesian(A, e, R(52), R(10), 4321000, 3210000, R(70), R(120), n, es, s))
        Near(6574098.7157, 7899976.4332, es, n)
        Assert.True(Geo.LambertAEA_From_Cartesian_To_Geographic(A, e, R(52), R(10), 4321000, 3210000, n, es, f, l, s))
        Back(70, 120, f, l)
    End Sub

    <Fact> Sub PolarStereographic_NorthAndSouth()
        Dim s As New Geo.PolarStereographic, b, e, n, es, f, l As Double
        Assert.True(Geo.GetPolarStereographicVB(A, Fl, R(70), b, e, s))
        ' Standard parallel 70° N and origin meridian -45°; the point at 75° N lies 15° east of
        ' that meridian.
        Assert.True(Geo.PolarStereographicVB_From_Geographic_To_Cartesian(A, e, R(70), R(-45), 0, 0, R(75), R(-30), n, es, s))
        Near(422879.1313, -1578206.4037, es, n)
        f = R(75)
        Assert.True(Geo.PolarStereographicVB_From_Cartesian_To_Geographic(A, e, R(70), R(-45), 0, 0, n, es, f, l, s))
        Back(75, -30, f, l)
        ' On the central meridian the longitude is the origin's.
        f = R(75)
        Assert.True(Geo.PolarStereographicVB_From_Cartesian_To_Geographic(A, e, R(70), R(-45), 0, 0, -1500000, 0, f, l, s))
        ' Exact equality: easting 0 puts the point on the central meridian, so the returned
        ' longitude is checked to equal R(-45) exactly.
        Assert.Equal(R(-45), l)
        ' Southern case with a fresh Get call: standard parallel -71°, origin meridian 70°, false
        ' values 6000000.
        Assert.True(Geo.GetPolarStereographicVB(A, Fl, R(-71), b, e, s))
        Assert.True(Geo.PolarStereographicVB_From_Geographic_To_Cartesian(A, e, R(-71), R(70), 6000000, 6000000, R(-75), R(120), n, es, s))
        Near(7255380.7933, 7053389.5606, es, n)
        f = R(-75)
        Assert.True(Geo.PolarStereographicVB_From_Cartesian_To_Geographic(A, e, R(-71), R(70), 6000000, 6000000, n, es, f, l, s))
        Back(-75, 120, f, l)
        ' 160° from the central meridian keeps its quadrant.
        Assert.True(Geo.PolarStereographicVB_From_Geographic_To_Cartesian(A, e, R(-71), R(70), 6000000, 6000000, R(-75), R(-130), n, es, s))
        f = R(-75)
        Assert.True(Geo.PolarStereographicVB_From_Cartesian_To_Geographic(A, e, R(-71), R(70), 6000000, 6000000, n, es, f, l, s))
        ' -130° is 200° west of 70°, the same as 160° east, and the inverse is expected to return
        ' 70 + 160 = 230°, not -130°.
        Back(-75, -130 + 360, f, l)
        ' The meridian opposite the origin's, across the pole.
        Assert.True(Geo.PolarStereographicVB_From_Geographic_To_Cartesian(A, e, R(-71), R(70), 6000000, 6000000, R(-60), R(-110), n, es, s))
        ' -110° is 180° from the origin meridian 70°, so the easting equals the false easting
        ' 6000000.
        Near(6000000, 2666865.9724, es, n)
        f = R(-60)
        Assert.True(Geo.PolarStereographicVB_From_Cartesian_To_Geographic(A, e, R(-71), R(70), 6000000, 6000000, n, es, f, l, s))
        ' IEEERemainder brings l into -π..π, so an inverse result of 250° or -110° both reduce to
        ' R(-110).
        Back(-60, -110, f, Math.IEEERemainder(l, 2 * Math.PI))
    End Sub

    <Fact> Sub AlbersEqualArea()
        Dim s As New Geo.AlbersEqualArea, b, e, n, es, f, l As Double
        Assert.True(Geo.GetAlbersEqualArea(Clarke, FlClarke, R(23), R(29.5), R(45.5), b, e, s))
        Assert.True(Geo.AlbersEqualArea_From_Geographic_To_Cartesian(Clarke, e, R(23), R(-96), 0, 0, R(35), R(-75), n, es, s))
        Near(1885472.7258, 1535925.005, es, n)
        Assert.True(Geo.AlbersEqualArea_From_Cartesian_To_Geographic(Clarke, e, R(23), R(-96), 0, 0, n, es, f, l, s))
        Back(35, -75, f, l)
    End Sub

    <Fact> Sub LambertCylindricalEqualAreaSpherical()
        Dim s As New Geo.LambertCEAS, b, e, n, es, f, l As Double
        ' A sphere of radius 6371007, with 0 where the other Get calls take the inverse
        ' flattening. The point 25° east of -100° gives 0.43633 × 6371007 × cos 30° = 2407443 m of
        ' easting.
        Assert.True(Geo.GetLambertCEAS(6371007, 0, b, e, s))
        Assert.True(Geo.LambertCEAS_From_Geographic_To_Cartesian(6371007, e, R(30), R(-100), 0, 0, R(35), R(-75), n, es, s))
        Near(2407443.4263, 4219575.4017, es, n)
        Assert.True(Geo.LambertCEAS_From_Cartesian_To_Geographic(6371007, e, R(30), R(-100), 0, 0, n, es, f, l, s))
        Back(35, -75, f, l)
    End Sub

    <Fact> Sub BonneSouthOrientated()
        Dim s As New Geo.Bonne, b, e, sud, ovest, f, l As Double
        Assert.True(Geo.GetBonne(A, Fl, R(-10), b, e, s))
        ' The point 3° east of 20° gives a negative westing -322647, and 5° south of -10° a
        ' positive southing of about 554.6 km.
        Assert.True(Geo.BonneSO_From_Geographic_To_Cartesian(A, e, R(-10), R(20), 0, 0, R(-15), R(23), sud, ovest, s))
        Near(-322647.0546, 554595.9477, ovest, sud)
        Assert.True(Geo.BonneSO_From_Cartesian_To_Geographic(A, e, R(-10), R(20), 0, 0, sud, ovest, f, l, s))
        Back(-15, 23, f, l)
    End Sub

    <Fact> Sub ModifiedAzimuthalEquidistant_NorthAndSouthOfOrigin()
        Dim s As New Geo.ModifiedAzimuthalEquidistant, b, e, n, es, f, l As Double
        Dim f0 = R(9 + 32 / 60 + 48.15 / 3600), l0 = R(138 + 10 / 60 + 7.48 / 3600)
        Dim lat = 9 + 35 / 60 + 47.493 / 3600, lon = 138 + 11 / 60 + 34.908 / 3600
        Assert.True(Geo.GetModifiedAzimuthalEquidistant(Clarke, FlClarke, f0, b, e, s))
        Assert.True(Geo.ModifiedAzimuthalEquidistant_From_Geographic_To_Cartesian(Clarke, e, f0, l0, 40000, 60000, R(lat), R(lon), n, es, s))
        ' The point lies about 3' north and 1.46' east of the origin, which gives 2666 m east and
        ' 5510 m north of the false values 40000 and 60000.
        Near(42665.904, 65509.8225, es, n)
        Assert.True(Geo.ModifiedAzimuthalEquidistant_From_Cartesian_To_Geographic(Clarke, e, f0, l0, 40000, 60000, n, es, f, l, s))
        Back(lat, lon, f, l)
        ' A second point, south-west of the origin, checked only by its round trip.
        Assert.True(Geo.ModifiedAzimuthalEquidistant_From_Geographic_To_Cartesian(Clarke, e, f0, l0, 40000, 60000, R(9.5), R(138.15), n, es, s))
        Assert.True(Geo.ModifiedAzimuthalEquidistant_From_Cartesian_To_Geographic(Clarke, e, f0, l0, 40000, 60000, n, es, f, l, s))
        Back(9.5, 138.15, f, l)
    End Sub

    <Fact> Sub GuamProjection()
        Dim s As New Geo.GuamProjection, b, e, n, es, f, l As Double
        Dim f0 = R(13 + 28 / 60 + 20.87887 / 3600), l0 = R(144 + 44 / 60 + 55.50254 / 3600)
        Dim lat = 13 + 20 / 60 + 20.53846 / 3600, lon = 144 + 38 / 60 + 7.19265 / 3600
        Assert.True(Geo.GetGuamProjection(Clarke, FlClarke, f0, b, e, s))
        Assert.True(Geo.GuamProjection_From_Geographic_To_Cartesian(Clarke, e, f0, l0, 50000, 50000, R(lat), R(lon), n, es, s))
        ' The point lies about 8' south and 6.8' west of the origin, which is 14.76 km and 12.29
        ' km below the false values 50000.
        Near(37712.4811, 35242.0011, es, n)
        Assert.True(Geo.GuamProjection_From_Cartesian_To_Geographic(Clarke, e, f0, l0, 50000, 50000, n, es, f, l, s))
        Back(lat, lon, f, l)
    End Sub

    <Fact> Sub RosenmundObliqueMercator()
        Dim s As New Geo.RosenmundObliqueMercator, b, e, n, es, f, l As Double
        Dim f0 = R(46 + 57 / 60 + 8.66 / 3600), l0 = R(7 + 26 / 60 + 22.5 / 3600)
        Assert.True(Geo.GetRosenmundObliqueMercator(Bessel, FlBessel, f0, l0, b, e, R(90), 1, s))
        ' Same centre, azimuth and false values as the second Hotine case, with scale 1 and a full
        ' round trip.
        Assert.True(Geo.RosenmundObliqueMercator_From_Geographic_To_Cartesian(Bessel, e, l0, R(90), R(90), 600000, 200000, R(47), R(8), n, es, s))
        Near(642617.5281, 205442.8139, es, n)
        Assert.True(Geo.RosenmundObliqueMercator_From_Cartesian_To_Geographic(Bessel, e, l0, R(90), R(90), 600000, 200000, n, es, f, l, s))
        Back(47, 8, f, l)
        ' The scale factor at the origin scales the sphere.
        Assert.True(Geo.GetRosenmundObliqueMercator(Bessel, FlBessel, f0, l0, b, e, R(90), 0.9999, s))
        Assert.True(Geo.RosenmundObliqueMercator_From_Geographic_To_Cartesian(Bessel, e, l0, R(90), R(90), 600000, 200000, R(46.2044), R(6.1432), n, es, s))
        ' At scale 0.9999 only the forward value is compared; no inverse follows.
        Near(499966.5406, 117692.0923, es, n)
    End Sub

    <Fact> Sub Sexagesimal_Hemispheres_AndSmallNegativeAngle()
        Dim lat = "", lon = "", ang = ""
        ' 45.5125° is 45° plus 0.5125 × 60 = 30.75', that is 30' and 0.75 × 60 = 45.00"; the
        ' longitude gets three degree digits, 009, while seconds under 10 are not zero-padded.
        Assert.True(Geo.Convert_Lat_Long_To_Sexagesimal(45.5125, 9.25, lat, lon, 2))
        Assert.Equal("45°30'45.00""N", lat)
        Assert.Equal("009°15'0.00""E", lon)
        ' Negative inputs give S and W with no minus sign: 0.8688 × 60 = 52.128', so 52' and 0.128
        ' × 60 = 7.68".
        Assert.True(Geo.Convert_Lat_Long_To_Sexagesimal(-33.8688, -70.6693, lat, lon, 2))
        Assert.Equal("33°52'7.68""S", lat)
        Assert.Equal("070°40'9.48""W", lon)
        ' The last argument sets the decimals of the seconds, here one; an angle on its own keeps
        ' its minus sign even when the degrees are 00.
        Assert.True(Geo.Convert_Angle_To_Sexagesimal(-0.5, ang, 1))
        Assert.Equal("-00°30'0.0""", ang)
    End Sub
End Class
