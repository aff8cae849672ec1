''' <summary>
''' Holds shared geo state as public module members, so any code in the assembly reads and writes
''' them directly, with no instance. The constants fix file names, folder names, symbol keys,
''' reference-system labels and unit suffixes at compile time, so changing one changes every path or
''' lookup built from it. The numbered Message fields all start empty and stay so until other code
''' assigns them, so anything shown from them before then is blank. Nothing here locks access, so
''' threads writing the same field can overwrite each other.
''' </summary>
Friend Module GeoResources

    ''' <summary>
    ''' String fields with no initializer start as Nothing, not as an empty string. VB's = and
    ''' &lt;&gt; treat Nothing and "" as equal, but calling .Length, .Trim or a similar member on
    ''' such a field throws NullReferenceException until it is assigned.
    ''' </summary>
    Public GeoText1, GeoText2 As String
    ''' <summary>
    ''' Boolean fields start as False and Integer fields as 0 until assigned.
    ''' </summary>
    Public GeoFlag1 As Boolean
    ''' <summary>
    ''' Starts at 2.0. Because it is a Double, integer arithmetic with it is widened, e.g. 3 *
    ''' DefaultScale gives the Double 6.0, and using it with the integer-division operator \ needs
    ''' an explicit conversion.
    ''' </summary>
    Public DefaultScale As Double = 2
    Public GeoText3 As String
    ''' <summary>
    ''' Encoding.Default follows the system's current ANSI code page, not a fixed encoding such as
    ''' UTF-8. Text read or written through this field therefore depends on the device's regional
    ''' settings, and an accented character can come back altered when a file moves to a system with
    ''' another code page. Replace it before the first read if a fixed encoding is wanted.
    ''' </summary>
    Public TextEncoding As System.Text.Encoding = System.Text.Encoding.Default
    ''' <summary>
    ''' References to text boxes owned by a form. They are Nothing until assigned, and as shared
    ''' fields they keep those controls reachable while set. Like any Windows Forms control, they
    ''' may only be touched from the thread that created them.
    ''' </summary>
    Public PrimaryTextBox, SecondaryTextBox As System.Windows.Forms.TextBox
    Public GeoText4 As String
    Public GeoFlag2, GeoFlag3 As Boolean
    ''' <summary>
    ''' Nothing until some code stores a form here. Callers that use it as a dialog owner or call
    ''' Invoke on it need it set, and need its window handle created first.
    ''' </summary>
    Public MainForm As System.Windows.Forms.Form
    Public GeoText5 As String
    ''' <summary>
    ''' Unlike GeoText5 just above, this field starts as "" rather than Nothing, so its .Length is 0
    ''' and string methods work on it before any assignment.
    ''' </summary>
    Public GeoText6 As String = ""
    Public GeoFlag4 As Boolean
    ''' <summary>
    ''' An array declared without a size stays Nothing until ReDim or assignment. UBound, .Length
    ''' and For Each on it throw until then, so code that may run first must test
    ''' IsNothing(GeoList).
    ''' </summary>
    Public GeoList() As String
    Public GeoText7, GeoText8 As String
    Public GeoText9, GeoText10 As String
    Public GeoText11 As String
    Public GeoFlag5 As Boolean
    Public GeoText12, GeoText13 As String
    ''' <summary>
    ''' Integer field. Results above Integer.MaxValue (2,147,483,647) raise OverflowException under
    ''' VB's default checked arithmetic rather than wrapping.
    ''' </summary>
    Public GeoNumber1 As Integer
    Public GeoText14, GeoText15 As String
    Public GeoText16 As String
    Public GeoNumber2 As Integer
    Public GeoText17, GeoText18 As String
    Public GeoText19, GeoText20 As String
    Public GeoText21 As String
    Public GeoFlag6 As Boolean
    Public GeoText22, GeoText23 As String

    ''' <summary>
    ''' A bare name with no path separator, so it has to be joined to a parent path, e.g.
    ''' Path.Combine("\Base", AppFolderName) gives "\Base\ObsatoR2W".
    ''' </summary>
    Public Const AppFolderName As String = "ObsatoR2W"

    'GEO
    Public Const CoordinateFileName As String = "geo_cpha.txt"
    ''' <summary>
    ''' The geo_ text files share one pattern: the geo_ prefix, a four-letter tag, then .txt. The
    ''' two card names below end in .gfd instead.
    ''' </summary>
    Public Const WorkParamsFileName As String = "geo_wpar.txt"  ' parametri config
    Public Const WorkFolderFileName As String = "geo_wfol.txt"

    ''' <summary>
    ''' Image names rather than text files; the two differ only in their digit.
    ''' </summary>
    Public Const ColorImage1FileName As String = "color_1.png" ' icona verde
    Public Const ColorImage2FileName As String = "color_2.png" ' icona rossa
    Public Const InfoFileName As String = "geo_info.txt"
    Public Const LayerFileName As String = "geo_laye.txt"
    ''' <summary>
    ''' Uses the .gfd extension, so a search pattern such as "geo_*.txt" does not match it.
    ''' </summary>
    Public Const CardFileName As String = "geo_card.gfd"
    ''' <summary>
    ''' Differs from CardFileName only by _copy before the extension, so both can sit in one folder.
    ''' The pattern "geo_card*.gfd" matches both.
    ''' </summary>
    Public Const CardCopyFileName As String = "geo_card_copy.gfd"
    Public Const DirectionFileName As String = "geo_dire.txt"
    Public Const IntersectionFileName As String = "geo_inte.txt"
    Public Const ExtraPointFileName As String = "geo_extp.txt"
    Public Const ObstacleFileName As String = "geo_obes.txt"
    Public Const TransformParamsFileName As String = "geo_tpar.txt"
    Public Const PostProcessGpsFileName As String = "geo_pgps.txt" 'post process gps
    Public Const ParametersFileName As String = "geo_para.txt"
    ''' <summary>
    ''' ParametersFileName and ParameterListFileName differ only in the last letter of the tag (para
    ''' vs parl). Swapping them opens the other file with no compile-time error.
    ''' </summary>
    Public Const ParameterListFileName As String = "geo_parl.txt"
    Public Const LayerSymbolFileName As String = "geo_lsym.txt"
    Public Const LocalListFileName As String = "geo_locl.txt"  'list of local
    Public Const TransformationListFileName As String = "geo_trft.txt"  'list of transformation file

    ''' <summary>
    ''' Symbol keys share the sym_ prefix, are all lowercase and carry no extension. An ordinal,
    ''' case-sensitive comparison with "Sym_Circle" does not match CircleSymbol.
    ''' </summary>
    Public Const CircleSymbol As String = "sym_circle" ' icone simboli
    Public Const CrossSymbol As String = "sym_cross"
    Public Const TriangleSymbol As String = "sym_triangle"
    Public Const SquareSymbol As String = "sym_square"
    ''' <summary>
    ''' Filled variants insert "fill" after the prefix, e.g. "sym_square" becomes "sym_fillsquare".
    ''' Removing "fill" from any filled key here therefore gives its outline key.
    ''' </summary>
    Public Const FillSquareSymbol As String = "sym_fillsquare"

    Public Const RhombusSymbol As String = "sym_rhombus"
    Public Const FillRhombusSymbol As String = "sym_fillrhombus"
    Public Const FillTriangleSymbol As String = "sym_filltriangle"
    Public Const FillCircleSymbol As String = "sym_fillcircle"
    ''' <summary>
    ''' Has no filled counterpart here. Its tag starts with "square", so a StartsWith("sym_square")
    ''' test matches both this key and SquareSymbol.
    ''' </summary>
    Public Const SquareCrossSymbol As String = "sym_squarecross"

    'names directory
    Public Const JobsFolder As String = "Jobs"
    ''' <summary>
    ''' Folder names are single segments without separators and must be joined to a parent, e.g.
    ''' Path.Combine("\Base", MapsFolder) gives "\Base\Maps".
    ''' </summary>
    Public Const MapsFolder As String = "Maps"
    Public Const PostprocessingFolder As String = "Postprocessing"
    Public Const ImagesFolder As String = "Images"
    Public Const DataFolder As String = "Data"
    Public Const TempFolder As String = "Temp"
    ''' <summary>
    ''' Mixed case. Windows file lookups ignore case, but comparing directory names in code needs a
    ''' case-insensitive comparer to match "SupportGIS" reliably.
    ''' </summary>
    Public Const SupportGisFolder As String = "SupportGIS"
    Public Const GridsFolder As String = "Grids"
    Public Const GeoidsFolder As String = "Geoids"
    Public Const LanguageFolder As String = "Language"
    Public Const FontsFolder As String = "Fonts"
    Public Const AntennaFolder As String = "Antenna"

    ''' <summary>
    ''' Reference-system labels used as display and lookup text. They contain spaces, a hyphen and
    ''' parentheses, so a list or file matched against them must hold the same characters exactly;
    ''' "Italia-Roma 40" without the spaces does not match.
    ''' </summary>
    Public Const DatumItalyRoma40 As String = "Italia - Roma 40"
    Public Const ItalyWestZone As String = "Italy Fuso Ovest"
    ''' <summary>
    ''' The two zone labels here differ only in their last word (Ovest, Est), and the two UTM labels
    ''' below only in the zone number (32N, 33N).
    ''' </summary>
    Public Const ItalyEastZone As String = "Italy Fuso Est"
    Public Const UtmZone32N As String = "UTM zone 32N"
    Public Const UtmZone33N As String = "UTM zone 33N"
    ''' <summary>
    ''' Unlike the labels above, this names an ellipsoid (the International 1924, also known as
    ''' Hayford) rather than a datum or a projection zone.
    ''' </summary>
    Public Const International1924Hayford As String = "International 1924 (Hayford)"

    Public GeoText24, GeoText25 As String

    ''' <summary>
    ''' Unit suffixes already include their parentheses, so a caption is built by plain
    ''' concatenation: "Area " &amp; SquareMetersUnit gives "Area (mq)".
    ''' </summary>
    Public Const MetersUnit As String = "(m)"
    Public Const MillimetersUnit As String = "(mm)"
    Public Const SquareMetersUnit As String = "(mq)"
    Public Const KilometersUnit As String = "(km)"
    Public Const FeetUnit As String = "(ft)"
    ''' <summary>
    ''' Capital I: this suffix shows as "(In)", unlike the lowercase of the others, so a
    ''' case-sensitive match on "(in)" fails.
    ''' </summary>
    Public Const InchesUnit As String = "(In)" 'pollici
    Public Const SquareFeetUnit As String = "(ftq)"
    Public Const MilesUnit As String = "(mi)"

    ''' <summary>
    ''' Message slots are separate fields numbered 001 to 569 with zero padding so they sort in
    ''' number order. Each starts as "", so it can be shown or concatenated before being filled,
    ''' giving empty text rather than an exception.
    ''' </summary>
    Public Message001 As String = ""
    Public Message002 As String = ""
    Public Message003 As String = ""
    Public Message004 As String = ""
    Public Message005 As String = ""
    Public Message006 As String = ""
    Public Message007 As String = ""
    Public Message008 As String = ""
    Public Message009 As String = ""
    Public Message010 As String = ""
    Public Message011 As String = ""
    Public Message012 As String = ""
    Public Message013 As String = ""
    Public Message014 As String = ""
    Public Message015 As String = ""
    Public Message016 As String = ""
    Public Message017 As String = ""
    Public Message018 As String = ""
    Public Message019 As String = ""
    Public Message020 As String = ""
    Public Message021 As String = ""
    Public Message022 As String = ""
    Public Message023 As String = ""
    Public Message024 As String = ""
    Public Message025 As String = ""
    Public Message026 As String = ""
    Public Message027 As String = ""
    Public Message028 As String = ""
    Public Message029 As String = ""
    Public Message030 As String = ""
    ''' <summary>
    ''' Declared As Object but starts holding a String. Under Option Strict On it needs CStr before
    ''' use with &amp; or where a String is expected, and it accepts a value of any type without a
    ''' compile error.
    ''' </summary>
    Public Message031 As Object = ""
    Public Message032 As String = ""
    Public Message033 As String = ""
    Public Message034 As String = ""
    Public Message035 As String = ""
    Public Message036 As String = ""
    Public Message037 As String = ""
    Public Message038 As String = ""
    Public Message039 As String = ""
    Public Message040 As String = ""
    Public Message041 As String = ""
    Public Message042 As String = ""
    Public Message043 As String = ""
    Public Message044 As String = ""
    Public Message045 As String = ""
    Public Message046 As String = ""
    Public Message047 As String = ""
    Public Message048 As String = ""
    Public Message049 As String = ""
    Public Message050 As String = ""
    Public Message051 As String = ""
    Public Message052 As String = ""
    Public Message053 As String = ""
    Public Message054 As String = ""
    Public Message055 As String = ""
    Public Message056 As String = ""
    Public Message057 As String = ""
    Public Message058 As String = ""
    Public Message059 As String = ""
    Public Message060 As String = ""
    Public Message061 As String = ""
    Public Message062 As String = ""
    Public Message063 As String = ""
    Public Message064 As String = ""
    Public Message065 As String = ""
    Public Message066 As String = ""
    Public Message067 As String = ""
    Public Message068 As String = ""
    Public Message069 As String = ""
    Public Message070 As String = ""
    Public Message071 As String = ""
    Public Message072 As String = ""
    Public Message073 As String = ""
    Public Message074 As String = ""
    Public Message075 As String = ""
    Public Message076 As String = ""
    Public Message077 As String = ""
    Public Message078 As String = ""
    Public Message079 As String = ""
    Public Message080 As String = ""
    Public Message081 As String = ""
    Public Message082 As String = ""
    Public Message083 As String = ""
    Public Message084 As String = ""
    Public Message085 As String = ""
    Public Message086 As String = ""
    Public Message087 As String = ""
    Public Message088 As String = ""
    Public Message089 As String = ""
    Public Message090 As String = ""
    Public Message091 As String = ""
    Public Message092 As String = ""
    Public Message093 As String = ""
    Public Message094 As String = ""
    Public Message095 As String = ""
    Public Message096 As String = ""
    Public Message097 As String = ""
    Public Message098 As String = ""
    Public Message099 As String = ""
    Public Message100 As String = ""
    Public Message101 As String = ""
    Public Message102 As String = ""
    Public Message103 As String = ""
    Public Message104 As String = ""
    Public Message105 As String = ""
    Public Message106 As String = ""
    Public Message107 As String = ""
    Public Message108 As String = ""
    Public Message109 As String = ""
    Public Message110 As String = ""
    Public Message111 As String = ""
    Public Message112 As String = ""
    Public Message113 As String = ""
    Public Message114 As String = ""
    Public Message115 As String = ""
    Public Message116 As String = ""
    ''' <summary>
    ''' Because the messages are fields and not array elements, they cannot be picked by number at
    ''' run time without reflection. A number-to-text lookup needs an explicit Select Case or a
    ''' table built from these fields.
    ''' </summary>
    Public Message117 As String = ""
    Public Message118 As String = ""
    Public Message119 As String = ""
    Public Message120 As String = ""
    Public Message121 As String = ""
    Public Message122 As String = ""
    Public Message123 As String = ""
    Public Message124 As String = ""
    Public Message125 As String = ""
    Public Message126 As String = ""
    Public Message127 As String = ""
    Public Message128 As String = ""
    Public Message129 As String = ""
    Public Message130 As String = ""
    Public Message131 As String = ""
    Public Message132 As String = ""
    Public Message133 As String = ""
    Public Message134 As String = ""
    Public Message135 As String = ""
    Public Message136 As String = ""
    Public Message137 As String = ""
    Public Message138 As String = ""
    Public Message139 As String = ""
    Public Message140 As String = ""
    Public Message141 As String = ""
    Public Message142 As String = ""
    Public Message143 As String = ""
    Public Message144 As String = ""
    Public Message145 As String = ""
    Public Message146 As String = ""
    Public Message147 As String = ""
    Public Message148 As String = ""
    Public Message149 As String = ""
    Public Message150 As String = ""
    Public Message151 As String = ""
    Public Message152 As String = ""
    Public Message153 As String = ""
    Public Message154 As String = ""
    Public Message155 As String = ""
    Public Message156 As String = ""
    Public Message157 As String = ""
    Public Message158 As String = ""
    Public Message159 As String = ""
    Public Message160 As String = ""
    Public Message161 As String = ""
    Public Message162 As String = ""
    Public Message163 As String = ""
    Public Message164 As String = ""
    Public Message165 As String = ""
    Public Message166 As String = ""
    Public Message167 As String = ""
    Public Message168 As String = ""
    Public Message169 As String = ""
    Public Message170 As String = ""
    Public Message171 As String = ""
    Public Message172 As String = ""
    Public Message173 As String = ""
    Public Message174 As String = ""
    Public Message175 As String = ""
    Public Message176 As String = ""
    Public Message177 As String = ""
    Public Message178 As String = ""
    Public Message179 As String = ""
    Public Message180 As String = ""
    Public Message181 As String = ""
    Public Message182 As String = ""
    Public Message183 As String = ""
    Public Message184 As String = ""
    Public Message185 As String = ""
    Public Message186 As String = ""
    Public Message187 As String = ""
    Public Message188 As String = ""
    Public Message189 As String = ""
    Public Message190 As String = ""
    Public Message191 As String = ""
    Public Message192 As String = ""
    Public Message193 As String = ""
    Public Message194 As String = ""
    Public Message195 As String = ""
    Public Message196 As String = ""
    Public Message197 As String = ""
    Public Message198 As String = ""
    Public Message199 As String = ""
    Public Message200 As String = ""
    Public Message201 As String = ""
    Public Message202 As String = ""
    Public Message203 As String = ""
    Public Message204 As String = ""
    Public Message205 As String = ""
    Public Message206 As String = ""
    Public Message207 As String = ""
    Public Message208 As String = ""
    Public Message209 As String = ""
    Public Message210 As String = ""
    Public Message211 As String = ""
    Public Message212 As String = ""
    Public Message213 As String = ""
    Public Message214 As String = ""
    Public Message215 As String = ""
    Public Message216 As String = ""
    Public Message217 As String = ""
    Public Message218 As String = ""
    Public Message219 As String = ""
    Public Message220 As String = ""
    Public Message221 As String = ""
    Public Message222 As String = ""
    Public Message223 As String = ""
    Public Message224 As String = ""
    Public Message225 As String = ""
    Public Message226 As String = ""
    Public Message227 As String = ""
    Public Message228 As String = ""
    Public Message229 As String = ""
    Public Message230 As String = ""
    Public Message231 As String = ""
    Public Message232 As String = ""
    Public Message233 As String = ""
    Public Message234 As String = ""
    Public Message235 As String = ""
    Public Message236 As String = ""
    Public Message237 As String = ""
    Public Message238 As String = ""
    Public Message239 As String = ""
    Public Message240 As String = ""
    Public Message241 As String = ""
    Public Message242 As String = ""
    Public Message243 As String = ""
    Public Message244 As String = ""
    Public Message245 As String = ""
    Public Message246 As String = ""
    Public Message247 As String = ""
    Public Message248 As String = ""
    Public Message249 As String = ""
    Public Message250 As String = ""
    Public Message251 As String = ""
    Public Message252 As String = ""
    Public Message253 As String = ""
    Public Message254 As String = ""
    Public Message255 As String = ""
    Public Message256 As String = ""
    Public Message257 As String = ""
    Public Message258 As String = ""
    Public Message259 As String = ""
    Public Message260 As String = ""
    Public Message261 As String = ""
    Public Message262 As String = ""
    Public Message263 As String = ""
    Public Message264 As String = ""
    Public Message265 As String = ""
    ''' <summary>
    ''' Another Object-typed slot like Message031, so the same CStr conversion applies where it
    ''' meets String code.
    ''' </summary>
    Public Message266 As Object = ""
    Public Message267 As String = ""
    Public Message268 As String = ""
    ''' <summary>
    ''' Message269 and Message270 are both Object, so each needs conversion before string use under
    ''' Option Strict On.
    ''' </summary>
    Public Message269 As Object = ""
    Public Message270 As Object = ""
    Public Message271 As String = ""
    Public Message272 As String = ""
    Public Message273 As String = ""
    Public Message274 As String = ""
    Public Message275 As String = ""
    Public Message276 As String = ""
    Public Message277 As String = ""
    Public Message278 As String = ""
    Public Message279 As String = ""
    Public Message280 As String = ""
    Public Message281 As String = ""
    Public Message282 As String = ""
    Public Message283 As String = ""
    Public Message284 As String = ""
    Public Message285 As String = ""
    Public Message286 As String = ""
    Public Message287 As String = ""
    Public Message288 As String = ""
    Public Message289 As String = ""
    Public Message290 As String = ""
    Public Message291 As String = ""
    Public Message292 As String = ""
    Public Message293 As String = ""
    Public Message294 As String = ""
    Public Message295 As String = ""
    Public Message296 As String = ""
    Public Message297 As String = ""
    Public Message298 As String = ""
    Public Message299 As String = ""
    Public Message300 As String = ""
    Public Message301 As String = ""
    Public Message302 As String = ""
    Public Message303 As String = ""
    Public Message304 As String = ""
    Public Message305 As String = ""
    Public Message306 As String = ""
    Public Message307 As String = ""
    Public Message308 As String = ""
    Public Message309 As String = ""
    Public Message310 As String = ""
    Public Message311 As String = ""
    Public Message312 As String = ""
    Public Message313 As String = ""
    Public Message314 As String = ""
    Public Message315 As String = ""
    Public Message316 As String = ""
    Public Message317 As String = ""
    Public Message318 As String = ""
    Public Message319 As String = ""
    Public Message320 As String = ""
    Public Message321 As String = ""
    Public Message322 As String = ""
    Public Message323 As String = ""
    Public Message324 As String = ""
    Public Message325 As String = ""
    Public Message326 As String = ""
    Public Message327 As String = ""
    Public Message328 As String = ""
    Public Message329 As String = ""
    Public Message330 As String = ""
    Public Message331 As String = ""
    Public Message332 As String = ""
    Public Message333 As String = ""
    Public Message334 As String = ""
    Public Message335 As String = ""
    Public Message336 As String = ""
    Public Message337 As String = ""
    Public Message338 As String = ""
    Public Message339 As String = ""
    Public Message340 As String = ""
    Public Message341 As String = ""
    Public Message342 As String = ""
    Public Message343 As String = ""
    Public Message344 As String = ""
    Public Message345 As String = ""
    Public Message346 As String = ""
    Public Message347 As String = ""
    Public Message348 As String = ""
    Public Message349 As String = ""
    Public Message350 As String = ""
    Public Message351 As String = ""
    Public Message352 As String = ""
    Public Message353 As String = ""
    Public Message354 As String = ""
    Public Message355 As String = ""
    Public Message356 As String = ""
    Public Message357 As String = ""
    Public Message358 As String = ""
    Public Message359 As String = ""
    Public Message360 As String = ""
    Public Message361 As String = ""
    Public Message362 As String = ""
    Public Message363 As String = ""
    Public Message364 As String = ""
    Public Message365 As String = ""
    Public Message366 As String = ""
    Public Message367 As String = ""
    Public Message368 As String = ""
    Public Message369 As String = ""
    Public Message370 As String = ""
    Public Message371 As String = ""
    Public Message372 As String = ""
    Public Message373 As String = ""
    Public Message374 As String = ""
    Public Message375 As String = ""
    Public Message376 As String = ""
    Public Message377 As String = ""
    Public Message378 As String = ""
    Public Message379 As String = ""
    Public Message380 As String = ""
    Public Message381 As String = ""
    Public Message382 As String = ""
    Public Message383 As String = ""
    Public Message384 As String = ""
    Public Message385 As String = ""
    Public Message386 As String = ""
    Public Message387 As String = ""
    Public Message388 As String = ""
    Public Message389 As String = ""
    Public Message390 As String = ""
    Public Message391 As String = ""
    Public Message392 As String = ""
    Public Message393 As String = ""
    Public Message394 As String = ""
    Public Message395 As String = ""
    Public Message396 As String = ""
    Public Message397 As String = ""
    Public Message398 As String = ""
    Public Message399 As String = ""
    Public Message400 As String = ""
    Public Message401 As String = ""
    Public Message402 As String = ""
    Public Message403 As String = ""
    Public Message404 As String = ""
    Public Message405 As String = ""
    Public Message406 As String = ""
    Public Message407 As String = ""
    Public Message408 As String = ""
    Public Message409 As String = ""
    Public Message410 As String = ""
    Public Message411 As String = ""
    Public Message412 As String = ""
    Public Message413 As String = ""
    Public Message414 As String = ""
    Public Message415 As String = ""
    Public Message416 As String = ""
    Public Message417 As String = ""
    Public Message418 As String = ""
    Public Message419 As String = ""
    Public Message420 As String = ""
    Public Message421 As String = ""
    Public Message422 As String = ""
    Public Message423 As String = ""
    Public Message424 As String = ""
    Public Message425 As String = ""
    Public Message426 As String = ""
    Public Message427 As String = ""
    Public Message428 As String = ""
    Public Message429 As String = ""
    Public Message430 As String = ""
    Public Message431 As String = ""
    Public Message432 As String = ""
    Public Message433 As String = ""
    Public Message434 As String = ""
    Public Message435 As String = ""
    Public Message436 As String = ""
    Public Message437 As String = ""
    Public Message438 As String = ""
    Public Message439 As String = ""
    Public Message440 As String = ""
    Public Message441 As String = ""
    Public Message442 As String = ""
    Public Message443 As String = ""
    Public Message444 As String = ""
    Public Message445 As String = ""
    Public Message446 As String = ""
    Public Message447 As String = ""
    Public Message448 As String = ""
    Public Message449 As String = ""
    Public Message450 As String = ""
    Public Message451 As String = ""
    Public Message452 As String = ""
    Public Message453 As String = ""
    Public Message454 As String = ""
    Public Message455 As String = ""
    Public Message456 As String = ""
    Public Message457 As String = ""
    Public Message458 As String = ""
    Public Message459 As String = ""
    Public Message460 As String = ""
    Public Message461 As String = ""
    Public Message462 As String = ""
    Public Message463 As String = ""
    Public Message464 As String = ""
    Public Message465 As String = ""
    Public Message466 As String = ""
    Public Message467 As String = ""
    Public Message468 As String = ""
    Public Message469 As String = ""
    Public Message470 As String = ""
    Public Message471 As String = ""
    Public Message472 As String = ""
    Public Message473 As String = ""
    Public Message474 As String = ""
    Public Message475 As String = ""
    Public Message476 As String = ""
    Public Message477 As String = ""
    Public Message478 As String = ""
    Public Message479 As String = ""
    Public Message480 As String = ""
    Public Message481 As String = ""
    Public Message482 As String = ""
    Public Message483 As String = ""
    Public Message484 As String = ""
    Public Message485 As String = ""
    Public Message486 As String = ""
    Public Message487 As String = ""
    Public Message488 As String = ""
    Public Message489 As String = ""
    Public Message490 As String = ""
    Public Message491 As String = ""
    Public Message492 As String = ""
    Public Message493 As String = ""
    Public Message494 As String = ""
    Public Message495 As String = ""
    Public Message496 As String = ""
    Public Message497 As String = ""
    Public Message498 As String = ""
    Public Message499 As String = ""
    Public Message500 As String = ""
    Public Message501 As String = ""
    Public Message502 As String = ""
    Public Message503 As String = ""
    Public Message504 As String = ""
    Public Message505 As String = ""
    Public Message506 As String = ""
    Public Message507 As String = ""
    Public Message508 As String = ""
    Public Message509 As String = ""
    Public Message510 As String = ""
    Public Message511 As String = ""
    ''' <summary>
    ''' Message512 to Message515 are four consecutive Object slots. Any of them can be given a
    ''' non-String value, which string code would then have to convert or test first.
    ''' </summary>
    Public Message512 As Object = ""
    Public Message513 As Object = ""
    Public Message514 As Object = ""
    Public Message515 As Object = ""
    Public Message516 As String = ""
    Public Message517 As String = ""
    Public Message518 As String = ""
    Public Message519 As String = ""
    Public Message520 As String = ""
    Public Message521 As String = ""
    Public Message522 As String = ""
    Public Message523 As String = ""
    Public Message524 As String = ""
    Public Message525 As String = ""
    Public Message526 As String = ""
    Public Message527 As String = ""
    Public Message528 As String = ""
    Public Message529 As String = ""
    Public Message530 As String = ""
    Public Message531 As String = ""
    Public Message532 As String = ""
    Public Message533 As String = ""
    Public Message534 As String = ""
    Public Message535 As String = ""
    Public Message536 As String = ""
    Public Message537 As String = ""
    Public Message538 As String = ""
    Public Message539 As String = ""
    Public Message540 As String = ""
    Public Message541 As String = ""
    Public Message542 As String = ""
    Public Message543 As String = ""
    Public Message544 As String = ""
    Public Message545 As String = ""
    Public Message546 As String = ""
    Public Message547 As String = ""
    Public Message548 As String = ""
    Public Message549 As String = ""
    Public Message550 As String = ""
    Public Message551 As String = ""
    Public Message552 As String = ""
    Public Message553 As String = ""
    Public Message554 As String = ""
    Public Message555 As String = ""
    Public Message556 As String = ""
    Public Message557 As String = ""
    Public Message558 As String = ""
    Public Message559 As String = ""
    Public Message560 As String = ""
    Public Message561 As String = ""
    Public Message562 As String = ""
    Public Message563 As String = ""
    Public Message564 As String = ""
    Public Message565 As String = ""
    Public Message566 As String = ""
    Public Message567 As String = ""
    Public Message568 As String = ""
    ''' <summary>
    ''' Last slot. A new message needs a new field declared here, since there is no collection that
    ''' can grow at run time.
    ''' </summary>
    Public Message569 As String = ""

End Module
