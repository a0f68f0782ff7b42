' Holds application-wide settings as constants and shared fields: data file identity, version
' thresholds, TPS and idle ranges, sensor constants, and limit arrays that start as Nothing.
Partial Module Appsetting
    Public Const DEMO As Boolean = False
    Public Const DATAFILENAME As String = "FICON"
    Public Const DATAFILEVER As String = "1.0"
    Public Const DATAMODEL As String = "GROM_JC61"
    Public Const CONNECTSTRING As String = "HT01"
    Public Const USE_DIGITAL_IN As String = "PitInLimiter"
    Public Const HAS_TEMP_ALL As Boolean = True
    'データにCHECKSUM部分がない前バージョン
    Public Const IGNORE_VERSION As Integer = 310
    '一時保存のみ対象となる前バージョン
    Public Const HAS_TEMP_VERSION As Integer = 200
    ''' <summary>
    ''' Unlike SUBFULLOLD_VERSION, which is a String, the version thresholds 200, 310 and 999 are
    ''' Integers.
    ''' </summary>
    Public Const HAS_REPLACER_VERSION As Integer = 999

    ''' <summary>
    ''' Declared without a size, so it stays Nothing until an array is assigned to it.
    ''' </summary>
    Public DATATYPE_CONST() As Object
    Public Const DATATYPE_ACCELPUMP As String = "ACCELPUMP"

    ''定数設定
    Public Const SPDCOLUM As Integer = 28

    ''' <summary>
    ''' The four limit arrays are likewise Nothing until assigned.
    ''' </summary>
    Public VALUE_MIN() As Object
    Public VALUE_MAX() As Object
    Public COLOR_MAX() As Object
    Public COLOR_MIN() As Object
    ''Fullの場合に設定される回転数
    Public Const SUBFULLRPM As Integer = 8000
    Public Const SUBFULLRPMHIS As Integer = 100
    Public Const REVLIMITHIS As Integer = 10
    '再設定前の全開を使用するバージョン
    Public Const SUBFULLOLD_VERSION As String = "20140119"
    Public Const SUBFULLRPM_OLD As Integer = 9200
    ''' <summary>
    ''' Each default falls inside its range below: 423 lies in 0 to 1023, and 3581 lies in 2048 to
    ''' 4092.
    ''' </summary>
    Public Const INIT_TPS_LOW As Integer = 423
    Public Const INIT_TPS_HIGH As Integer = 3581
    Public Const TPS_LOW_UNDER As Integer = 0
    Public Const TPS_LOW_UPPER As Integer = 1023
    Public Const TPS_HI_UNDER As Integer = 2048
    Public Const TPS_HI_UPPER As Integer = 4092

    Public Const R25 As Single = 2186.0F
    Public Const B As Single = 3386.0F
    Public Const T0 As Single = 273.15F
    Public Const RS As Single = 1500.0F
    ''' <summary>
    ''' Same value as TPS_HI_UPPER, 4092.
    ''' </summary>
    Public Const Vmax As Single = 4092.0F

    Public Const RS_engineStop As Single = 0

    Public Const TEMPERATURE_TYPE As String = "Oil"

    Public Const IDEL_LOW As Integer = -100
    Public Const IDEL_HI As Integer = 1000
    Public Const IDLE_SYNC As Boolean = False

    ''' <summary>
    ''' Late-bound Object that stays Nothing until set.
    ''' </summary>
    Public Injection_adjust As Object
End Module
