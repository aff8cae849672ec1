' Converts between geodetic latitude/longitude in radians and projected grid coordinates for many
' map projections, on an ellipsoid given by its semi-major axis and inverse flattening. Most
' projections come as a set of three functions. A Get… function derives the semi-minor axis, the
' eccentricity and the projection constants into a structure. A forward function and an inverse
' function then read that structure together with the same origin parameters. The Get call must
' therefore come first, using the same ellipsoid and origin as the later calls, because the
' conversions do not recompute those constants. The routines catch exceptions and return False,
' but Double arithmetic raises none for NaN, infinity or a negative square root, so such inputs
' come back as True with non-finite results.
Imports System.Math
''' <summary>
''' Every member is Shared and the class has no fields, so calls share no state; all constants
''' travel through the structure arguments and ByRef outputs.
''' </summary>
Public Class Geo

#Region "strutture"
    ''' <summary>
    ''' Filled by GetAlbersEqualArea. n is the cone constant, C the constant in ρ = a√(C − n·q)/n,
    ''' r0 that radius at the origin latitude, and C1–C3 the authalic-to-geodetic series the inverse
    ''' applies.
    ''' </summary>
    Public Structure AlbersEqualArea
        Public n As Double
        Public C As Double
        Public r0 As Double
        Public C1 As Double
        Public C2 As Double
        Public C3 As Double
    End Structure

    ''' <summary>
    ''' Filled by GetAmericanPolyconic. M0 is the meridian arc to the origin latitude, and C1–C4 are
    ''' the arc-series coefficients used in both directions.
    ''' </summary>
    Public Structure AmericanPolyConic
        Public M0 As Double
        Public C1 As Double
        Public C2 As Double
        Public C3 As Double
        Public C4 As Double
    End Structure

    ''' <summary>
    ''' Filled by GetBonne. r0 is a·m0/sin F0 plus the meridian arc to F0, m0 is cos F0/√(1 − e²
    ''' sin² F0), and C1–C4 are the meridian-arc coefficients.
    ''' </summary>
    Public Structure Bonne
        Public r0 As Double
        Public m0 As Double
        Public C1 As Double
        Public C2 As Double
        Public C3 As Double
        Public C4 As Double
    End Structure

    ''' <summary>
    ''' Filled by GetCassini and read by both Cassini–Soldner pairs. It holds the arc coefficients,
    ''' the origin arc M0, the divisor D = a·C1 for the rectifying latitude, and the footpoint
    ''' parameter E1.
    ''' </summary>
    Public Structure Cassini
        Public C1 As Double
        Public C2 As Double
        Public C3 As Double
        Public C4 As Double
        Public M0 As Double
        Public D As Double
        Public E1 As Double
    End Structure

    ''' <summary>
    ''' Holds the real and imaginary parts of a complex number. ProdottoComplex, SommaComplex and
    ''' DivideComplex work on it inside the oblique Mercator inverse iteration.
    ''' </summary>
    Public Structure Complex
        Public Reale As Double
        Public Immag As Double
    End Structure

    ''' <summary>
    ''' Filled by GetGuamProjection. C1–C4 and M0 serve the forward meridian arc; e1 and Ce1–Ce4
    ''' give the footpoint latitude in the inverse.
    ''' </summary>
    Public Structure GuamProjection
        Public M0 As Double
        Public e1 As Double
        Public C1 As Double
        Public C2 As Double
        Public C3 As Double
        Public C4 As Double
        Public Ce1 As Double
        Public Ce2 As Double
        Public Ce3 As Double
        Public Ce4 As Double
    End Structure

    ''' <summary>
    ''' Filled by GetHOblique_Mercator and read unchanged by both Hotine variants, VA and VB.
    ''' </summary>
    Public Structure HObliqueMercator
        Public A As Double
        Public B As Double
        Public D2 As Double
        Public H As Double
        Public g0 As Double
        ''' <summary>
        ''' Longitude origin of the oblique system, derived from L0, g0 and B, with a separate
        ''' closed form when Az is exactly π/2.
        ''' </summary>
        Public lb As Double
        ''' <summary>
        ''' +1 or −1, taken from the sign of F0; it is the only Integer field and multiplies
        ''' distances, so it must stay ±1.
        ''' </summary>
        Public segno As Integer
        Public C1 As Double
        Public C2 As Double
        Public C3 As Double
        Public C4 As Double
    End Structure

    ''' <summary>
    ''' Filled by GetKrovak. It holds the sphere radius A, the exponent B, the sphere latitude g0 of
    ''' the centre, the alignment factor t0, the cone constant n = sin Fp and the cone radius r0 at
    ''' Fp.
    ''' </summary>
    Public Structure Krovak
        Public A As Double
        Public B As Double
        Public g0 As Double
        Public t0 As Double
        Public n As Double
        Public r0 As Double
    End Structure

    ''' <summary>
    ''' Filled by GetLOblique_Mercator. It holds the exponent B, the sphere latitude Fs of the
    ''' centre, the sphere radius R scaled by k0, and the isometric-latitude shift C.
    ''' </summary>
    Public Structure LObliqueMercator
        Public B As Double
        Public Fs As Double
        Public R As Double
        Public C As Double
    End Structure

    ''' <summary>
    ''' Filled by GetLambert1p and shared by the east-positive and west-positive Lambert
    ''' one-parallel conversions.
    ''' </summary>
    Public Structure Lambert1sp
        Public mo As Double
        Public tf As Double
        Public n As Double
        Public Effe As Double
        ''' <summary>
        ''' rf already includes the scale factor Fattore, so callers must pass the same Fattore to
        ''' the conversions.
        ''' </summary>
        Public rf As Double
    End Structure

    ''' <summary>
    ''' Filled by GetLambert2p. m1, m2, t1, t2 and tf are kept as intermediates; the conversions
    ''' read only n, Effe and rf.
    ''' </summary>
    Public Structure Lambert2sp
        Public m1 As Double
        Public m2 As Double
        Public t1 As Double
        Public t2 As Double
        Public tf As Double
        Public n As Double
        Public Effe As Double
        Public rf As Double
    End Structure

    ''' <summary>
    ''' Filled by GetlambertAEA. qp is q at the pole, b0 the authalic latitude of the origin, Rq the
    ''' authalic radius, D the axis stretch, and C1–C3 the inverse latitude series.
    ''' </summary>
    Public Structure LambertAEA
        Public qp As Double
        Public b0 As Double
        Public Rq As Double
        Public D As Double
        Public C1 As Double
        Public C2 As Double
        Public C3 As Double
    End Structure

    ''' <summary>
    ''' Holds only the radius from GetLambertCEAS: the authalic radius for an ellipsoid, or the
    ''' semi-major axis when Flat is 0.
    ''' </summary>
    Public Structure LambertCEAS
        Public R As Double
    End Structure

    ''' <summary>
    ''' Filled by GetLambertNC. n is the third flattening and A the coefficient of the cubic term.
    ''' A1–E1 give the meridian arc, with A1 taking latitude in degrees. r0 is the cone radius and
    ''' s0 the arc at the origin.
    ''' </summary>
    Public Structure LambertNC
        Public n As Double
        Public A As Double
        Public A1 As Double
        Public B1 As Double
        Public C1 As Double
        Public D1 As Double
        Public E1 As Double
        Public r0 As Double
        Public s0 As Double
    End Structure

    ''' <summary>
    ''' Filled by GetMercator2sp. kn is the scale factor from the standard parallel, and M is the
    ''' northing offset of the false-origin latitude, or 0 on the equator.
    ''' </summary>
    Public Structure Mercator2Sp
        Public kn As Double
        Public M As Double
    End Structure

    ''' <summary>
    ''' Filled by GetModifiedAzimuthalEquidistant with ν0 at F0 and G = e·sin F0/√(1 − e²).
    ''' </summary>
    Public Structure ModifiedAzimuthalEquidistant
        Public v0 As Double
        Public G As Double
    End Structure

    ''' <summary>
    ''' Filled by GetOEStereographic. It holds the conformal-sphere radius R, the exponent n, the
    ''' constant c and the sphere latitude Csi0 of the origin.
    ''' </summary>
    Public Structure OEStereographic
        Public R As Double
        Public n As Double
        Public c As Double
        Public Csi0 As Double
    End Structure

    ''' <summary>
    ''' Filled by GetPolarStereographicVB. It holds the scale k0 at the pole and the
    ''' conformal-to-geodetic coefficients C1–C4.
    ''' </summary>
    Public Structure PolarStereographic
        Public k0 As Double
        Public C1 As Double
        Public C2 As Double
        Public C3 As Double
        Public C4 As Double
    End Structure

    ''' <summary>
    ''' Filled by GetRosenmundObliqueMercator. It holds the sphere radius R (including k0), the
    ''' exponent alfa, the sphere latitude b0 of the origin and the isometric shift K.
    ''' </summary>
    Public Structure RosenmundObliqueMercator
        Public R As Double
        Public alfa As Double
        Public b0 As Double
        Public K As Double
    End Structure

    ''' <summary>
    ''' Filled by GetTransverser_Mercator. It holds the third flattening n, the rectifying radius B,
    ''' the forward coefficients h1–h4 and the scaled origin arc S0.
    ''' </summary>
    Public Structure Transverser_Mercator
        Public n As Double
        Public B As Double
        Public h1 As Double
        Public h2 As Double
        Public h3 As Double
        Public h4 As Double
        ''' <summary>
        ''' S0 is B times the rectifying angle of F0, and exactly 0 when F0 is 0. The forward
        ''' function subtracts it and the inverse adds it back.
        ''' </summary>
        Public S0 As Double
    End Structure

