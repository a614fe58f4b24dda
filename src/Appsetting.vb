''' <summary>
''' Gathers the fixed settings for one data model in a single module: data-file identity, feature
''' switches, version thresholds, throttle and temperature sensor constants, and idle-speed limits.
''' Alongside the constants it declares Object arrays and one Object field that it leaves
''' unassigned, so these stay Nothing until some caller fills them.
''' </summary>
Module Appsetting
#Region "ファイル条件"
    Public Const DEMO As Boolean = False  'デモ版かどうか
    Public Const DATAFILENAME As String = "FICON" 'データのファイル名
    Public Const DATAFILEVER As String = "1.0" 'データのファイルバージョン
    Public Const DATAMODEL As String = "CUB110_JA44"    'データの機種

    '機種依存文字列の定義
    Public Const CONNECTSTRING As String = "HT12"
#End Region

#Region "アプリケーション変更点"
    Public Const USE_DIGITAL_IN As String = "none"    'ディジタル 入力信号 none/Spd/PG
    Public Const HAS_TEMP_ALL As Boolean = True        '水温センサー有無
    Public Const IGNORE_VERSION As Integer = 310     '共通にない仕様
    Public Const HAS_TEMP_VERSION As Integer = 200     '共通にない仕様
    Public Const HAS_REPLACER_VERSION As Integer = 999     '共通にない仕様


#End Region

#Region "編集中の設定バージョンの取得"
    Public Const DATATYPE_ACCELPUMP As String = "ACCELPUMP"
    ''' <summary>
    ''' Declared with no bounds, so the array is Nothing until it is assigned, and reading an
    ''' element before then raises a NullReferenceException. The same holds for the min, max and
    ''' color arrays below.
    ''' </summary>
    Public DATATYPE_CONST() As Object
    Public Const SPDCOLUM As Integer = 28

    '各要素における数値の最小値・最大値
    '基本機能と拡張機能を列記
    Public VALUE_MIN() As Object
    Public VALUE_MAX() As Object

    '各セルにおける数値の最小値の色・最大値の色
    Public COLOR_MAX() As Object
    Public COLOR_MIN() As Object
#End Region

#Region "増速カットポイント設定変更が可能な回転数及びフルインジェクション回転数関連"
    '増速カットポイント設定変更が可能な回転数
    '共通にない仕様
    Public Const SUBFULLRPM As Integer = 8000

    'フルインジェクション回転数
    Public Const SUBFULLRPMHIS As Integer = 100        'フルインジェクション回転数
    Public Const REVLIMITHIS As Integer = 10
    Public Const SUBFULLOLD_VERSION As String = "20140119"
    Public Const SUBFULLRPM_OLD As Integer = 9200
#End Region

#Region "温度センサー関連"
    ''' <summary>
    ''' Each default lies inside its range below: 486 is within 0 to 1023 for the low point, and
    ''' 3600 is within 2048 to 4092 for the high point.
    ''' </summary>
    Public Const INIT_TPS_LOW As Integer = 486
    Public Const INIT_TPS_HIGH As Integer = 3600   '20200520 2780→3600
    Public Const TPS_LOW_UNDER As Integer = 0
    Public Const TPS_LOW_UPPER As Integer = 1023
    Public Const TPS_HI_UNDER As Integer = 2048
    Public Const TPS_HI_UPPER As Integer = 4092
    Public Const R25 As Single = 2186
    Public Const B As Single = 3386
    ''' <summary>
    ''' 273.15 is the offset between Celsius and Kelvin.
    ''' </summary>
    Public Const T0 As Single = 273.15
    Public Const RS As Single = 1500
    Public Const Vmax As Single = 4092
    Public Const RS_engineStop As Single = 0
    Public Const TEMPERATURE_TYPE As String = "Oil"
#End Region

#Region "アイドル回転数フィードバック制御設定"
    '機種をまたいで比較される事が多い設定項目であること
    Public Const IDEL_LOW As Integer = -100
    Public Const IDEL_HI As Integer = 1000
    Public Const IDLE_SYNC As Boolean = False
#End Region

#Region "温度補正関連"
    Public Injection_adjust As Object
#End Region

End Module