#End Region


    ''' <summary>
    ''' Prepares the two-standard-parallel Lambert conformal conic. Inputs are the semi-major axis,
    ''' the inverse flattening, the standard parallels F1 and F2, and the false-origin latitude Fo,
    ''' in radians. It returns the semi-minor axis and eccentricity by reference and fills
    ''' Structure9802.
    ''' </summary>
    Public Shared Function GetLambert2p(ByVal AsseA As Double, ByVal Flat As Double, ByVal F1 As Double, ByVal F2 As Double, ByVal Fo As Double, ByRef AsseB As Double, _
                                        ByRef Ecc As Double, ByRef Structure9802 As Lambert2sp) As Boolean
        Try
            Dim ecc2 As Double
            Dim Data9802 As New Lambert2sp

            ' Flat is the inverse flattening, so b = a(Flat − 1)/Flat = a(1 − 1/Flat). Example: a
            ' = 6378137 and Flat = 298.257223563 give b ≈ 6356752.314. Flat = 0 divides by zero
            ' and gives infinities, not an exception.
            AsseB = AsseA * (Flat - 1) / Flat
            ' Squared first eccentricity e² = 1 − b²/a². With the figures above, e² ≈ 0.00669438
            ' and e ≈ 0.0818192.
            ecc2 = 1 - AsseB * AsseB / (AsseA * AsseA)
            Ecc = Math.Sqrt(ecc2)

            ' m = cos φ/√(1 − e² sin² φ) at each standard parallel; the log-ratio of m1 and m2
            ' drives the cone constant.
            Data9802.m1 = Cos(F1) / Sqrt(1 - ecc2 * Sin(F1) * Sin(F1))
            Data9802.m2 = Cos(F2) / Sqrt(1 - ecc2 * Sin(F2) * Sin(F2))
            ' t = tan(π/4 − φ/2)/((1 − e sin φ)/(1 + e sin φ))^(e/2). The forward and inverse
            ' functions use exactly this expression, so tf and the point's t stay comparable.
            Data9802.t1 = Tan(PI / 4 - F1 / 2) / ((1 - Ecc * Sin(F1)) / (1 + Ecc * Sin(F1))) ^ (Ecc / 2)
            Data9802.t2 = Tan(PI / 4 - F2 / 2) / ((1 - Ecc * Sin(F2)) / (1 + Ecc * Sin(F2))) ^ (Ecc / 2)
            Data9802.tf = Tan(PI / 4 - Fo / 2) / ((1 - Ecc * Sin(Fo)) / (1 + Ecc * Sin(Fo))) ^ (Ecc / 2)
            ' Cone constant n = (ln m1 − ln m2)/(ln t1 − ln t2). If F1 equals F2, both differences
            ' are zero and n becomes NaN; no exception is raised, so the function still returns
            ' True.
            Data9802.n = (Log(Data9802.m1) - Log(Data9802.m2)) / (Log(Data9802.t1) - Log(Data9802.t2))
            ' F = m1/(n·t1^n). With rf = a·F·tf^n on the next line, this gives the radius of the
            ' false-origin parallel measured from the cone apex.
            Data9802.Effe = Data9802.m1 / (Data9802.n * Data9802.t1 ^ Data9802.n)
            Data9802.rf = AsseA * Data9802.Effe * (Data9802.tf) ^ Data9802.n

            ' The caller's structure is written only from here on, so an exception in the formulas
            ' leaves it unchanged. AsseB and Ecc, however, were already assigned above.
            Structure9802.m1 = Data9802.m1
            Structure9802.m2 = Data9802.m2
            Structure9802.t1 = Data9802.t1
            Structure9802.t2 = Data9802.t2
            Structure9802.tf = Data9802.tf
            Structure9802.n = Data9802.n
            Structure9802.Effe = Data9802.Effe
            Structure9802.rf = Data9802.rf

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Forward Lambert 2SP: latitude F and longitude L in radians become Est and Nord. Lo is the
    ''' origin longitude, and Eo/No are the false easting and northing. S9802 must come from
    ''' GetLambert2p with the same Asse and Ecc.
    ''' </summary>
    Public Shared Function Lambert2sp_From_Geographic_To_Cartesian(ByVal Asse As Double, ByVal Ecc As Double, ByVal Lo As Double, ByVal No As Double, ByVal Eo As Double, _
                                                                  ByVal F As Double, ByVal L As Double, ByRef Nord As Double, ByRef Est As Double, ByVal S9802 As Lambert2sp)
        Try
            Dim Effe, Theta, r, n, rf, tfin As Double

            n = S9802.n
            Effe = S9802.Effe
            rf = S9802.rf

            ' Isometric t of the point, by the same formula as tf in GetLambert2p. At F = π/2,
            ' tan(0) = 0, so t and r are 0 when n > 0.
            tfin = Tan(PI / 4 - F / 2) / ((1 - Ecc * Sin(F)) / (1 + Ecc * Sin(F))) ^ (Ecc / 2)
            ' r = a·Effe·t^n is the cone radius of the point.
            r = Asse * Effe * tfin ^ n
            ' The meridian turns on the developed cone by n times the longitude difference.
            ' Example: n = 0.6 and a 10° offset give a 6° rotation.
            Theta = n * (L - Lo)

            ' The cone apex sits at northing No + rf. A point therefore lies r·sin θ east of the
            ' false origin and rf − r·cos θ north of it.
            Est = Eo + r * Sin(Theta)
            Nord = No + rf - (r * Cos(Theta))

            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function
    ''' <summary>
    ''' Inverse Lambert 2SP: Nord and Est back to latitude F and longitude L, both written by
    ''' reference. The constants must be the S9802 from GetLambert2p for the same ellipsoid.
    ''' </summary>
    Public Shared Function Lambert2sp_From_Cartesian_To_Geographic(ByVal Asse As Double, _
                                           ByVal Ecc As Double, _
                                           ByVal Lo As Double, _
                                           ByVal No As Double, _
                                           ByVal Eo As Double, _
                                           ByVal Nord As Double, _
                                           ByVal Est As Double, _
                                           ByRef F As Double, _
                                           ByRef L As Double, ByVal S9802 As Lambert2sp) As Boolean
        Try
            Dim Effe, Theta, r, n, rf, re, tfin, dMolt As Double
            Dim iterazioni As Integer
            n = S9802.n
            Effe = S9802.Effe
            rf = S9802.rf

            tfin = Tan(PI / 4 - F / 2) / ((1 - Ecc * Sin(F)) / (1 + Ecc * Sin(F))) ^ (Ecc / 2)
            r = Asse * Effe * tfin ^ n
            ' The radius takes the sign of n. For a cone with n < 0, F from GetLambert2p is also
            ' negative, so re/(a·F) stays positive and the fractional power below keeps a positive
            ' base.
            If n < 0 Then
                dMolt = -1
            Else
                dMolt = 1
            End If

            Dim dX As Double = (Est - Eo)
            ' dY is the distance from the point up to the cone apex. Example: rf = 5,000,000 and a
            ' northing offset of 200,000 give dY = 4,800,000.
            Dim dY As Double = rf - (Nord - No)

            re = (dMolt * Sqrt((dX * dX) + (dY * dY)))
            ' Recovers t from r = a·F·t^n as t = (r/(a·F))^(1/n).
            Dim I1 As Double = (re / (Asse * Effe)) ^ (1 / n)

            ' The single-argument arctangent confines θ to (−π/2, π/2). dY = 0 gives ±Infinity,
            ' which Atan maps to ±π/2.
            Theta = Atan(dX / dY)
            ' Starting latitude from the spherical form φ = π/2 − 2·atan t, ignoring eccentricity.
            F = PI / 2 - 2 * Atan(I1)
            ' Three fixed-point passes add the eccentricity correction, each feeding the latest φ
            ' into ((1 − e sin φ)/(1 + e sin φ))^(e/2). There is no convergence test; the pass
            ' count alone sets the precision.
            For iterazioni = 1 To 3
                F = PI / 2 - 2 * Atan(I1 * ((1 - Ecc * Sin(F)) / (1 + Ecc * Sin(F))) ^ (Ecc / 2))
            Next
            ' Inverse of θ = n(L − Lo) from the forward function.
            L = Theta / n + Lo

            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function


    ''' <summary>
    ''' Constants for the one-standard-parallel Lambert conic. Fo is both the natural origin and the
    ''' parallel of scale Fattore. Structure9801 then feeds both the east-positive and the
    ''' west-positive Lambert 1SP conversions.
    ''' </summary>
    Public Shared Function GetLambert1p(ByVal AsseA As Double, ByVal Flat As Double, ByVal Fattore As Double, ByVal Fo As Double, ByRef AsseB As Double, ByRef Ecc As Double, ByRef Structure9801 As Lambert1sp) As Boolean
        Try
            Dim ecc2 As Double
            Dim data9801 As New Lambert1sp

            AsseB = AsseA * (Flat - 1) / Flat
            ecc2 = 1 - AsseB * AsseB / (AsseA * AsseA)
            Ecc = Math.Sqrt(ecc2)

            data9801.mo = Cos(Fo) / Sqrt(1 - ecc2 * Sin(Fo) * Sin(Fo))
            data9801.tf = Tan(PI / 4 - Fo / 2) / ((1 - Ecc * Sin(Fo)) / (1 + Ecc * Sin(Fo))) ^ (Ecc / 2)

            ' With a single parallel, the cone constant is simply sin Fo. Fo = 0 gives n = 0, and
            ' the next line then divides by zero into infinity without an exception.
            data9801.n = Sin(Fo)
            data9801.Effe = data9801.mo / (data9801.n * data9801.tf ^ data9801.n)
            ' rf includes Fattore. The conversions multiply r by their own Fattore argument, so
            ' the two values must match for the origin to land on (Eo, No).
            data9801.rf = Fattore * AsseA * data9801.Effe * (data9801.tf) ^ data9801.n

            Structure9801.mo = data9801.mo
            Structure9801.tf = data9801.tf
            Structure9801.n = data9801.n
            Structure9801.Effe = data9801.Effe
            Structure9801.rf = data9801.rf

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Forward Lambert 1SP with easting growing eastward. It equals the 2SP forward except that
    ''' Fattore scales the radius.
    ''' </summary>
    Public Shared Function Lambert1sp_From_Geographic_To_Cartesian(ByVal Asse As Double, ByVal Ecc As Double, ByVal Lo As Double, _
                                                            ByVal Fattore As Double, ByVal No As Double, ByVal Eo As Double, _
                                                            ByVal F As Double, ByVal L As Double, ByRef Nord As Double, ByRef Est As Double, ByVal s9801 As Lambert1sp) As Boolean
        Try
            Dim Effe, Theta, r, n, rf, tfin As Double

            n = s9801.n
            Effe = s9801.Effe
            rf = s9801.rf

            tfin = Tan(PI / 4 - F / 2) / ((1 - Ecc * Sin(F)) / (1 + Ecc * Sin(F))) ^ (Ecc / 2)
            ' r = k·a·F·t^n. At F = Fo, t equals tf, so r equals rf; with L = Lo the point lands
            ' exactly on (Eo, No), since Nord = No + rf − rf·cos 0.
            r = Fattore * Asse * Effe * tfin ^ n
            Theta = n * (L - Lo)

            Est = Eo + r * Sin(Theta)
            Nord = No + rf - (r * Cos(Theta))

            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function
    ''' <summary>
    ''' Inverse Lambert 1SP. It follows the same steps as the 2SP inverse, with Fattore folded into
    ''' the radius divisor; F and L are written by reference.
    ''' </summary>
    Public Shared Function Lambert1sp_From_Cartesian_To_Geographic(ByVal Asse As Double, _
                                           ByVal Ecc As Double, _
                                           ByVal Lo As Double, _
                                           ByVal Fattore As Double, _
                                           ByVal No As Double, _
                                           ByVal Eo As Double, _
                                           ByVal Nord As Double, _
                                           ByVal Est As Double, _
                                           ByRef F As Double, _
                                           ByRef L As Double, ByVal s9801 As Lambert1sp) As Boolean
        'F è utilizzato come valore iniziale es.sferico

        Try
            Dim Effe, Theta, r, n, rf, Nc, re, tfin As Double
            Dim iterazioni As Integer

            n = s9801.n
            Effe = s9801.Effe
            rf = s9801.rf

            tfin = Tan(PI / 4 - F / 2) / ((1 - Ecc * Sin(F)) / (1 + Ecc * Sin(F))) ^ (Ecc / 2)
            r = Fattore * Asse * Effe * tfin ^ n
            ' The sign tracks n = sin Fo. A southern origin gives n < 0 and a negative F, so the
            ' negative radius keeps the base of the power below positive.
            If n < 0 Then
                Nc = -1
            Else
                Nc = 1
            End If

            Dim dX As Double = (Est - Eo)
            Dim dY As Double = rf - (Nord - No)

            re = (Nc * Sqrt((dX * dX) + (dY * dY)))
            ' t from r = k·a·F·t^n. Example: if re equals k·a·F exactly, I1 = 1 and the first
            ' latitude is π/2 − 2·atan 1 = 0.
            Dim I1 As Double = (re / (Asse * Fattore * Effe)) ^ (1 / n)
            Theta = Atan(dX / dY)
            F = PI / 2 - 2 * Atan(I1)
            ' Three fixed refinement passes for eccentricity, with no tolerance test, as in the
            ' 2SP inverse.
            For iterazioni = 1 To 3
                F = PI / 2 - 2 * Atan(I1 * ((1 - Ecc * Sin(F)) / (1 + Ecc * Sin(F))) ^ (Ecc / 2#))
            Next
            L = Theta / n + Lo

            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function


    ''' <summary>
    ''' Lambert 1SP variant whose horizontal axis grows westward. It matches the east-positive
    ''' forward, except that r·sin θ is subtracted from Eo instead of added.
    ''' </summary>
    Public Shared Function LambertWO_From_Geographic_To_Cartesian(ByVal Asse As Double, ByVal Ecc As Double, ByVal Lo As Double, ByVal Fattore As Double, ByVal No As Double, ByVal Eo As Double, ByVal F As Double, ByVal L As Double, ByRef Nord As Double, ByRef Ovest As Double, ByVal s9801 As Lambert1sp) As Boolean
        Try
            Dim Effe, Theta, r, n, rf, tfin As Double

            n = s9801.n
            Effe = s9801.Effe
            rf = s9801.rf

            tfin = Tan(PI / 4 - F / 2) / ((1 - Ecc * Sin(F)) / (1 + Ecc * Sin(F))) ^ (Ecc / 2)
            r = Fattore * Asse * Effe * tfin ^ n
            Theta = n * (L - Lo)

            ' Example: with r·sin θ = 1000 for a point east of Lo, this gives Eo − 1000 where the
            ' east-positive function gives Eo + 1000.
            Ovest = Eo - r * Sin(Theta)
            Nord = No + rf - (r * Cos(Theta))

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Inverse of the west-positive Lambert 1SP. The function declares no return type, so its True
    ''' or False comes back typed as Object.
    ''' </summary>
    Public Shared Function LambertWO_From_Cartesian_To_Geographic(ByVal Asse As Double, _
                                       ByVal Ecc As Double, _
                                       ByVal Lo As Double, _
                                       ByVal Fattore As Double, _
                                       ByVal No As Double, _
                                       ByVal Eo As Double, _
                                       ByVal Nord As Double, _
                                       ByVal Ovest As Double, _
                                       ByRef F As Double, _
                                       ByRef L As Double, ByVal s9801 As Lambert1sp)
        'F è utilizzato come valore iniziale es.sferico

        Try
            Dim Effe, Theta, r, n, rf, Nc, rs, tfin As Double
            Dim iterazioni As Integer

            n = s9801.n
            Effe = s9801.Effe
            rf = s9801.rf

            tfin = Tan(PI / 4 - F / 2) / ((1 - Ecc * Sin(F)) / (1 + Ecc * Sin(F))) ^ (Ecc / 2)
            r = Fattore * Asse * Effe * tfin ^ n

            If n < 0 Then
                Nc = -1
            Else
                Nc = 1
            End If

            ' Eo − Ovest turns the westing back into an east-positive offset, so the remaining
            ' steps match the east-positive inverse.
            Dim dX As Double = (Eo - Ovest)
            Dim dY As Double = rf - (Nord - No)

            rs = (Nc * Sqrt((dX * dX) + (dY * dY)))
            Dim I1 As Double = (rs / (Asse * Fattore * Effe)) ^ (1 / n)
            Theta = Atan(dX / dY)
            F = PI / 2 - 2 * Atan(I1)
            For iterazioni = 1 To 3
                F = PI / 2 - 2 * Atan(I1 * ((1 - Ecc * Sin(F)) / (1 + Ecc * Sin(F))) ^ (Ecc / 2#))
            Next
            L = Theta / n + Lo

            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function


    ''' <summary>
    ''' Constants for the Lambert near-conformal conic. Distance along the meridian from Fo comes
    ''' from a series in n, plus a cubic correction scaled by k0.
    ''' </summary>
    Public Shared Function GetLambertNC(ByVal AsseA As Double, _
                                        ByVal Flat As Double, _
                                        ByVal k0 As Double, _
                                        ByVal Fo As Double, _
                                        ByRef AsseB As Double, _
                                        ByRef Ecc As Double, _
                                        ByRef Structure9817 As LambertNC) As Boolean
        Try
            Dim ecc2, N, N2, N3, N4, N5, AO, Ro As Double
            Dim data9817 As New LambertNC

            AsseB = AsseA * (Flat - 1) / Flat
            ecc2 = 1 - AsseB * AsseB / (AsseA * AsseA)
            Ecc = Math.Sqrt(ecc2)

            ' n = f/(2 − f) with f = 1/Flat, the third flattening. For Flat = 298.257223563 this
            ' is about 0.0016792.
            N = 1 / Flat / (2 - 1 / Flat)
            data9817.n = N
            N2 = N * N
            N3 = N * N * N
            N4 = N2 * N2
            N5 = N4 * N
            ' AO = 1 − e² sin² Fo is shared by the meridian radius and the prime-vertical radius
            ' computed next.
            AO = 1 - ecc2 * Sin(Fo) * Sin(Fo)

            'equation #3 page 15-14
            Ro = AsseA * (1 - ecc2) / AO ^ 1.5
            'equation #4 page 15-14
            Dim Nor As Double = AsseA / Sqrt(AO)
            'equation #5 page 15-14
            data9817.A = 1 / (6 * Ro * Nor)

            ' A1 multiplies latitude in degrees (hence the π/180 here), while B1–E1 multiply the
            ' sines of 2φ, 4φ, 6φ and 8φ. Together they give the meridian arc s(φ) in both
            ' directions.
            data9817.A1 = AsseA * (1 - N + 5 * (N2 - N3) / 4 + 81 * (N4 - N5) / 64) * PI / 180
            data9817.B1 = 3 * AsseA * (N - N2 + 7 * (N3 - N4) / 8 + 55 * N5 / 64) / 2

            data9817.C1 = 15 * AsseA * (N2 - N3 + 3 * (N4 - N5) / 4) / 16

            data9817.D1 = 35 * AsseA * (N3 - N4 + 11 * N5 / 16) / 48
            data9817.E1 = 315 * AsseA * (N4 - N5) / 512
            'equation 17 page 15-16
            data9817.r0 = k0 * Nor / Tan(Fo)

            'equation #18 page 15-16
            data9817.s0 = data9817.A1 * (Fo * 180 / PI) - data9817.B1 * Sin(2 * Fo) + data9817.C1 * Sin(4 * Fo) - data9817.D1 * Sin(6 * Fo) + data9817.E1 * Sin(8 * Fo)

            'OutPut di conversione
            Structure9817.n = data9817.n
            Structure9817.A = data9817.A
            Structure9817.A1 = data9817.A1
            Structure9817.B1 = data9817.B1
            Structure9817.C1 = data9817.C1
            Structure9817.D1 = data9817.D1
            Structure9817.E1 = data9817.E1
            Structure9817.r0 = data9817.r0
            Structure9817.s0 = data9817.s0

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Forward near-conformal conic. The meridian distance from Fo becomes a radial offset with a
    ''' cubic term, then the cone angle θ = (L − Lo)·sin Fo places it. The ellipsoid enters only
    ''' through the s9817 constants.
    ''' </summary>
    Public Shared Function LambertNC_From_Geographic_To_Cartesian(ByVal Asse As Double, _
                                             ByVal Ecc As Double, ByVal Fo As Double, ByVal Lo As Double, _
                                             ByVal k0 As Double, ByVal No As Double, ByVal Eo As Double, _
                                             ByVal F As Double, ByVal L As Double, _
                                             ByRef Nord As Double, _
                                             ByRef Est As Double, ByVal s9817 As LambertNC) As Boolean
        Try
            Dim s, S1, p_id, r, theta As Double
            ' Meridian arc from the equator with the GetLambertNC series. F is converted to
            ' degrees for the A1 term only, because A1 already carries the π/180 factor.
            s = s9817.A1 * (F * 180 / PI) - s9817.B1 * Math.Sin(2 * F) + s9817.C1 * Math.Sin(4 * F) - s9817.D1 * Math.Sin(6 * F) + s9817.E1 * Math.Sin(8 * F)
            ' Subtracting s0 measures the arc from the origin parallel, so it is 0 at F = Fo.
            S1 = s - s9817.s0
            ' Radial distance k0(S1 + A·S1³). Example: S1 = 100 km and A ≈ 4·10⁻¹⁵ per square
            ' metre add about 4 m to the linear term.
            p_id = k0 * (S1 + s9817.A * S1 * S1 * S1)
            ' Radius of the point's parallel, measured from the cone apex. At F = Fo it equals r0,
            ' so with L = Lo the point falls on (Eo, No).
            r = s9817.r0 - p_id
            theta = (L - Lo) * Math.Sin(Fo)

            Est = Eo + (r * Math.Sin(theta))
            ' r·sin θ·tan(θ/2) equals r(1 − cos θ), how far the arc bends back towards the apex.
            ' The half-angle form avoids cancellation when θ is small.
            Nord = No + p_id + (r * Math.Sin(theta) * Math.Tan(theta / 2))

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Inverse near-conformal conic. It recovers the cone radius and angle, solves the cubic for
    ''' the meridian distance by Newton steps, then solves the arc series for latitude.
    ''' </summary>
    Public Shared Function LambertNC_From_Cartesian_To_Geographic(ByVal Asse As Double, _
                                             ByVal Ecc As Double, ByVal Fo As Double, ByVal Lo As Double, _
                                             ByVal k0 As Double, ByVal No As Double, ByVal Eo As Double, _
                                             ByVal Nord As Double, ByVal Est As Double, _
                                             ByRef F As Double, _
                                             ByRef L As Double, ByVal s9817 As LambertNC) As Boolean
        Try
            Dim e0 As Double = Est - Eo
            Dim n0 As Double = Nord - No
            ' theta is the cone angle, as in the forward pass.
            Dim theta As Double = Atan(e0 / (s9817.r0 - n0))
            Dim Nc As Integer

            ' The radius takes the sign of Fo. A southern origin has r0 = k0·N/tan Fo negative, so
            ' rs is negative too and p_id keeps the right sign.
            If Fo < 0 Then
                Nc = -1
            Else
                Nc = 1
            End If

            Dim rs As Double
            Dim p_id As Double
            Dim p_id0 As Double
            Dim iterazioni As Integer

            rs = Nc * Sqrt(e0 * e0 + (s9817.r0 - n0) * (s9817.r0 - n0))
            ' p_id is the scaled distance k0(S + A·S³) read off the grid; the cubic must be solved
            ' to get S.
            p_id = s9817.r0 - rs
            p_id0 = p_id
            ' Three Newton steps on f(S) = p_id − k0·S − k0·A·S³, whose derivative is −k0 −
            ' 3k0·A·S², starting from S = p_id. Because A·S³ is tiny beside S, the start is
            ' already close.
            For iterazioni = 1 To 3
                p_id0 = p_id0 - (p_id - k0 * p_id0 - k0 * s9817.A * p_id0 * p_id0 * p_id0) / (-k0 - 3 * k0 * s9817.A * p_id0 * p_id0)
            Next
            Dim fi_i As Double
            ' First latitude guess: Fo plus the arc offset divided by A1, the arc length per
            ' degree, converted back to radians.
            fi_i = Fo + p_id0 / (s9817.A1) * (PI / 180)
            ' Three fixed-point steps on s(φ) = S + s0, each moving φ by the arc residual divided
            ' by A1, which stands in for the derivative.
            For iterazioni = 1 To 3
                fi_i = fi_i + (p_id0 + s9817.s0 - ((s9817.A1 * fi_i * (180 / PI)) - s9817.B1 * Sin(2 * fi_i) + s9817.C1 * Sin(4 * fi_i) - s9817.D1 * Sin(6 * fi_i) + s9817.E1 * Sin(8 * fi_i))) / s9817.A1 * PI / 180
            Next

            Dim S As Double = (s9817.A1 * fi_i * 180 / PI) - s9817.B1 * Sin(2 * fi_i) + s9817.C1 * Sin(4 * fi_i) - s9817.D1 * Sin(6 * fi_i) + s9817.E1 * Sin(8 * fi_i)
            ' S_i is the derivative of the arc series with respect to φ, term by term: A1·180/π,
            ' −2B1 cos 2φ, and so on.
            Dim S_i As Double = s9817.A1 * 180 / PI - 2 * s9817.B1 * Cos(2 * fi_i) + 4 * s9817.C1 * Cos(4 * fi_i) - 6 * s9817.D1 * Cos(6 * fi_i) + 8 * s9817.E1 * Cos(8 * fi_i)

            ' A last correction divides the arc residual S + s0 − s(φ) by the series derivative
            ' S_i.
            F = fi_i - (p_id0 + s9817.s0 - S) / (-S_i) * PI / 180
            ' Inverse of θ = (L − Lo)·sin Fo from the forward function.
            L = Lo + theta / Sin(Fo)

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Constants for the Krovak oblique conic. The ellipsoid is mapped conformally onto a sphere
    ''' about Fc, the sphere is rotated, and a cone with pseudo standard parallel Fp and scale kp is
    ''' applied. Only the structure, AsseB and Ecc are written.
    ''' </summary>
    Public Shared Function GetKrovak(ByVal AsseA As Double, _
                                     ByVal Flat As Double, _
                                     ByVal Fc As Double, _
                                     ByVal L0 As Double, _
                                     ByRef Alfa As Double, _
                                     ByVal Fp As Double, _
                                     ByVal kp As Double, _
                                     ByRef AsseB As Double, _
                                     ByRef Ecc As Double, _
                                     ByRef Structure9819 As Krovak) As Boolean
        Try
            Dim ecc2, cos4 As Double
            Dim data9819 As New Krovak

            AsseB = AsseA * (Flat - 1) / Flat
            ecc2 = 1 - AsseB * AsseB / (AsseA * AsseA)
            Ecc = Math.Sqrt(ecc2)

            ' Radius of the conformal sphere at Fc: a√(1 − e²)/(1 − e² sin² Fc).
            data9819.A = AsseA * Sqrt(1 - ecc2) / (1 - ecc2 * Sin(Fc) * Sin(Fc))
            cos4 = Cos(Fc) * Cos(Fc) * Cos(Fc) * Cos(Fc)
            ' B = √(1 + e² cos⁴ Fc/(1 − e²)) scales longitudes and isometric latitudes from
            ' ellipsoid to sphere. It equals 1 when e = 0.
            data9819.B = Sqrt(1 + ecc2 * cos4 / (1 - ecc2))
            ' Latitude of the centre on the conformal sphere.
            data9819.g0 = Asin(Sin(Fc) / data9819.B)
            ' t0 is chosen so that U(Fc) equals g0 exactly in the forward function: the isometric
            ' terms at Fc cancel against it.
            data9819.t0 = Tan(PI / 4 + data9819.g0 / 2) * ((1 + Ecc * Sin(Fc)) / (1 - Ecc * Sin(Fc))) ^ (Ecc * data9819.B / 2) / (Tan(PI / 4 + Fc / 2) ^ data9819.B)
            data9819.n = Sin(Fp)
            ' Cone radius at the pseudo standard parallel, scaled by kp. With n = sin Fp, g equals
            ' r0 when psi = Fp.
            data9819.r0 = (kp * data9819.A / Tan(Fp))

            Structure9819.A = data9819.A
            Structure9819.B = data9819.B
            Structure9819.g0 = data9819.g0
            Structure9819.t0 = data9819.t0
            Structure9819.n = data9819.n
            Structure9819.r0 = data9819.r0

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Forward Krovak, with outputs positive south and west. The cone's axial component goes to Sud
    ''' with N0 added, and its cross component to Ovest with E0 added.
    ''' </summary>
    Public Shared Function Krovak_From_Geographic_To_Cartesian(ByVal Ecc As Double, ByVal L0 As Double, _
                                               ByVal Ac As Double, ByVal Fp As Double, ByVal kp As Double, _
                                               ByVal E0 As Double, ByVal N0 As Double, _
                                               ByVal F As Double, ByVal L As Double, _
                                               ByRef Sud As Double, ByRef Ovest As Double, ByVal s9819 As Krovak) As Boolean
        Try
            Dim b, theta, g, r, U, V, t, n, psi, gamma As Double

            b = s9819.B
            t = s9819.t0
            n = s9819.n
            r = s9819.r0

            ' Conformal sphere latitude U of the point, using B and t0 from GetKrovak.
            U = 2 * (Atan(t * Tan(F / 2 + PI / 4) ^ b / ((1 + Ecc * Sin(F)) / (1 - Ecc * Sin(F))) ^ (Ecc * b / 2)) - PI / 4)
            ' Sphere longitude offset B(L0 − L); it is negative for points east of L0.
            V = b * (L0 - L)
            ' Rotates by Ac, so psi is the latitude in the oblique system whose pole lies on the
            ' cone axis.
            psi = Asin(Cos(Ac) * Sin(U) + Sin(Ac) * Cos(U) * Cos(V))
            ' Longitude in the oblique system; Asin keeps it within ±π/2.
            theta = Asin(Cos(U) * Sin(V) / Cos(psi))
            gamma = n * theta
            ' Cone radius: r0 at psi = Fp, decreasing as psi grows. Example: psi = Fp gives g = r0
            ' exactly.
            g = r * Tan(PI / 4 + Fp / 2) ^ n / (Tan(psi / 2 + PI / 4) ^ n)

            ' sx runs along the cone's central line and becomes the southing; sy runs across it
            ' and becomes the westing.
            Dim sx = g * Cos(gamma)
            Dim sy = g * Sin(gamma)

            Sud = sx + N0
            Ovest = sy + E0

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Inverse Krovak from southing and westing. It recovers the cone radius and angle, undoes the
    ''' Ac rotation, then iterates from sphere latitude to ellipsoid latitude.
    ''' </summary>
    Public Shared Function Krovak_From_Cartesian_To_Geographic(ByVal Ecc As Double, _
                                                               ByVal L0 As Double, _
                                                               ByVal Ac As Double, _
                                                               ByVal Fp As Double, _
                                                               ByVal kp As Double, _
                                                               ByVal E0 As Double, _
                                                               ByVal N0 As Double, _
                                                               ByVal Sud As Double, _
                                                               ByVal Ovest As Double, _
                                                               ByRef F As Double, _
                                                               ByRef L As Double, ByVal s9819 As Krovak) As Boolean
        Try
            Dim b, U, gamma, r, V, t As Double, psi, n, Rs, theta As Double
            Dim iterazioni As Integer

            b = s9819.B
            t = s9819.t0
            n = s9819.n
            r = s9819.r0

            Dim sx = Sud - N0
            Dim sy = Ovest - E0

            Rs = Sqrt(sx * sx + sy * sy)
            ' The single-argument arctangent limits gamma to (−π/2, π/2); sx = 0 gives ±Infinity
            ' and so ±π/2.
            gamma = Atan(sy / sx)
            ' Inverts gamma = n·theta, with n equal to sin Fp as set by GetKrovak.
            theta = gamma / Sin(Fp)
            ' This inverts g = r0·Tan(π/4 + Fp/2)^n / Tan(psi/2 + π/4)^n.
            psi = 2 * (Atan((r / Rs) ^ (1 / n) * Tan(PI / 4 + Fp / 2)) - PI / 4)
            ' Rotating back by Ac gives the latitude U on the conformal sphere.
            U = Asin(Cos(Ac) * Sin(psi) - Sin(Ac) * Cos(psi) * Cos(theta))
            ' Sphere longitude offset from the rotated coordinates, inverting the forward step
            ' that produced theta.
            V = Asin(Cos(psi) * Sin(theta) / Cos(U))
            ' Spherical starting value, without the eccentricity factor.
            F = 2 * (Atan(t ^ (-1 / b) * Tan(U / 2 + PI / 4) ^ (1 / b)) - PI / 4)
            ' Three fixed passes reinsert ((1 + e sin F)/(1 − e sin F))^(e/2) at the latest F,
            ' with no tolerance test.
            For iterazioni = 1 To 3
                F = 2 * (Atan(t ^ (-1 / b) * Tan(U / 2 + PI / 4) ^ (1 / b) * ((1 + Ecc * Sin(F)) / (1 - Ecc * Sin(F))) ^ (Ecc / 2)) - PI / 4)
            Next

            ' Undoes V = B(L0 − L) from the forward function.
            L = L0 - (V / b)

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Forward Mercator with scale Kn along the equator; it needs no constants structure. Easting
    ''' is linear in longitude, and northing is a·Kn times the ellipsoidal isometric latitude.
    ''' </summary>
    Public Shared Function Mercator1sp_From_Geographic_To_Cartesian(ByVal Asse As Double, _
                                                    ByVal Ecc As Double, ByVal Kn As Double, ByVal Ln As Double, _
                                                    ByVal E0 As Double, ByVal N0 As Double, _
                                                    ByVal F As Double, ByVal L As Double, _
                                                    ByRef Nord As Double, _
                                                    ByRef Est As Double) As Boolean
        Try
            Est = E0 + Asse * Kn * (L - Ln)
            ' At F = 0 the logarithm's argument is 1, so Nord = N0 on the equator. Towards ±π/2
            ' the argument heads to 0 or grows very large, and the northing becomes unbounded.
            Nord = N0 + Asse * Kn * Log(Tan(PI / 4 + F / 2) * _
                    ((1 - Ecc * Sin(F)) / (1 + Ecc * Sin(F))) ^ (Ecc / 2))

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Inverse Mercator 1SP by a closed series, with no iteration.
    ''' </summary>
    Public Shared Function Mercator1sp_From_Cartesian_To_Geographic(ByVal Asse As Double, _
                                                    ByVal Ecc As Double, ByVal Kn As Double, ByVal Ln As Double, _
                                                    ByVal E0 As Double, ByVal N0 As Double, _
                                                    ByVal Nord As Double, _
                                                    ByVal Est As Double, _
                                                    ByRef F As Double, _
                                                    ByRef L As Double) As Boolean
        Try
            Dim phi, X As Double
            Dim ecc2 As Double = Ecc * Ecc
            Dim ecc4 As Double = ecc2 * ecc2
            Dim ecc6 As Double = ecc2 * ecc2 * ecc2
            ' Powers of e² feed the four-term series from conformal to geodetic latitude.
            Dim ecc8 As Double = ecc2 * ecc2 * ecc2 * ecc2
            '1Inversa Proiezione di Mercatore
            'equation 20 
            X = Math.E ^ ((N0 - Nord) / (Asse * Kn))
            'equation 21 
            phi = (PI / 2 - 2 * Atan(X))
            'equation 22
            F = phi + (ecc2 / 2 + 5 * ecc4 / 24 + ecc6 / 12 + 13 * ecc8 / 360) * Sin(2 * phi) + (7 * ecc4 / 48 + 29 * ecc6 / 240 + 811 * ecc8 / 11520) * Sin(4 * phi) + (7 * ecc6 / 120 + 81 * ecc8 / 1120) * Sin(6 * phi) + 4279 * ecc8 / 161280 * Sin(8 * phi)
            'equation 23
            L = (Est - E0) / (Asse * Kn) + Ln

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Constants for Mercator with a standard parallel F1. kn is the scale derived from F1, and M
    ''' is the northing of latitude Ff, subtracted later so that Ff maps to N0.
    ''' </summary>
    Public Shared Function GetMercator2sp(ByVal AsseA As Double, _
                                          ByVal Flat As Double, _
                                          ByVal F1 As Double, _
                                          ByVal Ff As Double, _
                                          ByRef AsseB As Double, _
                                          ByRef Ecc As Double, _
                                          ByRef Structure9805 As Mercator2Sp) As Boolean
        Try
            Dim ecc2, T As Double
            ' A structure variable needs no New; its fields start at zero.
            Dim M1 As Mercator2Sp


            AsseB = AsseA * (Flat - 1) / Flat
            ecc2 = 1 - AsseB * AsseB / (AsseA * AsseA)
            Ecc = Math.Sqrt(ecc2)

            T = Sqrt(1 - ecc2 * Sin(F1) * Sin(F1))
            ' kn = cos F1/√(1 − e² sin² F1); F1 = 0 gives kn = 1.
            M1.kn = Cos(F1) / T

            ' Ff = 0 puts the origin on the equator, where the isometric latitude is zero, so M is
            ' set to 0 directly.
            If Ff <> 0 Then
                T = ((1 - Ecc * Sin(Ff)) / (1 + Ecc * Sin(Ff))) ^ (Ecc / 2)
                ' M = a·kn·ψ(Ff), the same northing the forward function would give at Ff before
                ' the shift.
                M1.M = AsseA * M1.kn * Log(Tan(PI / 4 + Ff / 2) * T)
            Else
                M1.M = 0
            End If

            Structure9805.kn = M1.kn
            Structure9805.M = M1.M

            Return True

        Catch ex As Exception
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Forward Mercator 2SP. s9805 is passed ByRef but only read.
    ''' </summary>
    Public Shared Function Mercator2sp_From_Geographic_To_Cartesian(ByVal Asse As Double, _
                                           ByVal Ecc As Double, _
                                           ByVal Ln As Double, _
                                           ByVal E0 As Double, _
                                           ByVal N0 As Double, _
                                           ByVal F As Double, _
                                           ByVal L As Double, _
                                           ByRef Nord As Double, _
                                           ByRef Est As Double, _
                                           ByRef s9805 As Mercator2Sp) As Boolean
        Try
            Dim kn, M As Double

            kn = s9805.kn
            M = s9805.M

            ' Subtracting M shifts the origin so that F = Ff gives exactly N0.
            Nord = N0 - M + (Asse * kn * Log(Tan(PI / 4 + F / 2) * _
                 ((1 - Ecc * Sin(F)) / (1 + Ecc * Sin(F))) ^ (Ecc / 2)))

            Est = E0 + (Asse * kn * (L - Ln))

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function
    Public Shared Function Mercator2sp_From_Cartesian_To_Geographic(ByVal Asse As Double, _
                                           ByVal Ecc As Double, _
                                           ByVal Ln As Double, _
                                           ByVal E0 As Double, _
                                           ByVal N0 As Double, _
                                           ByVal Nord As Double, _
                                           ByVal Est As Double, _
                                           ByRef F As Double, _
                                           ByRef L As Double, ByRef s9805 As Mercator2Sp) As Boolean


        Try
            Dim X, Phi, ecc2, ecc4, ecc6, ecc8, kn, M As Double

            kn = s9805.kn
            M = s9805.M

            ' Undoes the M shift before inverting. X = exp(−ψ) with ψ = (Nord − N0 + M)/(a·kn).
            X = Math.E ^ ((N0 - M - Nord) / (Asse * kn))
            ' Conformal latitude from the isometric one: χ = π/2 − 2·atan(e^−ψ).
            Phi = (PI / 2 - 2 * Atan(X))
            ecc2 = Ecc * Ecc
            ecc4 = ecc2 * ecc2
            ecc6 = ecc2 * ecc2 * ecc2
            ecc8 = ecc2 * ecc2 * ecc2 * ecc2
            ' Series from conformal χ to geodetic latitude in sin 2χ to sin 8χ, with the same
            ' coefficients as the Mercator 1SP inverse and the Hotine C1–C4.
            F = Phi + (ecc2 / 2 + 5 * ecc4 / 24 + ecc6 / 12 + 13 * ecc8 / 360) * _
                Sin(2 * Phi) + (7 * ecc4 / 48 + 29 * ecc6 / 240 + 811 * ecc8 / 11520) * _
                Sin(4 * Phi) + (7 * ecc6 / 120 + 81 * ecc8 / 1120) * Sin(6 * Phi) + 4279 _
                * ecc8 / 161280 * Sin(8 * Phi)
            ' Longitude is linear in easting: L = Ln + ΔE/(a·kn).
            L = (Est - E0) / (Asse * kn) + Ln

            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function


    ''' <summary>
    ''' Constants for Cassini–Soldner: the meridian-arc coefficients, the arc M0 at the origin
    ''' latitude F0, the divisor D for the rectifying latitude, and E1 for the footpoint series.
    ''' </summary>
    Public Shared Function GetCassini(ByVal AsseA As Double, _
                                      ByVal Flat As Double, _
                                      ByVal F0 As Double, _
                                      ByRef AsseB As Double, _
                                      ByRef ecc As Double, _
                                      ByRef Structure9806 As Cassini) As Boolean
        Try
            Dim ecc2, ecc4, ecc6, ecc8 As Double
            Dim Data9806 As New Cassini

            AsseB = AsseA * (Flat - 1) / Flat
            ecc2 = 1 - AsseB * AsseB / (AsseA * AsseA)
            ecc = Math.Sqrt(ecc2)

            ecc4 = ecc2 * ecc2
            ecc6 = ecc2 * ecc2 * ecc2
            ecc8 = ecc2 * ecc2 * ecc2 * ecc2

            ' C1–C4 give the meridian arc M(φ) = a(C1·φ − C2 sin 2φ + C3 sin 4φ − C4 sin 6φ). The
            ' polyconic, Bonne and Guam set-ups use the same expansion.
            Data9806.C1 = 1 - ecc2 / 4 - 3 * ecc4 / 64 - 5 * ecc6 / 256
            Data9806.C2 = 3 * ecc2 / 8 + 3 * ecc4 / 32 + 45 * ecc6 / 1024
            Data9806.C3 = 15 * ecc4 / 256 + 45 * ecc6 / 1024
            Data9806.C4 = 35 * ecc6 / 3072

            Data9806.M0 = AsseA * (Data9806.C1 * F0 - Data9806.C2 * Sin(2 * F0) + Data9806.C3 * Sin(4 * F0) - Data9806.C4 * Sin(6 * F0))

            ' D = a·C1, the arc length per radian of rectifying latitude; the inverse divides the
            ' arc by it.
            Data9806.D = AsseA * (1 - ecc2 / 4 - 3 * ecc4 / 64 - 5 * ecc6 / 256)

            Dim X As Double = Sqrt(1 - ecc2)
            ' e1 = (1 − √(1 − e²))/(1 + √(1 − e²)). For e² ≈ 0.00669438 this is about 0.0016792.
            Data9806.E1 = (1 - X) / (1 + X)

            Structure9806.C1 = Data9806.C1
            Structure9806.C2 = Data9806.C2
            Structure9806.C3 = Data9806.C3
            Structure9806.C4 = Data9806.C4

            Structure9806.M0 = Data9806.M0

            Structure9806.D = Data9806.D
            Structure9806.E1 = Data9806.E1

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Forward Cassini–Soldner, using series in A = Δλ·cos φ truncated at A⁵. The terms are sized
    ''' for points near the central meridian L0.
    ''' </summary>
    Public Shared Function Cassini_Soldner_From_Geographic_To_Cartesian(ByVal Asse As Double, _
                                                    ByVal Ecc As Double, _
                                                    ByVal L0 As Double, _
                                                    ByVal E0 As Double, _
                                                    ByVal N0 As Double, _
                                                    ByVal F As Double, _
                                                    ByVal L As Double, _
                                                    ByRef Nord As Double, _
                                                    ByRef Est As Double, ByVal s9806 As Cassini) As Boolean
        Try
            Dim ecc2, Sigma, M0, A, C, tan2, Ni As Double
            ecc2 = Ecc * Ecc
            'equation#66 page 12-4
            'Meridian arc
            Sigma = Asse * (s9806.C1 * F - s9806.C2 * Sin(2 * F) + s9806.C3 * Sin(4 * F) - s9806.C4 * Sin(6 * F))
            M0 = s9806.M0
            'equation #67 page 12-4
            'Radii of principal normal section
            Ni = Asse / Sqrt(1 - ecc2 * Sin(F) * Sin(F))
            ' A is the longitude offset scaled by cos φ. Example: 1° (0.017453 rad) at 45° gives A
            ' ≈ 0.012341.
            A = (L - L0) * Cos(F)
            tan2 = Tan(F) * Tan(F)
            ' C = e² cos² φ/(1 − e²), the second-eccentricity term of the series.
            C = ecc2 * Cos(F) * Cos(F) / (1 - ecc2)
            '1Diretta proiezione ellissoide-> piano  trasversa (equazioni 12-5a page 12-4)
            'page 12-4
            Dim DeltaNord As Double = Sigma - M0 + Ni * Tan(F) * (A * A / 2 + (5 - tan2 + 6 * C) * A * A * A * A / 24)
            'equazione #68 page 12-4
            Est = E0 + Ni * (A - tan2 * A * A * A / 6 - (8 - tan2 + 8 * C) * tan2 * A * A * A * A * A / 120)
            ' At F = F0 and L = L0 both offsets vanish, so the origin maps to (E0, N0).
            Nord = N0 + DeltaNord

            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function
    ''' <summary>
    ''' Inverse Cassini–Soldner. It finds the footpoint latitude on the central meridian from the
    ''' northing, then corrects latitude and longitude with series in A = easting/ν₁.
    ''' </summary>
    Public Shared Function Cassini_Soldner_From_Cartesian_To_Geographic(ByVal Asse As Double, _
                                                      ByVal Ecc As Double, _
                                                      ByVal L0 As Double, _
                                                      ByVal E0 As Double, _
                                                      ByVal N0 As Double, _
                                                      ByVal Nord As Double, _
                                                      ByVal Est As Double, _
                                                      ByRef F As Double, _
                                                      ByRef L As Double, _
                                                      ByVal s9806 As Cassini) As Boolean


        Dim ecc2, E3, E4, Mi, Mi1, Ro1 As Double
        Dim E, Fi1_i, A, Ni1 As Double

        Try
            ecc2 = Ecc * Ecc
            'equation 69 page 12-5
            ' Meridian arc from the equator to the parallel passing
            ' for a point of the ellipsoid
            'Meridian arc
            Mi = s9806.M0 + (Nord - N0)
            ' Rectifying latitude μ = M/D.
            Mi1 = Mi / s9806.D
            E = s9806.E1
            ' The footpoint series below takes e1³ and e1⁴.
            E3 = E * E * E
            E4 = E * E * E * E

            ' Footpoint latitude from μ by the e1 series: the latitude where the meridian arc
            ' equals M0 + (Nord − N0).
            Fi1_i = Mi1 + (3 * E / 2 - 27 * E3 / 32) * Sin(2 * Mi1) + (21 * E * E / 16 - 55 * E4 / 32) * Sin(4 * Mi1) + 151 * E3 / 96 * Sin(6 * Mi1) + 1097 * E4 / 512 * Sin(8 * Mi1)

            Dim tan2 As Double = Tan(Fi1_i) * Tan(Fi1_i)
            Dim W As Double = ecc2 * Sin(Fi1_i) * Sin(Fi1_i)
            Ni1 = Asse / Sqrt(1 - W)
            Ro1 = Asse * (1 - ecc2) / (1 - W) ^ (3 / 2)
            ' Easting offset expressed in units of the prime-vertical radius at the footpoint.
            A = (Est - E0) / Ni1
            'equation 70 page 12-5
            F = Fi1_i - Ni1 * Tan(Fi1_i) / Ro1 * (A * A / 2 - (1 + 3 * tan2) * A * A * A * A / 24)
            ' Dividing by cos of the footpoint latitude makes the longitude grow very large near
            ' the poles.
            L = L0 + (A - tan2 * A * A * A / 3 + (1 + 3 * tan2) * tan2 * A * A * A * A * A / 15) / Cos(Fi1_i)

            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function

    ''' <summary>
    ''' Cassini–Soldner variant with an extra cubic northing term: the arc term X becomes X −
    ''' X³/(6ρν). The easting is computed as in the plain forward.
    ''' </summary>
    Public Shared Function HCassini_Soldner_From_Geographic_To_Cartesian(ByVal Asse As Double, _
                                                ByVal Ecc As Double, _
                                                ByVal L0 As Double, _
                                                ByVal E0 As Double, _
                                                ByVal N0 As Double, _
                                                ByVal F As Double, _
                                                ByVal L As Double, _
                                                ByRef Nord As Double, _
                                                ByRef Est As Double, ByVal s9806 As Cassini) As Boolean


        Dim ecc2, Sigma, M0, A, C, tan2, Ni, Sigmaf, Ro2 As Double

        Try
            ecc2 = Ecc * Ecc
            'equation#66 page 12-4
            'Meridian arc
            Sigma = Asse * (s9806.C1 * F - s9806.C2 * Sin(2 * F) + s9806.C3 * Sin(4 * F) - s9806.C4 * Sin(6 * F))
            M0 = s9806.M0
            'equation #67 page 12-4
            'Radii of principal normal section
            Ni = Asse / Sqrt(1 - ecc2 * Sin(F) * Sin(F))
            A = (L - L0) * Cos(F)
            tan2 = Tan(F) * Tan(F)
            C = ecc2 * Cos(F) * Cos(F) / (1 - ecc2)
            '1Diretta proiezione ellissoide-> piano  trasversa (equazioni 12-5a page 12-4)
            'page 12-4
            Sigmaf = Sigma - M0 + Ni * Tan(F) * (A * A / 2 + (5 - tan2 + 6 * C) * A * A * A * A / 24)

            '2Diretta Modificata in un intorno della latitudine centrale (equazioni 9-11a page 12-5)
            'equation #71 page 12-5
            Ro2 = Asse * (1 - ecc2) / (1 - ecc2 * Sin(F) * Sin(F)) ^ (1.5)
            'equazione #68 page 12-4
            Est = E0 + Ni * (A - tan2 * A * A * A / 6 - (8 - tan2 + 8 * C) * tan2 * A * A * A * A * A / 120)
            ' The cubic correction applies to the whole arc term Sigmaf. Example: Sigmaf = 50 km
            ' with ρν ≈ 4·10¹³ square metres subtracts about 0.5 m.
            Nord = N0 + Sigmaf - (Sigmaf * Sigmaf * Sigmaf) / (6 * Ro2 * Ni)

            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function
    ''' <summary>
    ''' Inverse of the cubic-corrected Cassini–Soldner. It shifts the northing offset by cubic
    ''' terms, then follows the plain inverse.
    ''' </summary>
    Public Shared Function HCassini_Soldner_From_Cartesian_To_Geographic(ByVal Asse As Double, _
                                                   ByVal Ecc As Double, ByVal F0 As Double, _
                                                   ByVal L0 As Double, _
                                                   ByVal E0 As Double, _
                                                   ByVal N0 As Double, _
                                                   ByVal Nord As Double, _
                                                   ByVal Est As Double, _
                                                   ByRef F As Double, _
                                                   ByRef L As Double, ByVal s9806 As Cassini) As Boolean

        Dim ecc2, E3, E4, Mi, Mi1, Ro1, Ro2, CostanteN As Double
        Dim E, Fi1_i, A, Ni1, Sigmaf, DeltaNord As Double

        Try
            ecc2 = Ecc * Ecc
            'Meridian arc
            Mi = s9806.M0
            '2Diretta Modificata in un intorno della latitudine centrale (equazione 12-16a page 12-5)
            'equation #72 page 12-5
            DeltaNord = (Nord - N0)
            ' Ro2 uses F as the caller passes it in, before this function writes F, so the entry
            ' value affects the result.
            Ro2 = Asse * (1 - ecc2) / (1 - ecc2 * Sin(F) * Sin(F)) ^ (1.5)
            'equation 73 page 12-5
            Fi1_i = F0 + DeltaNord / 31532000
            Ni1 = Asse / Sqrt(1 - ecc2 * Sin(Fi1_i) * Sin(Fi1_i))
            ' Cubic term of the northing offset over 6ρν.
            CostanteN = DeltaNord * DeltaNord * DeltaNord / (6 * Ro2 * Ni1)
            ' Cube of the corrected offset over 6ρν, added back below to approximate the
            ' uncorrected arc difference.
            Sigmaf = (DeltaNord + CostanteN) ^ 3 / (6 * Ro2 * Ni1)
            ' Rectifying latitude of the footpoint from the origin arc plus the corrected offset;
            ' the steps from here match the plain inverse.
            Mi1 = (Mi + DeltaNord + Sigmaf) / s9806.D
            E = s9806.E1
            E3 = E * E * E
            E4 = E * E * E * E

            Fi1_i = Mi1 + (3 * E / 2 - 27 * E3 / 32) * Sin(2 * Mi1) + (21 * E * E / 16 - 55 * E4 / 32) * Sin(4 * Mi1) + 151 * E3 / 96 * Sin(6 * Mi1) + 1097 * E4 / 512 * Sin(8 * Mi1)

            Dim tan2 As Double = Tan(Fi1_i) * Tan(Fi1_i)
            Dim W As Double = ecc2 * Sin(Fi1_i) * Sin(Fi1_i)
            Ni1 = Asse / Sqrt(1 - W)
            Ro1 = Asse * (1 - ecc2) / (1 - W) ^ (3 / 2)
            A = (Est - E0) / Ni1
            'equation 70 page 12-5
            F = Fi1_i - Ni1 * Tan(Fi1_i) / Ro1 * (A * A / 2 - (1 + 3 * tan2) * A * A * A * A / 24)
            L = L0 + (A - tan2 * A * A * A / 3 + (1 + 3 * tan2) * tan2 * A * A * A * A * A / 15) / Cos(Fi1_i)

            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function


    ''' <summary>
    ''' Constants for transverse Mercator by the n-series. It produces the third flattening n, the
    ''' rectifying radius B, the forward coefficients h1–h4 and the scaled arc S0 to F0. k0 enters
    ''' only in the conversions.
    ''' </summary>
    Public Shared Function GetTransverser_Mercator(ByVal AsseA As Double, _
                                                   ByVal Flat As Double, _
                                                   ByVal F0 As Double, _
                                                   ByVal k0 As Double, _
                                                   ByRef AsseB As Double, _
                                                   ByRef Ecc As Double, _
                                                   ByRef Structure9807 As Transverser_Mercator) As Boolean
        Try
            Dim ecc2, Kartt, Ht, Hb, K, ChiA As Double
            Dim Data9807 As New Transverser_Mercator

            AsseB = AsseA * (Flat - 1) / Flat
            ecc2 = 1 - AsseB * AsseB / (AsseA * AsseA)
            Ecc = Math.Sqrt(ecc2)


            ' n = (a − b)/(a + b). Kartt, K and ChiA first hold n², n³ and n⁴, and the F0 branch
            ' later reuses them for other values.
            Ht = (AsseA - AsseB) / (AsseA + AsseB)
            Kartt = Ht * Ht
            K = Ht * Ht * Ht
            ChiA = Ht * Ht * Ht * Ht
            Data9807.n = Ht

            ' B = a/(1 + n)·(1 + n²/4 + n⁴/64).
            Data9807.B = AsseA / (1 + Ht) * (1 + Kartt / 4 + ChiA / 64)
            ' Fractions such as 2/3 and 5/16 are Double divisions under VB's / operator, not
            ' integer ones.
            Data9807.h1 = Ht / 2 - 2 / 3 * Kartt + 5 / 16 * K + 41 / 180 * ChiA
            Data9807.h2 = 13 / 48 * Kartt - 3 / 5 * K + 557 / 1440 * ChiA
            Data9807.h3 = 61 / 240 * K - 103 / 140 * ChiA
            Data9807.h4 = 49651 / 161280 * ChiA
            If F0 = 0 Then
                Data9807.S0 = 0
            Else
                Hb = Tan(F0)
                ' asinh(tan F0) written with Log, the isometric latitude on a sphere.
                Kartt = Log(Hb + (Sqrt(Hb * Hb + 1)))
                Hb = Ecc * Sin(F0)
                ' (1/x + 1)/(1/x − 1) equals (1 + x)/(1 − x), so this is atanh(e·sin F0); it needs
                ' x ≠ 0, hence the guard above.
                K = Log((1 / Hb + 1) / (1 / Hb - 1)) / 2
                ' Conformal isometric latitude Q = asinh(tan φ) − e·atanh(e·sin φ).
                Dim Chi = Kartt - Ecc * K
                ' E is Math.E through Imports System.Math; this line builds sinh Q.
                ChiA = (E ^ Chi - E ^ (-Chi)) / 2
                Dim ChiT = Atan(ChiA)
                ' Asin(Sin(x)) returns x for |x| ≤ π/2, which always holds for an arctangent
                ' result.
                Dim U0 = Asin(Sin(ChiT))
                Dim Sigmau39au41 = Data9807.h1 * Sin(2 * U0)
                Dim Sigmau39au42 = Data9807.h2 * Sin(4 * U0)
                Dim Sigmau39au43 = Data9807.h3 * Sin(6 * U0)
                Dim Sigmau39au44 = Data9807.h4 * Sin(8 * U0)
                ' Rectifying angle at the origin; S0 = B times it is the meridian distance from
                ' the equator to F0.
                Dim SigmaU39 = U0 + Sigmau39au41 + Sigmau39au42 + Sigmau39au43 + Sigmau39au44
                Data9807.S0 = Data9807.B * SigmaU39
            End If


            Structure9807.n = Data9807.n
            Structure9807.B = Data9807.B
            Structure9807.h1 = Data9807.h1
            Structure9807.h2 = Data9807.h2
            Structure9807.h3 = Data9807.h3
            Structure9807.h4 = Data9807.h4
            Structure9807.S0 = Data9807.S0

            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function
    ''' <summary>
    ''' Forward transverse Mercator by the n-series. Geodetic latitude becomes conformal latitude,
    ''' then transverse sphere coordinates, and the h-series lifts those to the ellipsoid.
    ''' </summary>
    Public Shared Function Transverser_Mercator_From_Geographic_To_Cartesian(ByVal AsseA As Double, _
                                                           ByVal Ecc As Double, _
                                                           ByVal L0 As Double, _
                                                           ByVal k0 As Double, _
                                                           ByVal E0 As Double, _
                                                           ByVal N0 As Double, _
                                                           ByVal F As Double, _
                                                           ByVal L As Double, _
                                                           ByRef Nord As Double, _
                                                           ByRef Est As Double, ByVal s9807 As Transverser_Mercator) As Boolean


        Try
            Dim tau, U, csiT, Deltacsi As Double
            Dim K, senh8, Eta, csiA As Double
            Dim cosh8 As Double

            ' BRect is s9807.B, the rectifying radius.
            Dim BRect As Double = s9807.B
            Dim Sigmaa1 As Double
            Dim Sigmaa2 As Double
            Dim Sigmaa3 As Double
            Dim Sigmaa4 As Double
            Dim SigmaSigma As Double
            Dim h1 = s9807.h1
            Dim h2 = s9807.h2
            Dim h3 = s9807.h3
            Dim h4 = s9807.h4
            Dim senh2 As Double
            Dim senh4 As Double
            Dim senh6 As Double
            Dim cosh1 As Double
            Dim cosh2 As Double
            Dim cosh4 As Double
            Dim cosh6 As Double
            Dim Sigmaa5 As Double
            Dim Sigmaa6 As Double
            Dim Sigmaa7 As Double
            Dim Sigmaa8 As Double

            Dim X1 As Double = s9807.S0
            '1Diretta proiezione ellissoide-> piano   (equazioni 8-3a page 8-2a)
            'equazione #33 page 8-2a
            Dim csilat As Double = Tan(F)
            ' asinh(tan F) written through Log.
            tau = Log(csilat + (Sqrt(csilat * csilat + 1)))
            'equazione #34 page 8-2a
            csilat = Ecc * Sin(F)
            ' Log((1 + x)/(1 - x))/2 equals atanh(x) for |x| < 1, x = 0 included.
            U = Log((1 + csilat) / (1 - csilat)) / 2
            'equ 8-3c
            csiT = tau - Ecc * U
            'equation #37 page 8-2a
            senh8 = (E ^ csiT - E ^ (-csiT)) / 2
            ' Conformal latitude β = atan(sinh Q).
            K = Atan(senh8)
            'equation #9-3. page 9-3.
            If L - L0 = 0 Then L0 = L0 + PI / 180 / 10000000000.0
            ' cos β·sin Δλ, whose atanh is the transverse coordinate η′.
            Deltacsi = Cos(K) * Sin(L - L0)

            'equation (9-5b) page 9-3
            csilat = Deltacsi
            'FUNZIONI IPERBOLICHE SOSTITUITE CON
            'LA FUNZIONE ATANH=(LOG((1+x)/(1-x)))/(2)
            Eta = Log((1 + csilat) / (1 - csilat)) / 2
            ' Eta is atanh(Deltacsi) through the same form. The cosh and sinh terms are built
            ' from powers of Math.E.
            cosh1 = (E ^ Eta + E ^ (-Eta)) / 2
            'FUNZIONI IPERBOLICHE DEL 2 ORDINE
            cosh2 = (E ^ (2 * Eta) + E ^ (-(2 * Eta))) / 2
            'FUNZIONI IPERBOLICHE DEL 4 ORDINE
            cosh4 = (E ^ (4 * Eta) + E ^ (-(4 * Eta))) / 2
            'FUNZIONI IPERBOLICHE DEL 6 ORDINE
            cosh6 = (E ^ (6 * Eta) + E ^ (-(6 * Eta))) / 2
            'FUNZIONI IPERBOLICHE DEL 8 ORDINE
            cosh8 = (E ^ (8 * Eta) + E ^ (-(8 * Eta))) / 2

            ' ξ′ = asin(sin β·cosh η′), equivalent to atan(tan β/cos Δλ).
            U = Asin(Sin(K) * cosh1)

            ' Each term adds h_k·sin(2kξ′)·cosh(2kη′) to ξ′.
            Sigmaa1 = h1 * Sin(2 * U) * cosh2
            Sigmaa2 = h2 * Sin(4 * U) * cosh4
            Sigmaa3 = h3 * Sin(6 * U) * cosh6
            Sigmaa4 = h4 * Sin(8 * U) * cosh8

            'equation #35 page 8-2a
            SigmaSigma = (U + Sigmaa1 + Sigmaa2 + Sigmaa3 + Sigmaa4)

            ' sinh counterparts for the η′ series, again built from Math.E powers.
            senh2 = (E ^ (2 * Eta) - E ^ (-(2 * Eta))) / 2
            senh4 = (E ^ (4 * Eta) - E ^ (-(4 * Eta))) / 2
            senh6 = (E ^ (6 * Eta) - E ^ (-(6 * Eta))) / 2
            senh8 = (E ^ (8 * Eta) - E ^ (-(8 * Eta))) / 2
            Sigmaa5 = h1 * Cos(2 * U) * senh2
            Sigmaa6 = h2 * Cos(4 * U) * senh4
            Sigmaa7 = h3 * Cos(6 * U) * senh6
            Sigmaa8 = h4 * Cos(8 * U) * senh8
            'equatio 36 page 8-2a
            csiA = (Eta + Sigmaa5 + Sigmaa6 + Sigmaa7 + Sigmaa8)

            ' Easting is k0·B·η. Northing subtracts S0, so F = F0 on the central meridian maps to
            ' N0.
            Est = (E0 + k0 * BRect * csiA)
            Nord = (N0 + k0 * (BRect * SigmaSigma - X1))

            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function
    ''' <summary>
    ''' Inverse transverse Mercator. It normalises the grid offsets by B·k0, removes the inverse
    ''' h-series, returns from the transverse sphere to conformal latitude, and iterates to geodetic
    ''' latitude.
    ''' </summary>
    Public Shared Function Transverser_Mercator_From_Cartesian_To_Geographic(ByVal AsseA As Double, _
                                                           ByVal Ecc As Double, ByVal L0 As Double, _
                                                           ByVal k0 As Double, _
                                                           ByVal E0 As Double, _
                                                           ByVal N0 As Double, _
                                                           ByVal Nord As Double, _
                                                           ByVal Est As Double, _
                                                           ByRef F As Double, _
                                                           ByRef L As Double, ByVal s9807 As Transverser_Mercator) As Boolean


        Try
            Dim CSIi1_i, csi1, csig, CSIiS, Beta, Qp, Q0, Qs, tanBeta, tanhQ, atanhQ, eQ, sinhQ, tanhEta, coshS As Double
            Dim cosh2csiX, cosh4csiX, cosh6csiX, cosh8csiX As Double
            Dim sh2csiX, sh4csiX, sh6csiX, sh8csiX As Double
            Dim Sigma1, Sigma2, Sigma3, Sigma4, Sigma5, Sigma6, Sigma7, Sigma8 As Double
            Dim ii As Integer

            Dim n As Double = s9807.n
            Dim nquadro As Double = n * n
            Dim ncubo As Double = n * n * n
            Dim nquarta As Double = n * n * n * n
            Dim B As Double = s9807.B
            Dim h1 As Double = s9807.h1
            Dim h2 As Double = s9807.h2
            Dim h3 As Double = s9807.h3
            Dim h4 As Double = s9807.h4
            Dim S0 As Double = s9807.S0

            CSIi1_i = (Est - E0) / (B * k0)
            ' Adds back k0·S0, so csi1 is measured from the equator.
            csi1 = (Nord - N0 + k0 * S0) / (B * k0)

            ' The inverse needs different coefficients from the forward ones in s9807, so h1–h4
            ' are recomputed here from n and the structure values are replaced.
            h1 = n / 2 - 2 / 3 * nquadro + 37 / 96 * ncubo - 1 / 360 * nquarta
            h2 = 1 / 48 * nquadro + 1 / 15 * ncubo - 437 / 1440 * nquarta
            h3 = 17 / 480 * ncubo - 37 / 840 * nquarta
            h4 = 4397 / 161280 * nquarta

            cosh2csiX = (E ^ (2 * CSIi1_i) + E ^ (-2 * CSIi1_i)) / 2
            cosh4csiX = (E ^ (4 * CSIi1_i) + E ^ (-4 * CSIi1_i)) / 2
            cosh6csiX = (E ^ (6 * CSIi1_i) + E ^ (-6 * CSIi1_i)) / 2
            cosh8csiX = (E ^ (8 * CSIi1_i) + E ^ (-8 * CSIi1_i)) / 2

            Sigma1 = h1 * Sin(2 * csi1) * cosh2csiX
            Sigma2 = h2 * Sin(4 * csi1) * cosh4csiX
            Sigma3 = h3 * Sin(6 * csi1) * cosh6csiX
            Sigma4 = h4 * Sin(8 * csi1) * cosh8csiX
            ' ξ′ = ξ − Σ h_k·sin(2kξ)·cosh(2kη).
            csig = csi1 - (Sigma1 + Sigma2 + Sigma3 + Sigma4)

            sh2csiX = (E ^ (2 * CSIi1_i) - E ^ (-2 * CSIi1_i)) / 2
            sh4csiX = (E ^ (4 * CSIi1_i) - E ^ (-4 * CSIi1_i)) / 2
            sh6csiX = (E ^ (6 * CSIi1_i) - E ^ (-6 * CSIi1_i)) / 2
            sh8csiX = (E ^ (8 * CSIi1_i) - E ^ (-8 * CSIi1_i)) / 2

            Sigma5 = h1 * Cos(2 * csi1) * sh2csiX
            Sigma6 = h2 * Cos(4 * csi1) * sh4csiX
            Sigma7 = h3 * Cos(6 * csi1) * sh6csiX
            Sigma8 = h4 * Cos(8 * csi1) * sh8csiX
            CSIiS = CSIi1_i - (Sigma5 + Sigma6 + Sigma7 + Sigma8)

            coshS = (E ^ CSIiS + E ^ (-CSIiS)) / 2
            ' Conformal latitude β from the transverse coordinates: sin β = sin ξ′/cosh η′.
            Beta = Asin(Sin(csig) / coshS)

            tanBeta = Tan(Beta)
            ' Q′ = asinh(tan β), the conformal isometric latitude.
            Qp = Log(tanBeta + Sqrt(tanBeta * tanBeta + 1))
            Q0 = Qp
            Qs = Q0
            ' Four fixed-point passes of Q = Q′ + e·atanh(e·tanh Q), with no tolerance test.
            For ii = 1 To 4
                tanhQ = (E ^ Qs - E ^ (-Qs)) / (E ^ Qs + E ^ (-Qs))
                tanBeta = Ecc * tanhQ
                atanhQ = Log((1 + tanBeta) / (1 - tanBeta)) / 2
                eQ = Ecc * atanhQ
                Qs = Q0 + eQ
            Next
            ' Geodetic latitude follows as atan(sinh Q) on the next line.
            sinhQ = (E ^ Qs - E ^ (-Qs)) / 2
            'latitude
            F = Atan(sinhQ)
            ' tanh η′ for the longitude offset asin(tanh η′/cos β).
            tanhEta = (E ^ CSIiS - E ^ (-CSIiS)) / (E ^ CSIiS + E ^ (-CSIiS))
            'longitude
            L = L0 + Asin(tanhEta / Cos(Beta))

            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function
    ''' <summary>
    ''' Transverse Mercator on a south/west-positive grid. It runs the same steps as the east/north
    ''' forward; only the final signs differ.
    ''' </summary>
    Public Shared Function Transverser_MercatorSO_From_Geographic_To_Cartesian(ByVal AsseA As Double, _
                                                           ByVal Ecc As Double, _
                                                           ByVal L0 As Double, _
                                                           ByVal k0 As Double, _
                                                           ByVal E0 As Double, _
                                                           ByVal N0 As Double, _
                                                           ByVal F As Double, _
                                                           ByVal L As Double, _
                                                           ByRef Sud As Double, _
                                                           ByRef Ovest As Double, ByVal s9807 As Transverser_Mercator) As Boolean


        Try
            Dim tau, U, csiT, Deltacsi As Double
            Dim K, senh8, Eta, csiA As Double
            Dim cosh8 As Double

            Dim BRect As Double = s9807.B
            Dim Sigmaa1 As Double
            Dim Sigmaa2 As Double
            Dim Sigmaa3 As Double
            Dim Sigmaa4 As Double
            Dim SigmaSigma As Double
            Dim h1 = s9807.h1
            Dim h2 = s9807.h2
            Dim h3 = s9807.h3
            Dim h4 = s9807.h4
            Dim senh2 As Double
            Dim senh4 As Double
            Dim senh6 As Double
            Dim cosh1 As Double
            Dim cosh2 As Double
            Dim cosh4 As Double
            Dim cosh6 As Double
            Dim Sigmaa5 As Double
            Dim Sigmaa6 As Double
            Dim Sigmaa7 As Double
            Dim Sigmaa8 As Double

            Dim X1 As Double = s9807.S0


            '1Diretta proiezione ellissoide-> piano   (equazioni 8-3a page 8-2a)
            'equazione #33 page 8-2a
            Dim csilat As Double = Tan(F)
            tau = Log(csilat + (Sqrt(csilat * csilat + 1)))
            'equazione #34 page 8-2a
            csilat = Ecc * Sin(F)
            U = Log((1 + csilat) / (1 - csilat)) / 2
            'equ 8-3c
            csiT = tau - Ecc * U
            'equation #37 page 8-2a
            senh8 = (E ^ csiT - E ^ (-csiT)) / 2
            K = Atan(senh8)
            'equation #9-3. page 9-3.
            If L = L0 Then L = L + PI / 180 / 10000000000.0
            Deltacsi = Cos(K) * Sin(L - L0)

            'equation (9-5b) page 9-3
            csilat = Deltacsi
            'FUNZIONI IPERBOLICHE SOSTITUITE CON
            'LA FUNZIONE ATANH=(LOG((1+x)/(1-x)))/(2)
            Eta = Log((1 + csilat) / (1 - csilat)) / 2
            cosh1 = (E ^ Eta + E ^ (-Eta)) / 2
            'FUNZIONI IPERBOLICHE DEL 2 ORDINE
            cosh2 = (E ^ (2 * Eta) + E ^ (-(2 * Eta))) / 2
            'FUNZIONI IPERBOLICHE DEL 4 ORDINE
            cosh4 = (E ^ (4 * Eta) + E ^ (-(4 * Eta))) / 2
            'FUNZIONI IPERBOLICHE DEL 6 ORDINE
            cosh6 = (E ^ (6 * Eta) + E ^ (-(6 * Eta))) / 2
            'FUNZIONI IPERBOLICHE DEL 8 ORDINE
            cosh8 = (E ^ (8 * Eta) + E ^ (-(8 * Eta))) / 2

            U = Asin(Sin(K) * cosh1)

            Sigmaa1 = h1 * Sin(2 * U) * cosh2
            Sigmaa2 = h2 * Sin(4 * U) * cosh4
            Sigmaa3 = h3 * Sin(6 * U) * cosh6
            Sigmaa4 = h4 * Sin(8 * U) * cosh8

            'equation #35 page 8-2a
            SigmaSigma = (U + Sigmaa1 + Sigmaa2 + Sigmaa3 + Sigmaa4)

            senh2 = (E ^ (2 * Eta) - E ^ (-(2 * Eta))) / 2
            senh4 = (E ^ (4 * Eta) - E ^ (-(4 * Eta))) / 2
            senh6 = (E ^ (6 * Eta) - E ^ (-(6 * Eta))) / 2
            senh8 = (E ^ (8 * Eta) - E ^ (-(8 * Eta))) / 2
            Sigmaa5 = h1 * Cos(2 * U) * senh2
            Sigmaa6 = h2 * Cos(4 * U) * senh4
            Sigmaa7 = h3 * Cos(6 * U) * senh6
            Sigmaa8 = h4 * Cos(8 * U) * senh8
            'equatio 36 page 8-2a
            csiA = (Eta + Sigmaa5 + Sigmaa6 + Sigmaa7 + Sigmaa8)

            ' Westing and southing grow opposite to the easting and northing of the east/north form.
            Ovest = (E0 - k0 * BRect * csiA)
            Sud = (N0 - k0 * (BRect * SigmaSigma - X1))

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Inverse for the south/west grid. The parameters are named Nord and Est but take the southing
    ''' and westing from the south/west forward.
    ''' </summary>
    Public Shared Function Transverser_MercatorSO_From_Cartesian_To_Geographic(ByVal AsseA As Double, _
                                                           ByVal Ecc As Double, ByVal L0 As Double, _
                                                           ByVal k0 As Double, _
                                                           ByVal E0 As Double, _
                                                           ByVal N0 As Double, _
                                                           ByVal Nord As Double, _
                                                           ByVal Est As Double, _
                                                           ByRef F As Double, _
                                                           ByRef L As Double, ByVal s9807 As Transverser_Mercator) As Boolean


        Try
            Dim CSIi1_i, csi1, csig, CSIiS, Beta, Qp, Q0, Qs, tanBeta, atanhQ, eQ, sinhQ, tanhEta, coshS As Double
            ' Declared without a type, tanhQ is an Object, so arithmetic on it goes through late
            ' binding.
            Dim tanhQ
            Dim cosh2csiX, cosh4csiX, cosh6csiX, cosh8csiX As Double
            Dim sh2csiX, sh4csiX, sh6csiX, sh8csiX As Double
            Dim Sigma1, Sigma2, Sigma3, Sigma4, Sigma5, Sigma6, Sigma7, Sigma8 As Double
            Dim ii As Integer

            Dim n As Double = s9807.n
            Dim n2 As Double = n * n
            Dim n3 As Double = n * n * n
            Dim n4 As Double = n * n * n * n
            Dim B As Double = s9807.B
            Dim h1 As Double = s9807.h1
            Dim h2 As Double = s9807.h2
            Dim h3 As Double = s9807.h3
            Dim h4 As Double = s9807.h4
            Dim S0 As Double = s9807.S0

            ' E0 − Est and N0 − Nord flip westing and southing back into east/north-positive
            ' offsets, so the rest matches the east/north inverse.
            CSIi1_i = (E0 - Est) / (B * k0)
            csi1 = (N0 - Nord + k0 * S0) / (B * k0)

            ' Inverse coefficients recomputed from n, as in the east/north inverse.
            h1 = n / 2 - 2 / 3 * n2 + 37 / 96 * n3 - 1 / 360 * n4
            h2 = 1 / 48 * n2 + 1 / 15 * n3 - 437 / 1440 * n4
            h3 = 17 / 480 * n3 - 37 / 840 * n4
            h4 = 4397 / 161280 * n4

            cosh2csiX = (E ^ (2 * CSIi1_i) + E ^ (-2 * CSIi1_i)) / 2
            cosh4csiX = (E ^ (4 * CSIi1_i) + E ^ (-4 * CSIi1_i)) / 2
            cosh6csiX = (E ^ (6 * CSIi1_i) + E ^ (-6 * CSIi1_i)) / 2
            cosh8csiX = (E ^ (8 * CSIi1_i) + E ^ (-8 * CSIi1_i)) / 2

            Sigma1 = h1 * Sin(2 * csi1) * cosh2csiX
            Sigma2 = h2 * Sin(4 * csi1) * cosh4csiX
            Sigma3 = h3 * Sin(6 * csi1) * cosh6csiX
            Sigma4 = h4 * Sin(8 * csi1) * cosh8csiX
            csig = csi1 - (Sigma1 + Sigma2 + Sigma3 + Sigma4)

            sh2csiX = (E ^ (2 * CSIi1_i) - E ^ (-2 * CSIi1_i)) / 2
            sh4csiX = (E ^ (4 * CSIi1_i) - E ^ (-4 * CSIi1_i)) / 2
            sh6csiX = (E ^ (6 * CSIi1_i) - E ^ (-6 * CSIi1_i)) / 2
            sh8csiX = (E ^ (8 * CSIi1_i) - E ^ (-8 * CSIi1_i)) / 2

            Sigma5 = h1 * Cos(2 * csi1) * sh2csiX
            Sigma6 = h2 * Cos(4 * csi1) * sh4csiX
            Sigma7 = h3 * Cos(6 * csi1) * sh6csiX
            Sigma8 = h4 * Cos(8 * csi1) * sh8csiX
            CSIiS = CSIi1_i - (Sigma5 + Sigma6 + Sigma7 + Sigma8)

            coshS = (E ^ CSIiS + E ^ (-CSIiS)) / 2
            Beta = Asin(Sin(csig) / coshS)

            tanBeta = Tan(Beta)
            Qp = Log(tanBeta + Sqrt(tanBeta * tanBeta + 1))
            Q0 = Qp
            Qs = Q0
            For ii = 1 To 4
                tanhQ = (E ^ Qs - E ^ (-Qs)) / (E ^ Qs + E ^ (-Qs))
                tanBeta = Ecc * tanhQ
                atanhQ = Log((1 + tanBeta) / (1 - tanBeta)) / 2
                eQ = Ecc * atanhQ
                Qs = Q0 + eQ
            Next
            sinhQ = (E ^ Qs - E ^ (-Qs)) / 2
            'latitude
            F = Atan(sinhQ)
            ' tanhEta is computed here, but the longitude on the next line calls Math.Tanh on the
            ' same value.
            tanhEta = (E ^ CSIiS - E ^ (-CSIiS)) / (E ^ CSIiS + E ^ (-CSIiS))
            'longitude
            L = L0 + Asin(Tanh(CSIiS) / Cos(Beta))

            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function

    ''' <summary>
    ''' Constants for the Hotine oblique Mercator with centre F0, L0, initial-line azimuth Az and
    ''' scale k0. It produces B, A, D², the sign, H, g0, the longitude origin lb, and the
    ''' conformal-to-geodetic series C1–C4.
    ''' </summary>
    Public Shared Function GetHOblique_Mercator(ByVal AsseA As Double, _
                                                ByVal Flat As Double, _
                                                ByVal F0 As Double, _
                                                ByVal L0 As Double, _
                                                ByRef AsseB As Double, _
                                                ByRef Ecc As Double, _
                                                ByVal Az As Double, _
                                                ByVal k0 As Double, _
                                                ByRef Structure9815 As HObliqueMercator) As Boolean


        Try
            Dim ecc2, X, Bv, Avo, AlfaC, D2, Fv, Gv As Double
            Dim tanpignaf As Double
            Dim Segno As Integer
            Dim data9815 As New HObliqueMercator

            AsseB = AsseA * (Flat - 1) / Flat
            ecc2 = 1 - AsseB * AsseB / (AsseA * AsseA)
            Ecc = Math.Sqrt(ecc2)

            'Equation #84 page 15-8
            X = Cos(F0) ^ 4
            Dim SinF0 As Double = Sin(F0)
            ' B = √(1 + e² cos⁴ F0/(1 − e²)), the same exponent form as in Krovak.
            Bv = Sqrt(1 + ecc2 * X / (1 - ecc2))

            'Equation #85 page 15-8
            Avo = AsseA * Bv * k0 * Sqrt(1 - ecc2) / (1 - ecc2 * SinF0 * SinF0)

            'PUNTO 11.1.C MT31001P430 PAG 11-8
            'FORMULA #88 PAG 11-8
            tanpignaf = Tan(PI / 4 - F0 / 2) / ((1 - Ecc * SinF0) / (1 + Ecc * SinF0)) ^ (Ecc / 2)

            ' D = B√(1 − e²)/(cos F0·√(1 − e² sin² F0)).
            AlfaC = Bv * Sqrt(1 - ecc2) / (Cos(F0) * Sqrt(1 - ecc2 * SinF0 * SinF0))
            D2 = AlfaC * AlfaC
            ' When D < 1, D² is stored as 1, so the √(D² − 1) used later is 0 rather than NaN; D
            ' itself is not changed.
            If AlfaC < 1 Then D2 = 1
            data9815.D2 = D2

            Segno = 1
            ' The sign of F0 picks the root F = D ± √(D² − 1) and signs the centre offset in the
            ' conversions.
            If F0 < 0 Then Segno = -1
            data9815.segno = Segno

            Fv = AlfaC + Sqrt(D2 - 1) * Segno
            ' H = F·t0^B, where t0 is the isometric t of F0.
            data9815.H = Fv * tanpignaf ^ Bv
            Gv = (Fv - 1 / Fv) / 2
            ' g0 = asin(sin Az/D), the azimuth of the central line on the sphere.
            data9815.g0 = Asin(Sin(Az) / AlfaC)
            ' Exact test for Az = π/2. That case uses the closed form lb = L0 − (π/2)/B instead of
            ' asin(G·tan g0), since g0 reaches π/2 when D = 1.
            If Az <> PI / 2 Then
                data9815.lb = L0 - Asin(Gv * Tan(data9815.g0)) / Bv
            Else
                data9815.lb = L0 - PI / 2 / Bv
            End If

            data9815.A = Avo
            data9815.B = Bv

            Dim ecc4 As Double = ecc2 * ecc2
            Dim ecc6 As Double = ecc2 * ecc2 * ecc2
            Dim ecc8 As Double = ecc2 * ecc2 * ecc2 * ecc2

            ' Conformal-to-geodetic coefficients, identical to those used by the Mercator
            ' inverses.
            data9815.C1 = ecc2 / 2 + 5 * ecc4 / 24 + ecc6 / 12 + 13 * ecc8 / 360
            data9815.C2 = 7 * ecc4 / 48 + 29 * ecc6 / 240 + 811 * ecc8 / 11520
            data9815.C3 = 7 * ecc6 / 120 + 81 * ecc8 / 1120
            data9815.C4 = 4279 * ecc8 / 161280

            Structure9815.A = data9815.A
            Structure9815.B = data9815.B

            Structure9815.D2 = data9815.D2

            Structure9815.H = data9815.H
            Structure9815.g0 = data9815.g0
            Structure9815.lb = data9815.lb
            Structure9815.segno = data9815.segno

            Structure9815.C1 = data9815.C1
            Structure9815.C2 = data9815.C2
            Structure9815.C3 = data9815.C3
            Structure9815.C4 = data9815.C4

            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function
    ''' <summary>
    ''' Forward Hotine oblique Mercator with u measured from the projection centre. ARS rotates the
    ''' (v, u) axes onto the grid, and Az chooses how the centre offset uc is formed.
    ''' </summary>
    Public Shared Function HOblique_MercatorVB_From_Geographic_To_Cartesian(ByVal AsseA As Double, _
                                                        ByVal Ecc As Double, _
                                                        ByVal L0 As Double, _
                                                        ByVal Az As Double, _
                                                        ByVal ARS As Double, _
                                                        ByVal E0 As Double, _
                                                        ByVal N0 As Double, _
                                                        ByVal Fl As Double, _
                                                        ByVal Ll As Double, _
                                                        ByRef Nord As Double, _
                                                        ByRef Est As Double, ByVal s9815 As HObliqueMercator) As Boolean
        Try
            Dim Bv As Double = s9815.B
            Dim Avo As Double = s9815.A
            Dim D2 As Double = s9815.D2
            Dim Segno As Integer = s9815.segno
            Dim H As Double = s9815.H
            Dim g0 As Double = s9815.g0
            Dim lb As Double = s9815.lb
            Dim Tq, Qv, Sv, Tv, SinV, Uv, uc, uu, vv, g1, g2 As Double

            'PUNTO 11.1.C MT31001P430 PAG 11-8
            'FORMULA #88 PAG 11-8
            Tq = Tan(PI / 4 - Fl / 2) / ((1 - Ecc * Sin(Fl)) / (1 + Ecc * Sin(Fl))) ^ (Ecc / 2)
            ' Q = H/t^B; S and T below are (Q − 1/Q)/2 and (Q + 1/Q)/2.
            Qv = H / Tq ^ Bv
            Sv = (Qv - 1 / Qv) / 2
            Tv = (Qv + 1 / Qv) / 2
            SinV = Sin(Bv * (Ll - lb))
            ' U is the sine of the latitude in the oblique system, combining the longitude term
            ' and S, rotated by g0.
            Uv = (-SinV * Cos(g0) + Sv * Sin(g0)) / Tv

            ' Exact test for Az = π/2. That branch uses uc = A(L0 − lb), since the general form
            ' divides by cos Az.
            If Az = PI / 2 Then
                uc = Avo * (L0 - lb)
                ' A point on the centre meridian is given u = 0 directly.
                If Ll = L0 Then
                    uu = 0
                Else
                    Dim Nsegno As Integer = 1
                    ' Nsegno reverses the uc term for points east of L0 in this branch.
                    If L0 - Ll < 0 Then Nsegno = -1
                    g1 = Sv * Cos(g0)
                    g2 = SinV * Sin(g0)
                    ' Distance along the initial line, minus |uc| signed by hemisphere.
                    uu = Avo * Atan((g1 + g2) / Cos(Bv * (Ll - lb))) / Bv - Abs(uc) * Segno * Nsegno
                End If
            Else
                uc = Segno * Avo / Bv * Atan(Sqrt(D2 - 1) / Cos(Az))
                g1 = Sv * Cos(g0)
                g2 = SinV * Sin(g0)
                uu = Avo * Atan((g1 + g2) / Cos(Bv * (Ll - lb))) / Bv - Abs(uc) * Segno
            End If

            ' v = A·ln((1 − U)/(1 + U))/(2B); U = 0 gives v = 0 on the initial line.
            vv = Avo * Log((1 - Uv) / (1 + Uv)) / (2 * Bv)

            ' Rotation by ARS. With ARS = 0, Est = E0 + v and Nord = N0 + u.
            Est = vv * Cos(ARS) + uu * Sin(ARS) + E0
            Nord = uu * Cos(ARS) - vv * Sin(ARS) + N0

            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function
    ''' <summary>
    ''' Inverse Hotine with u measured from the centre. It rotates the grid offsets back to (v, u),
    ''' restores uc, inverts to conformal latitude, and applies the C1–C4 series.
    ''' </summary>
    Public Shared Function HOblique_MercatorVB_From_Cartesian_To_Geographic(ByVal AsseA As Double, _
                                                              ByVal Ecc As Double, _
                                                              ByVal L0 As Double, _
                                                              ByVal Az As Double, _
                                                              ByVal ARS As Double, _
                                                              ByVal E0 As Double, _
                                                              ByVal N0 As Double, _
                                                              ByVal Nord As Double, _
                                                              ByVal Est As Double, _
                                                              ByRef Fl As Double, _
                                                              ByRef Ll As Double, ByVal s9815 As HObliqueMercator) As Boolean

        Try
            Dim Bv As Double = s9815.B
            Dim Avo As Double = s9815.A
            Dim chi As Double
            Dim D2 As Double = s9815.D2
            Dim Segno As Integer = s9815.segno
            Dim H As Double = s9815.H
            Dim g0 As Double = s9815.g0
            Dim lb As Double = s9815.lb
            Dim Qv, Sv, Tv, SinV, Uv, Tt, uc, uu As Double

            ' Reverses the ARS rotation of the forward function.
            Dim vv As Double = (Est - E0) * Cos(ARS) - (Nord - N0) * Sin(ARS)
            If Az = PI / 2 Then
                uc = Avo * (L0 - lb)
            Else
                uc = Segno * Avo / Bv * Atan(Sqrt(D2 - 1) / Cos(Az))
            End If
            ' Adds |uc| with the hemisphere sign, reversing the centre shift applied in the
            ' forward function.
            uu = (Nord - N0) * Cos(ARS) + (Est - E0) * Sin(ARS) + Abs(uc) * Segno

            ' Q = e^(−Bv/A), with E being Math.E.
            Qv = E ^ (-Bv * vv / Avo)
            Sv = (Qv - 1 / Qv) / 2
            Tv = (Qv + 1 / Qv) / 2
            SinV = Sin(Bv * uu / Avo)
            Uv = (SinV * Cos(g0) + Sv * Sin(g0)) / Tv
            ' t from U through H, then χ = π/2 − 2·atan t, as in the other conformal inverses.
            Tt = (H / Sqrt((1 + Uv) / (1 - Uv))) ^ (1 / Bv)
            chi = PI / 2 - 2 * Atan(Tt)

            Fl = chi + Sin(2 * chi) * s9815.C1 + Sin(4 * chi) * s9815.C2 + Sin(6 * chi) * s9815.C3 + Sin(8 * chi) * s9815.C4
            ' Atan2 keeps the quadrant of the longitude offset from lb.
            Ll = lb - Atan2(Sv * Cos(g0) - SinV * Sin(g0), Cos(Bv * uu / Avo)) / Bv

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Hotine variant with u measured from where the initial line crosses the oblique equator: no
    ''' uc shift and no Az branch.
    ''' </summary>
    Public Shared Function HOblique_MercatorVA_From_Geographic_To_Cartesian(ByVal AsseA As Double, _
                                                        ByVal Ecc As Double, _
                                                        ByVal L0 As Double, _
                                                        ByVal Az As Double, _
                                                        ByVal ARS As Double, _
                                                        ByVal E0 As Double, _
                                                        ByVal N0 As Double, _
                                                        ByVal Fl As Double, _
                                                        ByVal Ll As Double, _
                                                        ByRef Nord As Double, _
                                                        ByRef Est As Double, ByVal s9815 As HObliqueMercator) As Boolean
        Try
            Dim Bv As Double = s9815.B
            Dim Avo As Double = s9815.A
            Dim D2 As Double = s9815.D2
            Dim Segno As Integer = s9815.segno
            Dim H As Double = s9815.H
            Dim g0 As Double = s9815.g0
            Dim lb As Double = s9815.lb
            Dim Tq, Qv, Sv, Tv, SinV, Uv, uu, g1, g2 As Double

            'FORMULA #88 PAG 11-8
            Tq = Tan(PI / 4 - Fl / 2) / ((1 - Ecc * Sin(Fl)) / (1 + Ecc * Sin(Fl))) ^ (Ecc / 2)
            Qv = H / Tq ^ Bv
            Sv = (Qv - 1 / Qv) / 2
            Tv = (Qv + 1 / Qv) / 2
            SinV = Sin(Bv * (Ll - lb))
            Uv = (-SinV * Cos(g0) + Sv * Sin(g0)) / Tv

            Dim vv As Double = Avo * Log((1 - Uv) / (1 + Uv)) / (2 * Bv)
            g1 = Sv * Cos(g0)
            g2 = SinV * Sin(g0)
            ' Atan2 instead of a plain arctangent keeps u in its quadrant for points far along the
            ' line.
            uu = Avo * Atan2(g1 + g2, Cos(Bv * (Ll - lb))) / Bv

            Est = vv * Cos(ARS) + uu * Sin(ARS) + E0
            Nord = uu * Cos(ARS) - vv * Sin(ARS) + N0

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Inverse for the variant without the centre shift; it matches the centre-based inverse except
    ''' for the missing uc term.
    ''' </summary>
    Public Shared Function HOblique_MercatorVA_From_Cartesian_To_Geographic(ByVal AsseA As Double, _
                                                              ByVal Ecc As Double, _
                                                              ByVal L0 As Double, _
                                                              ByVal Az As Double, _
                                                              ByVal ARS As Double, _
                                                              ByVal E0 As Double, _
                                                              ByVal N0 As Double, _
                                                              ByVal Nord As Double, _
                                                              ByVal Est As Double, _
                                                              ByRef Fl As Double, _
                                                              ByRef Ll As Double, ByVal s9815 As HObliqueMercator) As Boolean

        Try
            Dim Bv As Double = s9815.B
            Dim Avo As Double = s9815.A
            Dim chi As Double
            Dim D2 As Double = s9815.D2
            Dim Segno As Integer = s9815.segno
            Dim H As Double = s9815.H
            Dim g0 As Double = s9815.g0
            Dim lb As Double = s9815.lb
            Dim Qv, Sv, Tv, SinV, Uv, Tt, uu As Double

            Dim vv As Double = (Est - E0) * Cos(ARS) - (Nord - N0) * Sin(ARS)
            ' Without uc, u comes straight from the inverse rotation.
            uu = (Nord - N0) * Cos(ARS) + (Est - E0) * Sin(ARS)

            Qv = E ^ (-Bv * vv / Avo)
            Sv = (Qv - 1 / Qv) / 2
            Tv = (Qv + 1 / Qv) / 2
            SinV = Sin(Bv * uu / Avo)
            Uv = (SinV * Cos(g0) + Sv * Sin(g0)) / Tv
            Tt = (H / Sqrt((1 + Uv) / (1 - Uv))) ^ (1 / Bv)
            chi = PI / 2 - 2 * Atan(Tt)

            Fl = chi + Sin(2 * chi) * s9815.C1 + Sin(4 * chi) * s9815.C2 + Sin(6 * chi) * s9815.C3 + Sin(8 * chi) * s9815.C4
            Ll = lb - Atan2(Sv * Cos(g0) - SinV * Sin(g0), Cos(Bv * uu / Avo)) / Bv

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Constants for the oblique Mercator whose inverse is solved in complex numbers. It produces
    ''' the ellipsoid-to-sphere exponent B, the sphere latitude Fs of the centre, the sphere radius
    ''' R (with k0), and the shift C.
    ''' </summary>
    Public Shared Function GetLOblique_Mercator(ByVal AsseA As Double, ByVal Flat As Double, ByVal F0 As Double, ByVal L0 As Double, ByRef AsseB As Double, ByRef Ecc As Double, ByVal Az As Double, ByVal k0 As Double, ByRef Structure9813 As LObliqueMercator) As Boolean
        Try
            Dim ecc2 As Double
            Dim coscof0 As Double
            Dim CosCOF04 As Double
            Dim Data9813 As New LObliqueMercator

            AsseB = AsseA * (Flat - 1) / Flat
            ecc2 = 1 - AsseB * AsseB / (AsseA * AsseA)
            Ecc = Math.Sqrt(ecc2)

            coscof0 = Math.Cos(F0)
            CosCOF04 = coscof0 * coscof0 * coscof0 * coscof0

            ' Same exponent form B as in the Krovak and Hotine set-ups.
            Data9813.B = Sqrt(1 + (ecc2 * CosCOF04 / (1 - ecc2)))
            Data9813.Fs = Math.Asin(Math.Sin(F0) / Data9813.B)
            Data9813.R = AsseA * k0 * (Math.Sqrt(1 - ecc2) / (1 - ecc2 * Math.Sin(F0) * Math.Sin(F0)))

            Dim SinstCOF0 As Double = Ecc * Math.Sin(F0)
            ' C makes C + B·ψ(F0) equal the sphere isometric latitude of Fs, so F0 maps exactly to
            ' Fs in the forward function.
            Data9813.C = Log(Tan(PI / 4 + Data9813.Fs / 2)) - (Data9813.B * Log(Tan(PI / 4 + F0 / 2) * ((1 - SinstCOF0) / (1 + SinstCOF0)) ^ (Ecc / 2)))
            Structure9813.B = Data9813.B
            Structure9813.Fs = Data9813.Fs
            Structure9813.R = Data9813.R
            Structure9813.C = Data9813.C

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Forward: ellipsoid to sphere, a rotation putting the centre on the sphere's equator,
    ''' Mercator in the rotated system, then a cubic complex correction depending on Az.
    ''' </summary>
    Public Shared Function LOblique_MercatorVB_From_Geographic_To_Cartesian(ByVal AsseA As Double, _
                                               ByVal Ecc As Double, _
                                               ByVal L0 As Double, _
                                               ByVal Az As Double, _
                                               ByVal E0 As Double, _
                                               ByVal N0 As Double, _
                                               ByVal F As Double, _
                                               ByVal L As Double, _
                                               ByRef Nord As Double, _
                                               ByRef Est As Double, ByVal s9813 As LObliqueMercator) As Boolean

        Try
            Dim SinstCOF, H, G As Double
            Dim H1 As Double
            Dim Eps As Double
            Dim G1 As Double
            Dim A As Double
            Dim X As Double
            Dim Y As Double
            Dim k As Double
            Dim b As Double
            Dim U As Double
            Dim V As Double
            Dim A0 As Double
            Dim A0bis As Double

            Dim lambdas As Double = (s9813.B * (L - L0))
            SinstCOF = Ecc * Math.Sin(F)
            ' Isometric latitude on the sphere, shifted by C.
            H = s9813.C + s9813.B * Math.Log(Math.Tan(Math.PI / 4 + F / 2) * ((1 - SinstCOF) / (1 + SinstCOF)) ^ (Ecc / 2))
            ' Sphere latitude G from its isometric value: 2·atan(e^H) − π/2.
            G = 2 * Math.Atan(Math.E ^ H) - Math.PI / 2

            ' A, b and k are the rotated Cartesian components of the unit-sphere point about the
            ' centre latitude Fs.
            A = Math.Cos(G) * Math.Cos(lambdas) * Math.Cos(s9813.Fs) + Math.Sin(G) * Math.Sin(s9813.Fs)
            b = Math.Cos(G) * Math.Cos(lambdas) * Math.Sin(s9813.Fs) - Math.Sin(G) * Math.Cos(s9813.Fs)
            k = Math.Cos(G) * Math.Sin(lambdas)
            H1 = Math.Sqrt(A * A + b * b)
            ' H1 = 0 means the point sits on the pole of the rotated system, where the arctangents
            ' would be 0/0, so the angles are set directly.
            If H1 <> 0 Then
                ' The half-angle form 2·atan(b/(A + H1)) gives the full-range angle without a
                ' quadrant test.
                Eps = 2 * Math.Atan(b / (A + H1))
                G1 = Math.Atan(k / H1)
            Else
                Eps = 0
                G1 = k * Math.PI / 2 * Math.Sign(k)
            End If

            V = -Eps
            ' Mercator isometric value on the rotated sphere: ln tan(π/4 + G1/2).
            U = Math.Log(Math.Tan(Math.PI / 4 + G1 / 2))
            ' A0 = (1 − cos 2Az)/12 = sin²Az/6 and A0bis = sin 2Az/12 form the complex coefficient
            ' D used here and in the inverse.
            A0 = (1 - Math.Cos(2 * Az)) / 12
            A0bis = Math.Sin(2 * Az) / 12

            ' X + iY = Z + D·Z³, with Z = V + iU and D = A0 + i·A0bis, expanded into real and
            ' imaginary parts.
            X = V + A0 * V * V * V - 3 * A0 * V * U * U + A0bis * U * U * U - 3 * V * V * U * A0bis
            Y = U + 3 * V * V * U * A0 - A0 * U * U * U + V * V * V * A0bis - _
                3 * V * A0bis * U * U
            ' Easting takes R times the imaginary part and northing R times the real part.
            Est = E0 + s9813.R * Y
            Nord = N0 + s9813.R * X

            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function
    ''' <summary>
    ''' Inverse: solves W + D·W³ = Z for complex W by Newton iteration, undoes the sphere rotation,
    ''' then iterates to ellipsoid latitude.
    ''' </summary>
    Public Shared Function LOblique_MercatorVB_From_Cartesian_To_Geographic(ByVal AsseA As Double, _
                                                 ByVal Ecc As Double, _
                                                 ByVal L0 As Double, _
                                                 ByVal Az As Double, _
                                                 ByVal E0 As Double, _
                                                 ByVal N0 As Double, _
                                                 ByVal Nord As Double, _
                                                 ByVal Est As Double, _
                                                 ByRef F As Double, _
                                                 ByRef L As Double, ByVal s9813 As LObliqueMercator) As Boolean


        Try
            Dim L1, L2 As Double
            Dim U, V, X, Y, YY, HZ, HV1, HV2, HV, HV21 As Double
            Dim G, A, B As Double
            Dim A0 As Double = (1 - Cos(2 * Az)) / 12
            Dim A0bis As Double = Sin(2 * Az) / 12
            Dim I1As As Double
            Dim Xt, Yt, Xtq As Complex
            Dim FlagT As Boolean
            Dim i As Integer
            Dim thetaC As Double
            Dim theta0 As Double

            U = (Est - E0)
            V = (Nord - N0)

            Y = U / s9813.R
            X = V / s9813.R

            Yt = New Complex
            ' Z = X + iY, with X from the northing and Y from the easting, mirroring the forward X
            ' + iY.
            Yt.Reale = X
            Yt.Immag = Y

            Xt = New Complex
            Xtq = New Complex

            ' These calls build Z², then Z³, then D·Z³, and finally Z + D·Z³ in Xt.
            ProdottoComplex(Yt, Yt, Xtq)
            Xt = Xtq
            ProdottoComplex(Yt, Xt, Xtq)
            Yt = Xtq
            Xt.Reale = A0
            Xt.Immag = A0bis
            ProdottoComplex(Yt, Xt, Xtq)

            Yt.Reale = X
            Yt.Immag = Y

            Xt = Xtq
            SommaComplex(Yt, Xt, Xtq)
            Xt = Xtq

            ' The starting value is Z / (Z + D·Z³). DivideComplex takes Yt as the numerator and
            ' Xt as the divisor.
            DivideComplex(Yt, Xt, Xtq)

            ' YY and HZ copy the parts of the starting W; the loop below works on B1.
            YY = Xtq.Reale
            HZ = Xtq.Immag

            Dim Xt2 As New Complex
            ' Xt2 keeps Z as the right-hand side for every round.
            Xt2 = Yt

            Dim D As New Complex
            D.Reale = A0
            D.Immag = A0bis

            Dim B1 As New Complex
            B1 = Xtq

            Dim Xq As New Complex
            Dim Xqt As New Complex

            ' Newton step on W + D·W³ − Z = 0, written as W ← (Z + 2D·W³)/(1 + 3D·W²), for at most
            ' ten rounds.
            For i = 1 To 10

                'Cicli sulle correzioni per 10 Volte

                ProdottoComplex(B1, B1, Xtq)
                Xt = Xtq
                Xq = Xtq

                ProdottoComplex(B1, Xt, Xtq)
                Xt = Xtq

                ProdottoComplex(D, Xt, Xtq)

                FlagT = False
                ' The stop test uses only the real part of the residual Z − W − D·W³, against
                ' 1e-11. The round that meets it still performs its update before leaving.
                If Math.Abs(Xt2.Reale - B1.Reale - Xtq.Reale) < 0.00000000001 Then
                    'Criterio di arresto sulla parte reale
                    FlagT = True
                End If

                Xtq.Reale = 2 * Xtq.Reale
                Xtq.Immag = 2 * Xtq.Immag
                Xt = Xtq

                SommaComplex(Xt2, Xt, Xtq)
                Xqt = Xtq

                ProdottoComplex(D, Xq, Xtq)

                Xtq.Reale = 3 * Xtq.Reale + 1
                Xtq.Immag = 3 * Xtq.Immag
                Xt = Xtq

                DivideComplex(Xqt, Xt, B1)

                If FlagT Then
                    Exit For

                End If
            Next

            ' The real part of W is −Eps from the forward function, hence the sign change.
            L2 = -B1.Reale
            ' The imaginary part is the Mercator isometric value, turned back into latitude on the
            ' rotated sphere.
            theta0 = 2 * Atan(E ^ (B1.Immag)) - PI / 2

            ' Rotates back from the oblique sphere to the normal sphere about Fs, mirroring A, b
            ' and k in the forward function.
            HV1 = Cos(theta0) * Cos(L2) * Cos(s9813.Fs) + Cos(theta0) * Sin(L2) * Sin(s9813.Fs)
            HV2 = Sin(theta0)
            HV21 = Cos(theta0) * Cos(L2) * Sin(s9813.Fs) - Cos(theta0) * Sin(L2) * Cos(s9813.Fs)

            HV = Sqrt(HV1 * HV1 + HV2 * HV2)
            ' HV = 0 means a pole of the normal sphere; the fallback sets the longitude to 0 and
            ' the latitude to ±π/2.
            If HV <> 0 Then
                L1 = 2 * (Atan(HV2 / (HV1 + HV)))
                G = Atan(HV21 / HV)
            Else
                L1 = 0
                G = Sign(HV21) * PI / 2
            End If

            L = L0 + L1 / s9813.B

            ' Isometric latitude of the ellipsoid point: remove the C shift and divide by B.
            I1As = ((Log(Tan(PI / 4 + G / 2)) - s9813.C) / s9813.B)

            thetaC = 2 * Atan(E ^ (I1As)) - PI / 2

            ' Fixed-point iteration for geodetic latitude with tolerance 1e-11 and at most ten
            ' passes. If the tolerance is not met, F keeps the last iterate.
            For i = 1 To 10
                'Cicli sulle correzioni per 10 Volte

                A = 1 + Ecc * Sin(thetaC)
                B = 1 - Ecc * Sin(thetaC)
                F = 2 * Atan(((A / B) ^ (Ecc / 2)) * E ^ (I1As)) - PI / 2

                If Math.Abs(F - thetaC) < 0.00000000001 Then
                    'Criterio di arresto
                    Exit For
                End If
                thetaC = F

            Next

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function


    ''' <summary>
    ''' Constants for the oblique stereographic via a conformal sphere. It produces the radius R =
    ''' √(ρν) at F0, the exponent n, the constant c, and the sphere latitude Csi0 of the origin.
    ''' </summary>
    Public Shared Function GetOEStereographic(ByVal AsseA As Double, ByVal Flat As Double, ByVal F0 As Double, ByVal L0 As Double, ByRef AsseB As Double, ByRef Ecc As Double, ByRef Structure9809 As OEStereographic) As Boolean
        Try
            Dim ecc2 As Double
            Dim SinF0 As Double
            Dim CosF0 As Double
            Dim Cos4F0 As Double
            Dim W As Double
            Dim X As Double
            Dim Y As Double
            Dim K As Double
            Dim Data9809 As New OEStereographic

            AsseB = AsseA * (Flat - 1) / Flat
            ecc2 = 1 - AsseB * AsseB / (AsseA * AsseA)
            Ecc = Math.Sqrt(ecc2)
            SinF0 = Math.Sin(F0)
            CosF0 = Math.Cos(F0)

            Cos4F0 = CosF0 * CosF0 * CosF0 * CosF0
            ' W is the meridian radius ρ at F0 and X next holds the prime-vertical radius ν; R is
            ' their geometric mean.
            W = AsseA * (1 - ecc2) / (1 - ecc2 * SinF0 * SinF0) ^ (3 / 2)

            X = AsseA / Math.Sqrt(1 - ecc2 * SinF0 * SinF0)
            Data9809.R = Math.Sqrt(W * X)
            Data9809.n = Math.Sqrt(1 + ecc2 * Cos4F0 / (1 - ecc2))
            Y = (1 + SinF0) / (1 - SinF0)
            K = (1 - Ecc * SinF0) / (1 + Ecc * SinF0)
            ' w1 = (S·K^e)^n, with S = (1 + sin F0)/(1 − sin F0) and K = (1 − e sin F0)/(1 + e sin
            ' F0); it is reused in c and Csi0.
            X = (Y * K ^ Ecc) ^ Data9809.n
            K = (X - 1) / (X + 1)
            ' c = (n + sin F0)(1 − s)/((n − sin F0)(1 + s)), with s = (w1 − 1)/(w1 + 1).
            Data9809.c = ((Data9809.n + SinF0) * (1 - K)) / ((Data9809.n - SinF0) * (1 + K))
            ' Csi0 is the sphere latitude of the origin, the centre of the stereographic rotation
            ' in both directions.
            Data9809.Csi0 = Math.Asin((Data9809.c * X - 1) / (Data9809.c * X + 1))

            Structure9809.c = Data9809.c
            Structure9809.Csi0 = Data9809.Csi0
            Structure9809.n = Data9809.n
            Structure9809.R = Data9809.R


            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function
    ''' <summary>
    ''' Forward oblique stereographic. The ellipsoid latitude goes to sphere latitude χ, the
    ''' longitude offset is scaled by n, and the stereographic formula about Csi0 is applied, scaled
    ''' by 2Rk0. N0 comes before E0 in the parameter list.
    ''' </summary>
    Public Shared Function OEStereographic_From_Geographic_To_Cartesian(ByVal AsseA As Double, _
                                                ByVal Ecc As Double, _
                                                ByVal L0 As Double, _
                                                ByVal k0 As Double, _
                                                ByVal N0 As Double, _
                                                ByVal E0 As Double, _
                                                ByVal F As Double, _
                                                ByVal L As Double, _
                                                ByRef Nord As Double, _
                                                ByRef Est As Double, ByVal s9809 As OEStereographic) As Boolean


        Try
            Dim W, Lambda, Z, k, X, R, Csi0, M, c, n As Double

            n = s9809.n
            ' Sphere longitude; only Λ − L0 = n(L − L0) is used below.
            Lambda = n * (L - L0) + L0
            Z = (1 + Sin(F)) / (1 - Sin(F))
            k = (1 - Ecc * Sin(F)) / (1 + Ecc * Sin(F))
            c = s9809.c
            ' w = c·(S·K^e)^n for the point, and then χ = asin((w − 1)/(w + 1)).
            W = c * (Z * k ^ Ecc) ^ n
            X = Asin((W - 1) / (W + 1))
            R = s9809.R
            Csi0 = s9809.Csi0
            ' Denominator of the stereographic mapping. It is 0 for the point opposite the origin,
            ' where the coordinates become infinite.
            M = 1 + Sin(X) * Sin(Csi0) + Cos(X) * Cos(Csi0) * Cos(Lambda - L0)
            Est = E0 + (2 * R * k0 * Cos(X) * Sin(Lambda - L0)) / M
            Nord = N0 + (2 * R * k0 * (Sin(X) * Cos(Csi0) - Cos(X) * Sin(Csi0) * Cos(Lambda - L0))) / M

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Inverse oblique stereographic. It finds sphere latitude and longitude through auxiliary
    ''' angles, then reaches ellipsoid latitude with four correction passes.
    ''' </summary>
    Public Shared Function OEStereographic_From_Cartesian_To_Geographic(ByVal AsseA As Double, _
                                                ByVal Ecc As Double, _
                                                ByVal L0 As Double, _
                                                ByVal k0 As Double, _
                                                ByVal N0 As Double, _
                                                ByVal E0 As Double, _
                                                ByVal Nord As Double, _
                                                ByVal Est As Double, _
                                                ByRef F As Double, _
                                                ByRef L As Double, ByVal s9809 As OEStereographic) As Boolean
        Try
            Dim Z, X, R, Csi0, c, n, Ecc2 As Double

            Ecc2 = Ecc * Ecc

            Dim ChiStar As Double
            Dim K1 As Double
            Dim K2 As Double
            Dim K3 As Double
            Dim ChiStant As Double
            Dim ChiDoppio As Double
            Dim Z1 As Double
            Dim Z2 As Double

            Dim AS1 As Double
            Dim AS2 As Double
            Dim ii As Integer

            n = s9809.n
            c = s9809.c
            R = s9809.R
            Csi0 = s9809.Csi0

            'Formula 76 page 12-7
            ' Conformal to meridian function
            ChiStar = 2 * R * k0 * Tan(PI / 4 - Csi0 / 2)
            ' Constant
            K1 = 4 * R * k0 * Tan(Csi0) + ChiStar
            'Isometric Coordinates'
            Z1 = Est - E0
            Z2 = Nord - N0
            'Constant
            K2 = Atan(Z1 / (K1 + Z2))
            'Constant
            K3 = Atan(Z1 / (ChiStar - Z2)) - K2
            ' Sphere latitude of the point from the auxiliary angles K2 and K3.
            ChiStant = Csi0 + 2 * Atan((Z2 - Z1 * Tan(K3 / 2)) / (2 * R * k0))
            'Longitude (5 - 10 ) page 12-7
            ChiDoppio = K3 + 2 * K2 + L0
            ' Undoes the sphere longitude scaling Λ − L0 = n(L − L0).
            L = (ChiDoppio - L0) / n + L0


            'Latitude page 12-8
            'Coordinates of the conformal sphere corresponding to the assigned point
            X = 1 + Sin(ChiStant)
            ' From 1 + sin χ and c(1 − sin χ) this forms the target isometric latitude ψ =
            ' ½·ln(...)/n.
            AS1 = c * (1 - Sin(ChiStant))
            AS2 = (0.5) * Log(X / AS1) / n
            ' Spherical starting value, without eccentricity.
            F = 2 * Atan(E ^ AS2) - PI / 2
            'equation 11-1 page 11-3
            For ii = 1 To 4
                ' Each pass corrects F by the isometric residual times dφ/dψ = cos φ(1 − e² sin²
                ' φ)/(1 − e²). The passes are fixed at four, with no tolerance test.
                Z = 1 - Ecc * Sin(F)
                X = 1 + Ecc * Sin(F)
                AS1 = Log(Tan(F / 2 + PI / 4) * (Z / X) ^ (Ecc / 2))
                F = F - (AS1 - AS2) * Cos(F) * (1 - Ecc2 * Sin(F) * Sin(F)) / (1 - Ecc2)
            Next
            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function
    ''' <summary>
    ''' Constants for the American polyconic: the meridian-arc coefficients C1–C4 and the arc M0 at
    ''' the origin latitude F0.
    ''' </summary>
    Public Shared Function GetAmericanPolyconic(ByVal AsseA As Double, _
                                                ByVal Flat As Double, _
                                                ByVal F0 As Double, _
                                                ByRef AsseB As Double, _
                                                ByRef Ecc As Double, _
                                                ByRef Structure9818 As AmericanPolyConic) As Boolean
        Try
            Dim ecc2 As Double
            Dim ecc4 As Double
            Dim ecc6 As Double
            Dim Data9818 As New AmericanPolyConic

            AsseB = AsseA * (Flat - 1) / Flat
            ecc2 = 1 - AsseB * AsseB / (AsseA * AsseA)
            Ecc = Math.Sqrt(ecc2)

            ecc4 = ecc2 * ecc2
            ecc6 = ecc2 * ecc4

            Data9818.C1 = 1 - ecc2 / 4 - 3 * ecc4 / 64 - 5 * ecc6 / 256
            Data9818.C2 = 3 * ecc2 / 8 + 3 * ecc4 / 32 + 45 * ecc6 / 1024
            Data9818.C3 = 15 * ecc4 / 256 + 45 * ecc6 / 1024
            Data9818.C4 = 35 * ecc6 / 3072
            Data9818.M0 = AsseA * (Data9818.C1 * F0 - _
                        Data9818.C2 * Sin(2 * F0) + _
                        Data9818.C3 * Sin(4 * F0) - _
                        Data9818.C4 * Sin(6 * F0))

            Structure9818.M0 = Data9818.M0
            Structure9818.C1 = Data9818.C1
            Structure9818.C2 = Data9818.C2
            Structure9818.C3 = Data9818.C3
            Structure9818.C4 = Data9818.C4


            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function
    ''' <summary>
    ''' Forward polyconic. Each parallel is a circular arc of radius ν·cot φ, centred on the central
    ''' meridian at the parallel's own meridian arc.
    ''' </summary>
    Public Shared Function AmericanPolyconic_From_Geographic_To_Cartesian(ByVal AsseA As Double, _
                                                    ByVal Ecc As Double, _
                                                    ByVal F0 As Double, _
                                                    ByVal L0 As Double, _
                                                    ByVal E0 As Double, _
                                                    ByVal N0 As Double, _
                                                    ByVal F As Double, _
                                                    ByVal L As Double, _
                                                    ByRef Nord As Double, _
                                                    ByRef Est As Double, ByVal s9818 As AmericanPolyConic) As Boolean


        Try
            Dim Ecc2 As Double = Ecc * Ecc

            ' Meridian distance
            If F = 0 Then
                ' On the equator the cot φ radius is infinite, so the straight-line form a(L − L0)
                ' is used and the northing is N0 − M0.
                Est = E0 + AsseA * (L - L0)
                Nord = N0 - s9818.M0
            Else


                Dim Ni As Double
                Dim Sigma As Double
                Dim A As Double
                'equation page 13-2
                Sigma = AsseA * (s9818.C1 * F - s9818.C2 * Sin(2 * F) + s9818.C3 * Sin(4 * F) - s9818.C4 * Sin(6 * F))
                'equation page 13-2
                A = (L - L0) * Sin(F)
                ' Prime-vertical radius ν at F; ν/tan F is the radius of the parallel's circle.
                ' Example: F = 45° gives a radius equal to ν.
                Ni = AsseA / Sqrt(1 - Ecc2 * Sin(F) * Sin(F))
                'Polyconic Easting
                Est = E0 + (Ni / Tan(F)) * Sin(A)

                'Polyconic Northing
                Nord = N0 + Sigma - s9818.M0 + _
                    (Ni / Tan(F)) * (1 - Cos(A))


            End If

            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function
    ''' <summary>
    ''' Inverse polyconic. Five Newton steps for latitude start from Ea = (M0 + ΔN)/a, then the
    ''' longitude comes from the arc angle.
    ''' </summary>
    Public Shared Function AmericanPolyconic_From_Cartesian_To_Geographic(ByVal AsseA As Double, _
                                                ByVal Ecc As Double, _
                                                ByVal F0 As Double, _
                                                ByVal L0 As Double, _
                                                ByVal E0 As Double, _
                                                ByVal N0 As Double, _
                                                ByVal Nord As Double, _
                                                ByVal Est As Double, _
                                                ByRef F As Double, _
                                                ByRef L As Double, ByVal s9818 As AmericanPolyConic) As Boolean


        Try
            Dim Sigma As Double
            Dim DeltaE As Double
            Dim DeltaN As Double
            Dim Ecc2 As Double = Ecc * Ecc
            ' DeltaE
            DeltaE = Est - E0
            ' DeltaN
            DeltaN = Nord - N0

            ' The arc from the equator is exactly zero, so the point is on the equator: latitude
            ' 0, and longitude linear in easting.
            If s9818.M0 + DeltaN = 0 Then
                F = 0
                L = L0 + DeltaE / AsseA

            Else

                ' Ea = (M0 + ΔN)/a and Sigma = Ea² + ΔE²/a² stay fixed during the iteration.
                Dim Ea As Double = (s9818.M0 + DeltaN) / AsseA
                Sigma = Ea * Ea + DeltaE * DeltaE / (AsseA * AsseA)
                Dim B As Double
                ' The starting latitude equals Ea, the arc in units of a.
                Dim U0 As Double = Ea
                Dim A1 As Double

                Dim I As Integer = 1

                ' Five passes with no tolerance test. U0 = 0 makes sin 2U0 zero, which the
                ' correction divides by.
                For I = 1 To 5
                    Dim U1 As Double
                    Dim A As Double
                    'equation (5a) page 15-14
                    Dim X1 As Double = s9818.C1 - 2 * s9818.C2 * Cos(2 * U0) + 4 * s9818.C3 * Cos(4 * U0) - 6 * s9818.C4 * Cos(6 * U0)
                    'equation (4a) page 15-14
                    A = AsseA * (s9818.C1 * U0 - s9818.C2 * Sin(2 * U0) + s9818.C3 * Sin(4 * U0) - s9818.C4 * Sin(6 * U0))
                    'equation (3a) page 15-14
                    B = (Sqrt(1 - Ecc2 * Sin(U0) * Sin(U0))) * Tan(U0)
                    ' A1 is dM/dφ divided by a, and U1 on the next line is M/a at the current
                    ' latitude.
                    A1 = X1
                    U1 = A / AsseA
                    'equation (1a) page 15-14 (formula)
                    F = U0 - (Ea * (B * U1 + 1) - U1 - 0.5 * B * (U1 * U1 + Sigma)) / (Ecc2 * Sin(2 * U0) * (U1 * U1 + Sigma - 2 * Ea * U1) / (4 * B) + (Ea - U1) * (B * A1 - 2 / Sin(2 * U0)) - A1)
                    U0 = F

                Next I

                ' √(1 − e² sin² φ)·tan φ at the final latitude, for the longitude formula.
                B = (Sqrt(1 - Ecc2 * Sin(F) * Sin(F))) * Tan(F)
                'Longitude
                L = L0 + (Asin(DeltaE * B / AsseA)) / Sin(F) 'equation 15-17 page 15-14

            End If

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function


    ''' <summary>
    ''' Constants for the oblique Lambert azimuthal equal-area. It produces the authalic q at the
    ''' pole, the authalic latitude b0 of F0, the radius Rq, the stretch D, and the
    ''' authalic-to-geodetic series C1–C3.
    ''' </summary>
    Public Shared Function GetlambertAEA(ByVal AsseA As Double, _
                                         ByVal Flat As Double, _
                                         ByVal F0 As Double, _
                                         ByRef AsseB As Double, _
                                         ByRef Ecc As Double, _
                                         ByRef Structure9820 As LambertAEA) As Boolean
        Try
            Dim ecc2 As Double
            Dim ecc4 As Double
            Dim ecc6 As Double
            Dim SinF As Double
            Dim SenfA2 As Double
            Dim q0 As Double
            Dim Fp As Double
            Dim Data9820 As New LambertAEA

            AsseB = AsseA * (Flat - 1) / Flat
            ecc2 = 1 - AsseB * AsseB / (AsseA * AsseA)
            Ecc = Math.Sqrt(ecc2)

            ecc4 = ecc2 * ecc2
            ecc6 = ecc2 * ecc4

            ' Authalic-to-geodetic latitude coefficients, applied by the inverse.
            Data9820.C1 = ecc2 / 3 + 31 * ecc4 / 180 + 517 * ecc6 / 5040
            Data9820.C2 = 23 * ecc4 / 360 + 251 * ecc6 / 3780
            Data9820.C3 = 761 * ecc6 / 45360

            SinF = Sin(F0)
            SenfA2 = ecc2 * SinF * SinF
            'equation page 14-11
            q0 = (1 - ecc2) * (SinF / (1 - SenfA2) - 1 / (2 * Ecc) * Log((1 - Ecc * SinF) / (1 + Ecc * SinF)))
            ' q at the pole, qp, scales every other q into an authalic sine.
            Fp = PI / 2
            SinF = Sin(Fp)
            SenfA2 = ecc2 * SinF * SinF
            'equation page 14-11
            Data9820.qp = (1 - ecc2) * (SinF / (1 - SenfA2) - 1 / (2 * Ecc) * Log((1 - Ecc * SinF) / (1 + Ecc * SinF)))
            'equation page 14-11
            Data9820.b0 = Asin(q0 / Data9820.qp)
            'equation page 14-11
            Data9820.Rq = AsseA * Sqrt(Data9820.qp / 2)
            'equation page 14-11
            Dim W As Double = Math.Sqrt(1 - ecc2 * Sin(F0) * Sin(F0))
            ' D = a·m0/(Rq·cos b0) with m0 = cos F0/√(1 − e² sin² F0). The conversions multiply
            ' eastings and divide northings by it. At F0 = ±π/2 both parts vanish and D is NaN.
            Data9820.D = AsseA * (Cos(F0) / W) / (Data9820.Rq * Cos(Data9820.b0))

            Structure9820.D = Data9820.D
            Structure9820.b0 = Data9820.b0
            Structure9820.qp = Data9820.qp
            Structure9820.Rq = Data9820.Rq
            Structure9820.C1 = Data9820.C1
            Structure9820.C2 = Data9820.C2
            Structure9820.C3 = Data9820.C3


            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Forward Lambert azimuthal equal-area. Geodetic latitude becomes authalic, then the spherical
    ''' oblique azimuthal formula about b0 with radius Rq is applied and stretched by D.
    ''' </summary>
    Public Shared Function LambertAEA_From_Geographic_To_Cartesian(ByVal AsseA As Double, _
                                                    ByVal Ecc As Double, _
                                                    ByVal F0 As Double, _
                                                    ByVal L0 As Double, _
                                                    ByVal E0 As Double, _
                                                    ByVal N0 As Double, _
                                                    ByVal F As Double, _
                                                    ByVal L As Double, _
                                                    ByRef Nord As Double, _
                                                    ByRef Est As Double, ByVal s9820 As LambertAEA) As Boolean


        Try
            Dim Ecc2 As Double = Ecc * Ecc
            Dim q As Double
            Dim b As Double
            Dim SinF As Double
            Dim SenfA2 As Double
            'equation page 14-3
            SinF = Sin(F)
            ' e² sin² φ, shared by the q formula on the next line.
            SenfA2 = Ecc2 * SinF * SinF
            'equation 14-3 page 14-3
            q = (1 - Ecc2) * (SinF / (1 - SenfA2) - 1 / (2 * Ecc) * Log((1 - Ecc * SinF) / (1 + Ecc * SinF)))

            'equation 14-4 page 14-9
            b = Asin(q / s9820.qp)
            'equation 14-2 page 14-3
            Dim p As Double = s9820.Rq * Sqrt(2 / (1 + Sin(s9820.b0) * Sin(b) + Cos(s9820.b0) * Cos(b) * Cos(L - L0)))
            ' p is the equal-area radial factor; easting uses p·D and northing p/D.
            Est = E0 + p * s9820.D * Cos(b) * Sin(L - L0)

            Nord = N0 + p / s9820.D * (Cos(s9820.b0) * Sin(b) - Sin(s9820.b0) * Cos(b) * Cos(L - L0))

            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function
    Public Shared Function LambertAEA_From_Cartesian_To_Geographic(ByVal AsseA As Double, _
                                                ByVal Ecc As Double, _
                                                ByVal F0 As Double, _
                                                ByVal L0 As Double, _
                                                ByVal E0 As Double, _
                                                ByVal N0 As Double, _
                                                ByVal Nord As Double, _
                                                ByVal Est As Double, _
                                                ByRef F As Double, _
                                                ByRef L As Double, ByVal s9820 As LambertAEA) As Boolean
        Try
            Dim Ecc2 As Double = Ecc * Ecc
            Dim DeltaE As Double
            Dim DeltaN As Double
            Dim Rho As Double
            Dim b1 As Double
            Dim C1 As Double

            DeltaE = Est - E0
            DeltaN = Nord - N0

            ' Rho undoes the D stretch: ΔE/D and ΔN·D.
            Rho = Sqrt(DeltaE / s9820.D * (DeltaE / s9820.D) + s9820.D * DeltaN * (DeltaN * s9820.D))
            'equation 14-4 page 14-9
            C1 = 2 * Asin(Rho / (2 * s9820.Rq))
            'Latitude
            'equation 14-5 page 14-9
            b1 = Asin(Cos(C1) * Sin(s9820.b0) + s9820.D * DeltaN * Sin(C1) * Cos(s9820.b0) / Rho)
            ' Authalic to geodetic latitude by the C1–C3 series.
            F = b1 + s9820.C1 * Sin(2 * b1) + s9820.C2 * Sin(4 * b1) _
                + s9820.C3 * Sin(6 * b1)
            'longitude
            L = L0 + Atan2(DeltaE * Sin(C1), s9820.D * Rho * Cos(s9820.b0) * Cos(C1) - s9820.D * s9820.D * DeltaN * Sin(s9820.b0) * Sin(C1))

            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function

    ''' <summary>
    ''' Constants for polar stereographic defined by a standard parallel F0. The pole is chosen by
    ''' the sign of F0: negative or zero for south, positive for north.
    ''' </summary>
    Public Shared Function GetPolarStereographicVB(ByVal AsseA As Double, _
                                               ByVal Flat As Double, _
                                               ByVal F0 As Double, _
                                               ByRef AsseB As Double, _
                                               ByRef Ecc As Double, _
                                               ByRef Structure9829 As PolarStereographic) As Boolean
        Try
            Dim ecc2 As Double
            Dim ecc4 As Double
            Dim ecc6 As Double
            Dim ecc8 As Double
            Dim T1 As Double
            Dim X1 As Double
            Dim Data9829 As New PolarStereographic

            AsseB = AsseA * (Flat - 1) / Flat
            ecc2 = 1 - AsseB * AsseB / (AsseA * AsseA)
            Ecc = Math.Sqrt(ecc2)

            ecc4 = ecc2 * ecc2
            ecc6 = ecc2 * ecc4
            ecc8 = ecc4 * ecc4


            Data9829.C1 = ecc2 / 2 + 5 * ecc4 / 24 + ecc6 / 12 + _
                            13 * ecc8 / 360
            Data9829.C2 = 7 * ecc4 / 48 + 29 * ecc6 / 240 + 811 * ecc8 / 11520
            Data9829.C3 = 7 * ecc6 / 120 + 81 * ecc8 / 1120
            Data9829.C4 = 4279 * ecc8 / 161280


            'equation 25-32 page 25-12
            If F0 <= 0 Then
                ' T1 = F0/2 for the south and −F0/2 for the north, so that X1 below is the polar t
                ' at |F0|.
                T1 = F0 / 2
            Else
                T1 = -F0 / 2
            End If

            X1 = Tan(PI / 4 + T1) / ((1 + Ecc * Sin(2 * T1)) / (1 - Ecc * Sin(2 * T1))) ^ (Ecc / _
                 2)
            'equation 25-33 page 25-12
            Dim M As Double = Cos(F0) / Sqrt(1 - ecc2 * Sin(F0) * Sin(F0))
            ' k0 = m·√((1 + e)^(1 + e)(1 − e)^(1 − e))/(2t), the scale at the pole that gives the
            ' factor m along F0.
            Data9829.k0 = M * Sqrt((1 + Ecc) ^ (1 + Ecc) * (1 - Ecc) ^ (1 - Ecc)) / (2 * X1)
            Structure9829.k0 = Data9829.k0
            Structure9829.C1 = Data9829.C1
            Structure9829.C2 = Data9829.C2
            Structure9829.C3 = Data9829.C3
            Structure9829.C4 = Data9829.C4


            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function
    ''' <summary>
    ''' Forward polar stereographic. The pole is chosen from the point's own latitude F, not from
    ''' F0.
    ''' </summary>
    Public Shared Function PolarStereographicVB_From_Geographic_To_Cartesian(ByVal AsseA As Double, _
                                                          ByVal Ecc As Double, _
                                                          ByVal F0 As Double, _
                                                          ByVal L0 As Double, _
                                                          ByVal E0 As Double, _
                                                          ByVal N0 As Double, _
                                                          ByVal F As Double, _
                                                          ByVal L As Double, _
                                                          ByRef Nord As Double, _
                                                          ByRef Est As Double, ByVal s9829 As PolarStereographic) As Boolean


        Try
            Dim DeltaL As Double
            Dim X As Double
            Dim R As Double
            Dim E As Double
            Dim N As Double
            Dim X1 As Double

            DeltaL = L - L0
            'Formula 25_34 page 25-13
            If F > 0 Then
                ' North branch: t is measured from the north pole, and grid north points away from
                ' it, hence N = −r·cos Δλ.
                X = Tan(PI / 4 - F / 2) / ((1 - Ecc * Sin(F)) / (1 + Ecc * Sin(F))) ^ (Ecc / _
                    2)
                R = 2 * AsseA * s9829.k0 * X / (Sqrt((1 + Ecc) ^ (1 + Ecc) * (1 - Ecc) ^ (1 - _
                                                Ecc)))
                X1 = DeltaL
                E = R * Sin(X1)
                N = -R * Cos(X1)

            Else

                ' South branch: t is measured from the south pole and N = +r·cos Δλ.
                X = Tan(PI / 4 + F / 2) / ((1 + Ecc * Sin(F)) / (1 - Ecc * Sin(F))) ^ (Ecc / _
                    2)
                R = 2 * AsseA * s9829.k0 * X / (Sqrt((1 + Ecc) ^ (1 + Ecc) * (1 - Ecc) ^ (1 - _
                                                Ecc)))
                E = R * Sin(DeltaL)
                N = R * Cos(DeltaL)

            End If

            Est = E0 + E
            Nord = N0 + N

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Inverse polar stereographic. The hemisphere is read from the F passed in, so the caller must
    ''' preset F with the right sign; F is then overwritten.
    ''' </summary>
    Public Shared Function PolarStereographicVB_From_Cartesian_To_Geographic(ByVal AsseA As Double, _
                                                               ByVal Ecc As Double, _
                                                               ByVal F0 As Double, _
                                                               ByVal L0 As Double, _
                                                               ByVal E0 As Double, _
                                                               ByVal N0 As Double, _
                                                               ByVal Nord As Double, _
                                                               ByVal Est As Double, _
                                                               ByRef F As Double, _
                                                               ByRef L As Double, ByVal s9829 As PolarStereographic) As Boolean
        Try
            Dim Ecc2 As Double = Ecc * Ecc
            Dim E As Double
            Dim N As Double
            Dim R As Double
            Dim X As Double
            Dim F1 As Double
            E = Est - E0
            N = Nord - N0
            'equation 25-31 page 25-11
            R = Sqrt(E * E + N * N)
            'equation 25-35a page 25-13
            X = (R * (Sqrt((1 + Ecc) ^ (1 + Ecc) * (1 - Ecc) ^ (1 - Ecc)))) / (2 * AsseA * _
                                                                               s9829.k0)

            ' The entry value of F picks the north-pole or south-pole form of the conformal
            ' latitude.
            If F > 0 Then
                F1 = PI / 2 - 2 * Atan(X)
            Else
                F1 = 2 * Atan(X) - PI / 2

            End If

            ' Series from conformal to geodetic latitude.
            F = F1 + s9829.C1 * Sin(2 * F1) + s9829.C2 * Sin(4 * F1) + s9829.C3 * Sin(6 * F1) + _
                s9829.C4 * Sin(8 * F1)

            ' Here F is the newly computed latitude. North uses atan2(E, −N) and south atan2(E,
            ' N), mirroring the forward signs.
            If F > 0 Then
                L = L0 + Atan2(E, -N)
            Else

                L = L0 + Atan2(E, N)
            End If


            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function

    ''' <summary>
    ''' Constants for the Albers equal-area conic with origin latitude F0 and standard parallels F1
    ''' and F2.
    ''' </summary>
    Public Shared Function GetAlbersEqualArea(ByVal AsseA As Double, _
                                                ByVal Flat As Double, _
                                                ByVal F0 As Double, _
                                                ByVal F1 As Double, _
                                                ByVal F2 As Double, _
                                                ByRef AsseB As Double, _
                                                ByRef Ecc As Double, _
                                                ByRef Structure9822 As AlbersEqualArea) As Boolean
        Try
            Dim ecc2 As Double
            Dim ecc4 As Double
            Dim ecc6 As Double
            Dim Mj1 As Double
            Dim Mj2 As Double
            Dim QJ0 As Double
            Dim QJ1 As Double
            Dim QJ2 As Double
            Dim EccSin As Double
            Dim W As Double
            Dim Data9822 As New AlbersEqualArea

            AsseB = AsseA * (Flat - 1) / Flat
            ecc2 = 1 - AsseB * AsseB / (AsseA * AsseA)
            ecc4 = ecc2 * ecc2
            ecc6 = ecc2 * ecc4
            Ecc = Math.Sqrt(ecc2)

            'equation #13 page 14-4 and 14-5
            EccSin = Ecc * Sin(F0)
            W = 1 - ecc2 * Sin(F0) * Sin(F0)
            ' q(φ) = (1 − e²)(sin φ/(1 − e² sin² φ) − ln((1 − e sin φ)/(1 + e sin φ))/(2e)),
            ' evaluated at F0, F1 and F2.
            QJ0 = (1 - ecc2) * (Sin(F0) / W - 1 / (2 * Ecc) * Log((1 - EccSin) / (1 + EccSin)))

            EccSin = Ecc * Sin(F1)
            W = 1 - ecc2 * Sin(F1) * Sin(F1)
            QJ1 = (1 - ecc2) * (Sin(F1) / W - 1 / (2 * Ecc) * Log((1 - EccSin) / (1 + EccSin)))
            'equation 14-15 page 14-5
            Mj1 = Cos(F1) / Sqrt(W)

            'equation #4 page 14-8
            EccSin = Ecc * Sin(F2)
            W = 1 - ecc2 * Sin(F2) * Sin(F2)
            ' When F1 equals F2, QJ2 = QJ1 and Mj2 = Mj1, so the cone constant is 0/0 = NaN, with
            ' no exception.
            QJ2 = (1 - ecc2) * (Sin(F2) / W - 1 / (2 * Ecc) * Log((1 - EccSin) / (1 + EccSin)))
            'equation 14-15 page 14-5
            Mj2 = Cos(F2) / Sqrt(W)
            'equation 14-8 page 14-9
            Data9822.n = (Mj1 * Mj1 - Mj2 * Mj2) / (QJ2 - QJ1)
            'equation 14-8 page 14-9
            Data9822.C = (Mj1 * Mj1) + Data9822.n * QJ1
            'equation 14-8 page 14-9
            Data9822.r0 = AsseA * Sqrt(Data9822.C - Data9822.n * QJ0) / Data9822.n

            ' Authalic-to-geodetic coefficients, applied by the inverse.
            Data9822.C1 = ecc2 / 3 + 31 * ecc4 / 180 + 517 * ecc6 / 5040
            Data9822.C2 = 23 * ecc4 / 360 + 251 * ecc6 / 3780
            Data9822.C3 = 761 * ecc6 / 45360

            Structure9822.r0 = Data9822.r0
            Structure9822.C1 = Data9822.C1
            Structure9822.C2 = Data9822.C2
            Structure9822.C3 = Data9822.C3
            Structure9822.C = Data9822.C
            Structure9822.n = Data9822.n


            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function
    ''' <summary>
    ''' Forward Albers: radius from q of the point, angle n(L − L0), with the apex at N0 + r0.
    ''' </summary>
    Public Shared Function AlbersEqualArea_From_Geographic_To_Cartesian(ByVal AsseA As Double, _
                                                    ByVal Ecc As Double, _
                                                    ByVal F0 As Double, _
                                                    ByVal L0 As Double, _
                                                    ByVal E0 As Double, _
                                                    ByVal N0 As Double, _
                                                    ByVal F As Double, _
                                                    ByVal L As Double, _
                                                    ByRef Nord As Double, _
                                                    ByRef Est As Double, ByVal s9822 As AlbersEqualArea) As Boolean
        Try
            Dim Ecc2 As Double = Ecc * Ecc
            Dim Qf As Double
            Dim R As Double
            Dim theta As Double

            'equation 14-5 page 14-6
            Dim EccSin As Double = Ecc * Sin(F)
            Dim W As Double = 1 - Ecc2 * Sin(F) * Sin(F)
            Qf = (1 - Ecc2) * (Sin(F) / W - 1 / (2 * Ecc) * Log((1 - EccSin) / (1 + EccSin)))
            ' ρ = a√(C − n·q)/n. At F0 this equals r0, so the origin maps to N0.
            R = AsseA * (Sqrt(s9822.C - s9822.n * Qf)) / s9822.n
            theta = s9822.n * (L - L0)

            ' Easting is ρ·sin θ; with L = L0, θ is 0 and Est = E0.
            Est = E0 + R * Sin(theta)
            Nord = N0 + s9822.r0 - R * Cos(theta)

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function
    Public Shared Function AlbersEqualArea_From_Cartesian_To_Geographic(ByVal AsseA As Double, _
                                                    ByVal Ecc As Double, _
                                                    ByVal F0 As Double, _
                                                    ByVal L0 As Double, _
                                                    ByVal E0 As Double, _
                                                    ByVal N0 As Double, _
                                                    ByVal Nord As Double, _
                                                    ByVal Est As Double, _
                                                    ByRef F As Double, _
                                                    ByRef L As Double, ByVal s9822 As AlbersEqualArea) As Boolean

        Try
            Dim Ecc2 As Double = Ecc * Ecc
            Dim DeltaE As Double
            Dim DeltaN As Double
            Dim theta As Double
            Dim R As Double
            Dim Qf As Double

            DeltaE = Est - E0
            DeltaN = Nord - N0

            ' r0 − ΔN is the distance below the apex. The single-argument arctangent limits θ to
            ' ±π/2.
            theta = Atan(DeltaE / (s9822.r0 - DeltaN))
            ' Radius from the apex, always non-negative because of the square root.
            R = Sqrt(DeltaE * DeltaE + (s9822.r0 - DeltaN) * (s9822.r0 - DeltaN))
            'equation 14-11 page 14-6
            Qf = (s9822.C - R * R * s9822.n * s9822.n / (AsseA * AsseA)) / s9822.n
            'equation 14-14 page 14-6

            F = Asin(Qf / (1 - ((1 - Ecc2) / (2 * Ecc)) * Log((1 - Ecc) / (1 + Ecc))))
            'equation 14-15 page 14-6
            L = L0 + theta / s9822.n
            'equation 14-16 page 14-7
            F = F + s9822.C1 * Sin(2 * F) + s9822.C2 * Sin(4 * F) + s9822.C3 * Sin(6 * F)

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Constant for Lambert cylindrical equal-area: the authalic radius for an ellipsoid, or a
    ''' itself for a sphere.
    ''' </summary>
    Public Shared Function GetLambertCEAS(ByVal AsseA As Double, _
                                          ByVal Flat As Double, _
                                          ByRef AsseB As Double, _
                                          ByRef Ecc As Double, _
                                          ByRef Structure9834 As LambertCEAS) As Boolean
        Try
            Dim ecc2 As Double
            Dim Data9834 As New LambertCEAS
            'equation page 19 -15
            If Flat <> 0 Then
                ' Semi-minor axis and eccentricity are derived only for Flat ≠ 0.
                AsseB = AsseA * (Flat - 1) / Flat
                ecc2 = 1 - AsseB * AsseB / (AsseA * AsseA)
                Ecc = Math.Sqrt(ecc2)

                ' R = a√(qp/2), with qp being q at the pole written with e alone.
                Data9834.R = AsseA * Sqrt((1 - ((1 - ecc2) / (2 * Ecc)) * Log((1 - Ecc) / (1 _
                                               + Ecc))) / 2)
            Else
                ' Flat = 0 is treated as a sphere. Here e = 0 is set directly, since the authalic
                ' formula divides by e.
                Ecc = 0
                ecc2 = 0
                Data9834.R = AsseA
            End If

            Structure9834.R = Data9834.R

            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function
    ''' <summary>
    ''' Forward cylindrical equal-area with standard parallel F0. Longitude scales by R·cos F0 and
    ''' northing by R·sin F/cos F0.
    ''' </summary>
    Public Shared Function LambertCEAS_From_Geographic_To_Cartesian(ByVal AsseA As Double, _
                                                    ByVal Ecc As Double, _
                                                    ByVal F0 As Double, _
                                                    ByVal L0 As Double, _
                                                    ByVal E0 As Double, _
                                                    ByVal N0 As Double, _
                                                    ByVal F As Double, _
                                                    ByVal L As Double, _
                                                    ByRef Nord As Double, _
                                                    ByRef Est As Double, ByVal s9834 As LambertCEAS) As Boolean


        Try
            'equation 19-8
            Est = E0 + s9834.R * (L - L0) * Cos(F0)
            'equation 19-9
            Nord = N0 + s9834.R * Sin(F) / Cos(F0)

            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function
    ''' <summary>
    ''' Inverse of the two linear relations of the forward function. |ΔN·cos F0/R| &gt; 1 gives NaN
    ''' from Asin, without an exception.
    ''' </summary>
    Public Shared Function LambertCEAS_From_Cartesian_To_Geographic(ByVal AsseA As Double, _
                                                      ByVal Ecc As Double, _
                                                      ByVal F0 As Double, _
                                                      ByVal L0 As Double, _
                                                      ByVal E0 As Double, _
                                                      ByVal N0 As Double, _
                                                      ByVal Nord As Double, _
                                                      ByVal Est As Double, _
                                                      ByRef F As Double, _
                                                      ByRef L As Double, ByVal s9834 As LambertCEAS) As Boolean

        Try
            Dim Delta_Newst As Double
            Dim Delta_Nord As Double
            Delta_Newst = Est - E0
            Delta_Nord = Nord - N0
            'equation 19-18 page 19-8
            F = Asin((Delta_Nord / s9834.R) * Cos(F0))
            'equation 19-17 page 19-8
            L = L0 + (Delta_Newst / (s9834.R * Cos(F0)))

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Constants for Bonne with origin latitude F0: the meridian-arc coefficients, m0 at F0, and r0
    ''' = a·m0/sin F0 + M(F0), so that r0 − M(φ) is the radius of parallel φ.
    ''' </summary>
    Public Shared Function GetBonne(ByVal AsseA As Double, _
                                    ByVal Flat As Double, _
                                    ByVal F0 As Double, _
                                    ByRef AsseB As Double, _
                                    ByRef Ecc As Double, _
                                    ByRef Structure9828 As Bonne) As Boolean
        Try
            Dim ecc2 As Double
            Dim ecc4 As Double
            Dim ecc6 As Double
            Dim Sigma As Double
            Dim Data9828 As New Bonne

            AsseB = AsseA * (Flat - 1) / Flat
            ecc2 = 1 - AsseB * AsseB / (AsseA * AsseA)
            Ecc = Math.Sqrt(ecc2)

            ecc4 = ecc2 * ecc2
            ecc6 = ecc2 * ecc4

            Data9828.C1 = 1 - ecc2 / 4 - 3 * ecc4 / 64 - 5 * ecc6 / 256
            Data9828.C2 = 3 * ecc2 / 8 + 3 * ecc4 / 32 + 45 * ecc6 / 1024
            Data9828.C3 = 15 * ecc4 / 256 + 45 * ecc6 / 1024
            Data9828.C4 = 35 * ecc6 / 3072

            'Meridian arc at the origin
            Sigma = AsseA * (Data9828.C1 * F0 - Data9828.C2 * Sin(2 * F0) + Data9828.C3 * Sin(4 * F0) - Data9828.C4 * Sin(6 * F0))
            'equation 24-41 page 24-13
            Data9828.m0 = Cos(F0) / Sqrt(1 - ecc2 * Sin(F0) * Sin(F0))
            'equation 24-42 page 24-13
            Data9828.r0 = (AsseA * Data9828.m0 / Sin(F0)) + Sigma

            'Coefficents
            Structure9828.r0 = Data9828.r0
            Structure9828.m0 = Data9828.m0
            Structure9828.C1 = Data9828.C1
            Structure9828.C2 = Data9828.C2
            Structure9828.C3 = Data9828.C3
            Structure9828.C4 = Data9828.C4


            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Forward Bonne on a south/west-positive grid. Parallels are concentric arcs of radius r0 −
    ''' M(φ), and each point's angle keeps true length along its parallel.
    ''' </summary>
    Public Shared Function BonneSO_From_Geographic_To_Cartesian(ByVal AsseA As Double, _
                                                    ByVal Ecc As Double, _
                                                    ByVal F0 As Double, _
                                                    ByVal L0 As Double, _
                                                    ByVal E0 As Double, _
                                                    ByVal N0 As Double, _
                                                    ByVal F As Double, _
                                                    ByVal L As Double, _
                                                    ByRef Sud As Double, _
                                                    ByRef Ovest As Double, ByVal s9828 As Bonne) As Boolean


        Try
            ' Ecc2 feeds m = cos φ/√(1 − e² sin² φ). The angle θ = a·m(L − L0)/ρ preserves the arc
            ' length along each parallel.
            Dim Ecc2 As Double = Ecc * Ecc
            Dim Sigma As Double
            Dim R As Double
            Dim m As Double
            Dim Theta As Double
            'equation 24-37 page 24-12
            Sigma = AsseA * (s9828.C1 * F - s9828.C2 * Sin(2 * F) + s9828.C3 * Sin(4 * F) - _
                    s9828.C4 * Sin(6 * F))
            'equation 24-40 page 24-13
            R = s9828.r0 - Sigma
            'equation 24-39 page 24-12
            m = Cos(F) / Sqrt(1 - Ecc2 * Sin(F) * Sin(F))
            'equation 24-44 page 24-13
            Theta = AsseA * m * (L - L0) / R
            'Easting of the point
            Ovest = E0 - R * Sin(Theta)
            'Northing of the point
            Sud = N0 - AsseA * s9828.m0 / Sin(F0) + R * Cos(Theta)

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Inverse Bonne from southing and westing. It finds the radius from the apex, turns the arc
    ''' length into latitude by the footpoint series, then gets longitude from the angle.
    ''' </summary>
    Public Shared Function BonneSO_From_Cartesian_To_Geographic(ByVal AsseA As Double, _
                                                      ByVal Ecc As Double, _
                                                      ByVal F0 As Double, _
                                                      ByVal L0 As Double, _
                                                      ByVal E0 As Double, _
                                                      ByVal N0 As Double, _
                                                      ByVal Sud As Double, _
                                                      ByVal Ovest As Double, _
                                                      ByRef F As Double, _
                                                      ByRef L As Double, ByVal s9828 As Bonne) As Boolean

        Try
            Dim Ecc2 As Double = Ecc * Ecc
            Dim DeltaE As Double
            Dim DeltaN As Double
            Dim Mu As Double
            Dim ecc1 As Double
            Dim ecc11 As Double
            Dim ecc12 As Double
            Dim ecc13 As Double
            Dim R As Double
            Dim m As Double
            Dim UU As Double
            Dim Ni1 As Double
            ' The sign flips turn westing and southing back into east/north-positive offsets.
            DeltaE = E0 - Ovest
            DeltaN = N0 - Sud
            'equation 24-40 page 24-13
            Mu = AsseA * s9828.m0 / Sin(F0) - DeltaN
            'equation 24-46 page 24-13
            R = Sign(F0) * Sqrt(DeltaE * DeltaE + Mu * Mu)
            'equation 24-42 page 24-13
            m = s9828.r0 - R
            'equation 24-9 page 24-3
            UU = m / (AsseA * s9828.C1)
            'equation 24-10 page 24-3
            ecc1 = (1 - Sqrt(1 - Ecc2)) / (1 + Sqrt(1 - Ecc2))
            ecc11 = ecc1 * ecc1
            ecc12 = ecc1 * ecc11
            ecc13 = ecc11 * ecc11
            'equation 24-9 page 24-3
            'Latitude
            F = UU + (3 * ecc1 / 2 - 27 * ecc12 / 32) * Sin(2 * UU) + (21 * ecc11 / 16 - 55 * _
                ecc13 / 32) * Sin(4 * UU) + 151 * ecc12 / 96 * Sin(6 * UU) + 1097 * ecc13 / 512 * _
                Sin(8 * UU)
            'equation 24-43 page 24-3
            Ni1 = Cos(F) / Sqrt(1 - Ecc2 * Sin(F) * Sin(F))
            'equation 24-44 page 24-13
            Dim Dxp As Double = DeltaE
            ' Mu is recomputed. For southern origins both the easting and Mu change sign, so the
            ' arctangent keeps its quadrant.
            Mu = AsseA * s9828.m0 / Sin(F0) - DeltaN
            If F0 < 0 Then
                Dxp = -Dxp
                Mu = DeltaN - AsseA * s9828.m0 / Sin(F0)
            End If
            'Longitude
            Dim ATan1 As Double = Atan(Dxp / Mu)
            ' Inverse of θ = a·m(L − L0)/ρ, with θ taken from the arctangent.
            L = L0 + R * ATan1 / (AsseA * Ni1)

            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function


    ''' <summary>
    ''' Constants for the modified azimuthal equidistant: ν0 at F0 and G = e·sin F0/√(1 − e²).
    ''' </summary>
    Public Shared Function GetModifiedAzimuthalEquidistant(ByVal AsseA As Double, _
                                                            ByVal Flat As Double, _
                                                            ByVal F0 As Double, _
                                                            ByRef AsseB As Double, _
                                                            ByRef Ecc As Double, _
                                                            ByRef Structure9832 As ModifiedAzimuthalEquidistant) As Boolean
        Try
            Dim ecc2 As Double
            Dim Data9832 As New ModifiedAzimuthalEquidistant

            AsseB = AsseA * (Flat - 1) / Flat
            ecc2 = 1 - AsseB * AsseB / (AsseA * AsseA)
            Ecc = Math.Sqrt(ecc2)

            Data9832.v0 = AsseA / Math.Sqrt(1 - ecc2 * Sin(F0) * Sin(F0))
            Data9832.G = Ecc * Sin(F0) / Math.Sqrt(1 - ecc2)

            Structure9832.v0 = Data9832.v0
            Structure9832.G = Data9832.G

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Forward: azimuth α and angular distance β from the origin, then the series radius Rm scaled
    ''' by ν0, laid out along α.
    ''' </summary>
    Public Shared Function ModifiedAzimuthalEquidistant_From_Geographic_To_Cartesian(ByVal AsseA As Double, _
                                                                  ByVal Ecc As Double, _
                                                                  ByVal F0 As Double, _
                                                                  ByVal L0 As Double, _
                                                                  ByVal E0 As Double, _
                                                                  ByVal N0 As Double, _
                                                                  ByVal F As Double, _
                                                                  ByVal L As Double, _
                                                                  ByRef Nord As Double, _
                                                                  ByRef Est As Double, ByVal s9832 As ModifiedAzimuthalEquidistant) As Boolean


        Try
            Dim Ecc2 As Double = Ecc * Ecc
            Dim DeltaL As Double
            Dim theta As Double
            Dim alfa As Double
            Dim p As Double
            Dim beta As Double
            Dim Rm As Double
            'equation 27-36 page 27-16
            DeltaL = L - L0
            ' ν at the point, used in the latitude parameter θ.
            Dim Ni As Double = AsseA / Math.Sqrt(1 - Ecc2 * Math.Sin(F) * Math.Sin(F))
            'equation 27-73 page 27-73, Deformation parameters
            theta = Atan((1 - Ecc2) * Math.Tan(F) + Ecc2 * s9832.v0 * Math.Sin(F0) / (Ni * Math.Cos(F)))
            'equation 27-74 page 27-73, Deformation parameters
            alfa = Atan(Math.Sin(DeltaL) / (Math.Cos(F0) * Math.Tan(theta) - Math.Sin(F0) * Math.Cos(DeltaL)))
            p = Ecc * Math.Cos(F0) * Math.Cos(alfa) / Math.Sqrt(1 - Ecc2)
            ' sin α = 0 puts the point on the origin meridian, where the next formula divides by
            ' zero. β then comes from the latitude difference, signed by cos α.
            If Math.Sin(alfa) = 0 Then
                beta = Math.Asin(Math.Cos(F0) * Math.Sin(theta) - Math.Sin(F0) * Math.Cos(theta)) * Math.Sign(Math.Cos(alfa))
            Else
                beta = Math.Asin(Math.Sin(DeltaL) * Math.Cos(theta) / Math.Sin(alfa))
            End If
            'equation 27-72 page 27-16
            Rm = s9832.v0 * beta * (1 - beta * beta * p * p * (1 - p * p) / 6 + beta * beta * beta / 8 * s9832.G * p * (1 - 2 * p * p) + beta * beta * beta * beta / 120 _
                        * (p * p * (4 - 7 * p * p) - 3 * s9832.G * s9832.G * (1 - 7 * p * p)))
            ' Azimuth is measured clockwise from grid north: sin α gives easting and cos α
            ' northing.
            Est = E0 + Rm * Math.Sin(alfa)
            Nord = N0 + Rm * Math.Cos(alfa)

            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function
    Public Shared Function ModifiedAzimuthalEquidistant_From_Cartesian_To_Geographic(ByVal AsseA As Double, _
                                                                    ByVal Ecc As Double, _
                                                                    ByVal F0 As Double, _
                                                                    ByVal L0 As Double, _
                                                                    ByVal E0 As Double, _
                                                                    ByVal N0 As Double, _
                                                                    ByVal Nord As Double, _
                                                                    ByVal Est As Double, _
                                                                    ByRef F As Double, _
                                                                    ByRef L As Double, ByVal s9832 As ModifiedAzimuthalEquidistant) As Boolean
        Try
            Dim Ecc2 As Double = Ecc * Ecc
            Dim DeltaE As Double
            Dim DeltaN As Double
            Dim Rv As Double
            Dim alfa As Double
            Dim c As Double
            Dim A As Double
            Dim beta1 As Double
            Dim beta2 As Double
            Dim beta As Double
            Dim temp As Double

            DeltaE = Est - E0
            DeltaN = Nord - N0
            'equation 27-75 page 27-17
            Rv = Math.Sqrt(DeltaE * DeltaE + DeltaN * DeltaN)
            'equation 27-76 page 27-17
            alfa = Math.Atan2(DeltaE, DeltaN)
            ' c and A are the series parameters along the azimuth α.
            c = -Ecc2 * Math.Cos(F0) * Math.Cos(F0) * Math.Cos(alfa) * Math.Cos(alfa) / (1 - Ecc2)
            A = 3 * Ecc2 * (1 - c) * Math.Sin(F0) * Math.Cos(F0) * Math.Cos(alfa) / (1 - Ecc2)
            'equation 27-78 page 27-17
            beta1 = Rv / s9832.v0
            'equation 27-77 page 27-17
            'Approximate value of the angle of deformation corresponding
            ' to the direction joining the point to be converted to the center of the projection.
            temp = beta1 - c * (1 + c) * beta1 * beta1 * beta1 / 6 - A * (1 + 3 * c) * beta1 _
                   * beta1 * beta1 * beta1 / 24
            ' beta2 is a factor near 1 used in the latitude formula.
            beta2 = 1 - c * temp * temp / 2 - A * temp * temp * temp / 6
            ' β from the spherical law of cosines with the corrected angular distance.
            beta = Math.Asin(Math.Sin(F0) * Math.Cos(temp) + Math.Cos(F0) * Math.Sin(temp) * Math.Cos(alfa))

            'equation 27-79 page 27-17
            'Latitude
            F = Atan((1 - Ecc2 * beta2 * Math.Sin(F0) / Math.Sin(beta)) * Math.Tan(beta) / (1 - Ecc2))
            '(equation 27-80 page 27-17)
            'Longitude 
            L = L0 + Asin(Math.Sin(alfa) * Math.Sin(temp) / Math.Cos(beta))

            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function


    ''' <summary>
    ''' Constants for the Guam projection: the meridian-arc coefficients with M0 at F0 for the
    ''' forward, and e1 with footpoint coefficients Ce1–Ce4 for the inverse.
    ''' </summary>
    Public Shared Function GetGuamProjection(ByVal AsseA As Double, _
                                                ByVal Flat As Double, _
                                                ByVal F0 As Double, _
                                                ByRef AsseB As Double, _
                                                ByRef Ecc As Double, _
                                                ByRef Structure9831 As GuamProjection) As Boolean
        Try
            Dim ecc2 As Double
            Dim ecc4 As Double
            Dim ecc6 As Double
            Dim ecc1 As Double
            Dim ecc11 As Double
            Dim ecc12 As Double
            Dim ecc13 As Double
            Dim Data9831 As New GuamProjection

            AsseB = AsseA * (Flat - 1) / Flat
            ecc2 = 1 - AsseB * AsseB / (AsseA * AsseA)
            Ecc = Math.Sqrt(ecc2)

            ecc4 = ecc2 * ecc2
            ecc6 = ecc2 * ecc4

            Data9831.C1 = 1 - ecc2 / 4 - 3 * ecc4 / 64 - 5 * ecc6 / 256
            Data9831.C2 = 3 * ecc2 / 8 + 3 * ecc4 / 32 + 45 * ecc6 / 1024
            Data9831.C3 = 15 * ecc4 / 256 + 45 * ecc6 / 1024
            Data9831.C4 = 35 * ecc6 / 3072
            'equation 11-17 pag 11-7
            Data9831.M0 = AsseA * (Data9831.C1 * F0 - Data9831.C2 * Sin(2 * F0) + _
                        Data9831.C3 * Sin(4 * F0) - Data9831.C4 * Sin(6 * F0))

            ' Function parameters
            'equation 11-13 page 11-7
            Data9831.e1 = (1 - Sqrt(1 - ecc2)) / (1 + Sqrt(1 - ecc2))
            ecc1 = Data9831.e1
            ecc11 = ecc1 * ecc1
            ecc12 = ecc1 * ecc11
            ecc13 = ecc11 * ecc11
            ' Ce1–Ce4 are the footpoint-latitude coefficients that the Cassini and Bonne inverses
            ' compute inline.
            Data9831.Ce1 = 3 * ecc1 / 2 - 27 * ecc12 / 32

            Data9831.Ce2 = 21 * ecc11 / 16 - 55 * ecc13 / 32
            Data9831.Ce3 = 151 * ecc12 / 96
            Data9831.Ce4 = 1097 * ecc13 / 512

            'Coefficents
            Structure9831.M0 = Data9831.M0
            Structure9831.e1 = Data9831.e1
            Structure9831.C1 = Data9831.C1
            Structure9831.C2 = Data9831.C2
            Structure9831.C3 = Data9831.C3
            Structure9831.C4 = Data9831.C4
            Structure9831.Ce1 = Data9831.Ce1
            Structure9831.Ce2 = Data9831.Ce2
            Structure9831.Ce3 = Data9831.Ce3
            Structure9831.Ce4 = Data9831.Ce4

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Forward Guam. Easting is the parallel arc ν·cos φ·Δλ, and northing is the meridian arc from
    ''' F0 plus the bend x²·tan φ/(2ν).
    ''' </summary>
    Public Shared Function GuamProjection_From_Geographic_To_Cartesian(ByVal AsseA As Double, _
                                                   ByVal Ecc As Double, _
                                                   ByVal F0 As Double, _
                                                   ByVal L0 As Double, _
                                                   ByVal E0 As Double, _
                                                   ByVal N0 As Double, _
                                                   ByVal F As Double, _
                                                   ByVal L As Double, _
                                                   ByRef Nord As Double, _
                                                   ByRef Est As Double, ByVal s9831 As GuamProjection) As Boolean


        Try
            Dim Ecc2 As Double = Ecc * Ecc
            Dim Sigma As Double
            Dim YP As Double
            'equation 11-19 page 11-7
            'Meridian arc from the equator to the location
            Sigma = AsseA * (s9831.C1 * F - s9831.C2 * Sin(2 * F) + s9831.C3 * Sin(4 * F) - _
                             s9831.C4 * Sin(6 * F))
            'equation 11-20 page 11-7
            YP = AsseA * (L - L0) * Cos(F) / Sqrt(1 - Ecc2 * Sin(F) * Sin(F))
            'Guam Easting of the point
            Est = E0 + YP
            'Guam Northing of the point
            Nord = N0 + Sigma - s9831.M0 + YP * YP * Tan(F) * Sqrt(1 - Ecc2 * Sin(F) * _
                   Sin(F)) / (2 * AsseA)

            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function
    ''' <summary>
    ''' Inverse Guam. Three passes each remove the quadratic bend at the latest latitude, then apply
    ''' the footpoint series.
    ''' </summary>
    Public Shared Function GuamProjection_From_Cartesian_To_Geographic(ByVal AsseA As Double, _
                                                     ByVal Ecc As Double, _
                                                     ByVal F0 As Double, _
                                                     ByVal L0 As Double, _
                                                     ByVal E0 As Double, _
                                                     ByVal N0 As Double, _
                                                     ByVal Nord As Double, _
                                                     ByVal Est As Double, _
                                                     ByRef F As Double, _
                                                     ByRef L As Double, ByVal s9831 As GuamProjection) As Boolean
        Try
            Dim Ecc2 As Double = Ecc * Ecc
            Dim DeltaE As Double
            Dim DeltaN As Double
            Dim i As Integer
            ' DeltaE
            DeltaE = Est - E0
            ' DeltaN
            DeltaN = Nord - N0

            'latitude
            'equation 11-22
            F = F0
            ' Three passes starting from F0, with no tolerance test.
            For i = 1 To 3
                Dim Mi1 As Double = s9831.M0 + DeltaN - (DeltaE * DeltaE * Tan(F) * Sqrt(1 - Ecc2 * Sin(F) * Sin(F))) / (2 * AsseA)
                ' Rectifying latitude μ = M/(a·C1).
                Dim Fi1 As Double = Mi1 / (AsseA * s9831.C1)
                F = Fi1 + s9831.Ce1 * Sin(2 * Fi1) + s9831.Ce2 * Sin(4 * Fi1) + s9831.Ce3 * Sin(6 * Fi1) + s9831.Ce4 * Sin(8 * Fi1)
            Next

            'longitude
            'equation 11-23
            L = L0 + (DeltaE * Sqrt(1 - Ecc2 * Sin(F) * Sin(F))) / (AsseA * Cos(F))

            Return True
        Catch ex As Exception
            Return False
        End Try


    End Function

    ''' <summary>
    ''' Constants for the Rosenmund oblique Mercator: the sphere radius R, the exponent alfa, the
    ''' sphere latitude b0 of the origin, and K aligning isometric latitudes at F0. Only the
    ''' ellipsoid, F0 and k0 enter these values.
    ''' </summary>
    Public Shared Function GetRosenmundObliqueMercator(ByVal AsseA As Double, ByVal Flat As Double, ByVal F0 As Double, _
                                                        ByVal L0 As Double, ByRef AsseB As Double, ByRef Ecc As Double, _
                                                        ByVal Az As Double, ByVal k0 As Double, _
                                                        ByRef Structure9815 As RosenmundObliqueMercator) As Boolean
        Try
            Dim ecc2 As Double
            Dim COSf04 As Double
            Dim Data9815 As New RosenmundObliqueMercator

            AsseB = AsseA * (Flat - 1) / Flat
            ecc2 = 1 - AsseB * AsseB / (AsseA * AsseA)
            Ecc = Math.Sqrt(ecc2)

            COSf04 = Math.Cos(F0) ^ 4
            Dim SinF0 As Double = Math.Sin(F0)
            ' Gaussian sphere radius at F0, scaled by k0.
            Data9815.R = k0 * AsseA * Math.Sqrt(1 - ecc2) / (1 - ecc2 * SinF0 * SinF0)
            ' Same exponent form as B in GetKrovak.
            Data9815.alfa = Sqrt(1 + ecc2 / (1 - ecc2) * COSf04)
            Data9815.b0 = Asin(SinF0 / Data9815.alfa)
            ' K = ψ_sphere(b0) − alfa·ψ_ellipsoid(F0), so F0 maps exactly to b0 in the forward
            ' function.
            Data9815.K = Log(Tan(PI / 4 + Data9815.b0 / 2)) - Data9815.alfa * _
                            Log(Tan(PI / 4 + F0 / 2)) + _
                            Data9815.alfa * Ecc / 2 * Log((1 + Ecc * SinF0) / (1 - Ecc * SinF0))

            Structure9815.R = Data9815.R
            Structure9815.b0 = Data9815.b0
            Structure9815.alfa = Data9815.alfa
            Structure9815.K = Data9815.K

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Forward: ellipsoid to sphere, a rotation by b0 putting the origin on the oblique equator,
    ''' then Mercator on the oblique sphere scaled by R.
    ''' </summary>
    Public Shared Function RosenmundObliqueMercator_From_Geographic_To_Cartesian(ByVal AsseA As Double, _
                                                       ByVal Ecc As Double, _
                                                       ByVal L0 As Double, _
                                                       ByVal Az As Double, _
                                                       ByVal ARS As Double, _
                                                       ByVal E0 As Double, _
                                                       ByVal N0 As Double, _
                                                       ByVal Fl As Double, _
                                                       ByVal Ll As Double, _
                                                       ByRef Nord As Double, _
                                                       ByRef Est As Double, ByVal s9815 As RosenmundObliqueMercator) As Boolean

        Try
            Dim lb0 As Double = s9815.b0
            Dim alfa As Double = s9815.alfa
            Dim Qt As Double
            Dim u As Double
            Dim b As Double
            Dim Phi As Double
            Dim Delta As Double

            'Formula 87 page 15-9 (Pag 15-7 Pf=Pf-Pti)
            Qt = alfa * Log(Tan(PI / 4 + Fl / 2)) - alfa * Ecc / 2 * _
                Log((1 + Ecc * Sin(Fl)) / (1 - Ecc * Sin(Fl))) + s9815.K
            ' Sphere latitude u from the isometric value Qt.
            u = 2 * (Atan(E ^ Qt) - PI / 4)
            ' Sphere longitude offset: alfa times the ellipsoid offset.
            Delta = alfa * (Ll - L0)
            'Formula 90 page 15-8

            'longitude on the oblique sphere
            Phi = Atan(Sin(Delta) / (Sin(lb0) * Tan(u) + Cos(lb0) * Cos(Delta)))
            'latitude on the oblique sphere
            b = Asin(Cos(lb0) * Sin(u) - Sin(lb0) * Cos(u) * Cos(Delta))

            ' Easting is R times the oblique longitude; northing is R·atanh(sin b), the Mercator
            ' value of b.
            Est = s9815.R * Phi + E0
            Nord = s9815.R / 2 * Log((1 + Sin(b)) / (1 - Sin(b))) + N0

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function
    Public Shared Function RosenmundObliqueMercator_From_Cartesian_To_Geographic(ByVal AsseA As Double, _
                                                       ByVal Ecc As Double, _
                                                       ByVal L0 As Double, _
                                                       ByVal Az As Double, _
                                                       ByVal ARS As Double, _
                                                       ByVal E0 As Double, _
                                                       ByVal N0 As Double, _
                                                       ByVal Nord As Double, _
                                                       ByVal Est As Double, _
                                                       ByRef Fl As Double, _
                                                       ByRef Ll As Double, ByVal s9815 As RosenmundObliqueMercator) As Boolean

        Try
            Dim tau As Double
            Dim b As Double
            Dim i As Integer
            Dim Q As Double
            Dim U39 As Double
            Dim Lb39 As Double
            ' VB names ignore case, so the local e hides Math.E; the base of the powers below is
            ' therefore written as a numeric literal.
            Dim e As Double = Est - E0
            Dim f As Double = Nord - N0
            'equation 15-2 page 15-9
            tau = e / s9815.R
            ' Oblique-sphere latitude from the Mercator northing.
            U39 = 2 * (Atan(2.718281828459045 ^ (f / s9815.R)) - PI / 4)
            ' Rotation by b0 back to the normal sphere.
            b = Asin(Cos(s9815.b0) * Sin(U39) + Sin(s9815.b0) * Cos(U39) * Cos(tau))

            Lb39 = Atan(Sin(tau) / (Cos(s9815.b0) * Cos(tau) - Sin(s9815.b0) * Tan(U39)))
            ' Undoes the alfa scaling of longitude.
            Ll = L0 + Lb39 / s9815.alfa
            Fl = b
            ' Ten fixed-point passes starting from the sphere latitude, with no tolerance test.
            For i = 1 To 10
                ' Q is the ellipsoid isometric latitude: the sphere value minus K, divided by
                ' alfa, plus e·atanh(e·sin φ), written as ln tan(π/4 + asin(e·sin φ)/2).
                Q = 1 / s9815.alfa * (Log(Tan(PI / 4 + b / 2)) - s9815.K) + Ecc * _
                    Log(Tan(PI / 4 + Asin(Ecc * Sin(Fl)) / 2))
                Fl = 2 * Atan(2.718281828459045 ^ (Q)) - PI / 2
            Next i

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Formats decimal-degree latitude and longitude as degrees°minutes'seconds" strings with N/S
    ''' and E/W suffixes, seconds rounded to Nsec decimals. F and L are ByVal, so taking absolute
    ''' values does not affect the caller.
    ''' </summary>
    Public Shared Function Convert_Lat_Long_To_Sexagesimal(ByVal F As Double, _
                                                       ByVal L As Double, _
                                                        ByRef Latid As String, _
                                                        ByRef Longi As String, ByVal Nsec As Integer) As Boolean
        'Converte le coordinate geografiche dal sistema decimale a quello sessagesimale
        Dim ADssec As Double
        Dim Nssec As Integer
        Dim Lx As Double
        Dim LXEP As Double
        Dim LL As Integer
        Dim FFN As String
        Dim LLN As String
        Dim ADEg As Integer
        Dim ADP As Integer
        Dim ALEg As Integer
        Dim ALP As Integer
        Dim nfI As Globalization.NumberFormatInfo

        Try

            ' A clone of the UI culture's number format, so the changes below stay local. Nsec
            ' outside 0–99 makes the next assignment throw, and the function returns False.
            nfI = System.Globalization.CultureInfo.CurrentUICulture.NumberFormat.Clone

            ' The "F" format reads NumberDecimalDigits, so the seconds show exactly Nsec decimals
            ' with a dot separator.
            nfI.NumberDecimalDigits = Nsec
            nfI.NumberDecimalSeparator = "."
            LL = 1
            If F < 0 Then LL = -1

            F = Abs(F)
            ' Int is a floor, but F is already non-negative here, so it just drops the fraction.
            ADEg = Int(F)
            LXEP = (F - ADEg) * 60
            ADP = Int(LXEP)

            ADssec = (LXEP - ADP) * 60

            ' Seconds are scaled to whole units of the last decimal and rounded half up. Reaching
            ' 60 wraps them to 0 and carries a minute: 59.996 s with Nsec = 2 gives 6000. For Nsec
            ' of about 8 or more, the scaled value can exceed Integer range and throw.
            Nssec = Int(ADssec * 10 ^ Nsec + 0.5)
            If Nssec = 60 * 10 ^ Nsec Then
                ADssec = 0
                ADP = ADP + 1
            End If
            ' Carries 60 minutes, possibly produced by the seconds carry, into the degrees.
            If ADP = 60 Then
                ADP = 0
                ADEg = ADEg + 1
            End If

            FFN = ADEg.ToString
            ' Latitude degrees are padded to two digits; minutes below get the same treatment.
            If Len(FFN) = 1 Then FFN = "0" + FFN

            LLN = ADP.ToString
            If Len(LLN) = 1 Then LLN = "0" + LLN

            ' Chr(34) supplies the double-quote seconds mark. Seconds are not zero-padded, so 5.5
            ' s prints as 5.50.
            Latid = FFN + "°" + LLN + "'" + ADssec.ToString("F", nfI) + Chr(34)

            If LL = 1 Then Latid = Latid + "N"
            If LL = -1 Then Latid = Latid + "S"

            LL = 1
            If L < 0 Then LL = -1

            L = Abs(L)
            ALEg = Int(L)
            LXEP = (L - ALEg) * 60
            ALP = Int(LXEP)

            Lx = (LXEP - ALP) * 60

            ' Same rounding carry as for latitude, done inline without an Integer variable.
            If Int(Lx * 10 ^ Nsec + 0.5) = 60 * 10 ^ Nsec Then
                Lx = 0
                ALP = ALP + 1
            End If
            If ALP = 60 Then
                ALP = 0
                ALEg = ALEg + 1
            End If

            FFN = ALEg.ToString
            ' Longitude degrees are padded to three digits: 5 becomes 005 and 45 becomes 045.
            If ALEg < 10 Then
                FFN = "00" + FFN
            ElseIf ALEg < 100 Then
                FFN = "0" + FFN
            End If


            LLN = ALP.ToString
            If Len(LLN) = 1 Then LLN = "0" + LLN


            Longi = FFN + "°" + LLN + "'" + Lx.ToString("F", nfI) + Chr(34)

            If LL = 1 Then Longi = Longi + "E"
            If LL = -1 Then Longi = Longi + "W"


            Return True
        Catch ex As Exception

            Return False
        End Try
    End Function
    ''' <summary>
    ''' Formats one signed decimal-degree angle as degrees°minutes'seconds" with the sign on the
    ''' degrees, using the same rounding and carries as the latitude/longitude formatter.
    ''' </summary>
    Public Shared Function Convert_Angle_To_Sexagesimal(ByVal F As Double, _
                                                      ByRef SAngle As String, ByVal Nsec As Integer) As Boolean
        'Converte un angolo dal sistema decimale a quello sessagesimale
        Dim ADssec As Double
        Dim Nssec As Integer
        Dim LXEP As Double
        Dim LL As Integer
        Dim FFN As String
        Dim LLN As String
        Dim ADEg As Integer
        Dim ADP As Integer
        Dim nfI As Globalization.NumberFormatInfo

        Try

            nfI = System.Globalization.CultureInfo.CurrentUICulture.NumberFormat.Clone

            nfI.NumberDecimalDigits = Nsec
            nfI.NumberDecimalSeparator = "."
            LL = 1
            If F < 0 Then LL = -1

            F = Abs(F)
            ADEg = Int(F)
            LXEP = (F - ADEg) * 60
            ADP = Int(LXEP)

            ADssec = (LXEP - ADP) * 60

            Nssec = Int(ADssec * 10 ^ Nsec + 0.5)
            If Nssec = 60 * 10 ^ Nsec Then
                ADssec = 0
                ADP = ADP + 1
            End If
            If ADP = 60 Then
                ADP = 0
                ADEg = ADEg + 1
            End If
            ' The sign goes back onto the degree count only after the carries.
            ADEg = LL * ADEg

            FFN = ADEg.ToString
            If Len(FFN) = 1 Then FFN = "0" + FFN
            ' Between −1° and 0 the degree count is 0 and carries no sign, so a minus is prefixed
            ' here: −0.5 gives -00°30'0.00". A value such as −5 already has two characters and
            ' stays unpadded.
            If LL = -1 And ADEg = 0 Then FFN = "-" + FFN

            LLN = ADP.ToString
            If Len(LLN) = 1 Then LLN = "0" + LLN

            SAngle = FFN + "°" + LLN + "'" + ADssec.ToString("F", nfI) + Chr(34)


            Return True
        Catch ex As Exception

            Return False
        End Try
    End Function


    ''' <summary>
    ''' Complex product (a + bi)(c + di) = (ac − bd) + (ad + bc)i. Both inputs are read into locals
    ''' first, so the output may be the same variable as an input.
    ''' </summary>
    Public Shared Function ProdottoComplex(ByVal ComplexIn1 As Complex, ByVal ComplexIn2 As Complex, ByRef ComplexOut As Complex) As Boolean
        Dim A As Double = ComplexIn1.Reale
        Dim c As Double = ComplexIn2.Reale
        Dim b As Double = ComplexIn1.Immag
        Dim d As Double = ComplexIn2.Immag
        Try
            ComplexOut.Reale = A * c - b * d
            ComplexOut.Immag = A * d + c * b
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Complex sum, real and imaginary parts separately.
    ''' </summary>
    Public Shared Function SommaComplex(ByVal ComplexIn1 As Complex, ByVal ComplexIn2 As Complex, ByRef ComplexOut As Complex) As Boolean
        Dim A As Double = ComplexIn1.Reale
        Dim c As Double = ComplexIn2.Reale
        Dim b As Double = ComplexIn1.Immag
        Dim d As Double = ComplexIn2.Immag
        Try
            ComplexOut.Reale = A + c
            ComplexOut.Immag = b + d
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Complex quotient (a + bi)/(c + di): multiplies by the conjugate, hence d = −d, and divides
    ''' by c² + d². A zero divisor gives NaN or infinities, not an exception.
    ''' </summary>
    Public Shared Function DivideComplex(ByVal ComplexIn1 As Complex, ByVal ComplexIn2 As Complex, ByRef ComplexOut As Complex) As Boolean
        Dim A As Double = ComplexIn1.Reale
        Dim c As Double = ComplexIn2.Reale
        Dim b As Double = ComplexIn1.Immag
        Dim d As Double = ComplexIn2.Immag
        Try
            Dim barcx As Double = c * c + d * d
            d = -d
            ComplexOut.Reale = (A * c - b * d) / barcx
            ComplexOut.Immag = (A * d + c * b) / barcx
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
End Class
