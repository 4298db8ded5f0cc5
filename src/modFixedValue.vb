''' <summary>固定値の定義
''' </summary>
''' <remarks></remarks>
Module ModFixedValue

    '暗号・復号化鍵（instance作成時に自動作成以外で使用する場合、この値を元にKey値を作成)
    Friend Const ENCRYPTION_PASS As String = "ENCRYPTION_PASS_PLACEHOLDER"

    'ライセンス情報キー用定義（使用時に使用）
    Friend Const LICENSE_INFO_ARRAY As Integer = 9
    ''' <summary>
    ''' Slot indexes into a license-info array of LICENSE_INFO_ARRAY (9) elements. They run from 0
    ''' to 8 without gaps, so adding a slot needs both a new index and a larger array size.
    ''' </summary>
    Friend Const LICENSE_INFO_CORPORATION As Integer = 0
    Friend Const LICENSE_INFO_DEPARTMENT As Integer = 1
    Friend Const LICENSE_INFO_ISSUE_NO As Integer = 2
    Friend Const LICENSE_INFO_TEL As Integer = 3
    Friend Const LICENSE_INFO_MAIL_ADDRESS As Integer = 4
    Friend Const LICENSE_INFO_CONTACT As Integer = 5
    Friend Const LICENSE_INFO_ISSUE_DATE As Integer = 6
    Friend Const LICENSE_INFO_EXPIRATION_DATE As Integer = 7
    Friend Const LICENSE_INFO_HASH As Integer = 8

    ''' <summary>
    ''' A relative subkey path, so the registry hive is chosen where the key is opened.
    ''' </summary>
    Friend Const SALES_UP_REGISTRY_SUB_KEY As String = "Software\SyriLor\SalesUp"
    Friend Const FIRST_INSTALL_DATE_KEY As String = "DataAccessParam"
    Friend Const TRIAL_DAYS As Integer = 60     ' トライアル日数
    ''' <summary>
    ''' Held as text in yyyy/MM/dd HH:mm:ss form, so it must be parsed before it is compared with
    ''' Date values.
    ''' </summary>
    Friend Const DATETIME_MIN_VALUE As String = "1900/01/01 00:00:00"
    ''' <summary>
    ''' Keys.Return and Keys.Enter are the same enum value, so either one compares equal to this.
    ''' </summary>
    Friend Const vbKeyReturn As Keys = Keys.Return   ' Enterキー

    '会社情報プロパティキー用定数（使用時に使用）
    Friend Const PROPERTY_CORPORATION_NAME As String = "CorporationName"            '会社名
    ''' <summary>
    ''' Each of these keys, passed to getPropertyValue, selects the Mst_Property row with that
    ''' PropertyKey. setPropertyValue only updates, so a key without an existing row is never
    ''' stored.
    ''' </summary>
    Friend Const PROPERTY_CORPORATION_ZIPCD As String = "CorporationZipCD"          '郵便番号
    Friend Const PROPERTY_CORPORATION_ADDRESS As String = "CorporationAddress"      '住所
    Friend Const PROPERTY_CORPORATION_BUILDING As String = "CorporationBuilding"    '建物名
    Friend Const PROPERTY_CORPORATION_TEL As String = "CorporationTel"              '電話番号
    Friend Const PROPERTY_CORPORATION_FAX As String = "CorporationFax"              'FAX番号
    Friend Const PROPERTY_TAX_RATE As String = "TaxRate"                            '消費税
    Friend Const PROPERTY_FRACTION As String = "Fraction"                           '端数処理
    Friend Const PROPERTY_ESTIMATE_NO_HEAD_STR As String = "EstimateNoHeadStr"      '見積番号採番用頭文字
    Friend Const PROPERTY_AUTO_SET_PRODUCT_CD As String = "AutoSetProductInf_ProductCD" '商品情報自動設定 商品コード 0:使用しない。それ以外:使用
    Friend Const PROPERTY_AUTO_SET_TYPE As String = "AutoSetProductInf_Type"        '商品情報現在使用していない
    Friend Const PROPERTY_DB_VERSION As String = "DBVersion"                        'データベースパージョン

    ' 項目設定値定数
    Friend Const RECEIPT_GRP_DEPOSIT As Integer = 1     ' 入金項目レコード判断用
    ''' <summary>
    ''' Both values must stay distinct, because they tell deposit records apart from adjustment
    ''' records.
    ''' </summary>
    Friend Const RECEIPT_GRP_ADJUSTMENT As Integer = 2  ' 調整項目レコード判断用

    'よく使う値
    Friend Const CRLF As String = vbCrLf                ' 改行コード

    '固定値
    '共通
    Friend Const DB_AUTH_MODE_WIN As String = "Windows"
    Friend Const DB_AUTH_MODE_SQL As String = "SQL"
    ''' <summary>
    ''' A backslash separates the host from the named instance in Data Source, so this targets the
    ''' SQLEXPRESS instance on the local machine.
    ''' </summary>
    Friend Const DB_DEFAULT_SERVER_NAME As String = "localhost\SQLEXPRESS"
    Friend Const DB_DEFAULT_DB_NAME As String = "Salesup"
    Friend Const DB_DEFAULT_DB_ACCOUNT As String = "sa"
    ''' <summary>
    ''' Delete flags are Booleans: False marks a live record and True marks a deleted one.
    ''' </summary>
    Friend Const DEL_FLG_NO As Boolean = False
    Friend Const DEL_FLG_YES As Boolean = True

    '見積登録画面
    Friend Const ESTIMATE_NO_MAX As String = "DL999999"                 ' 見積書番号最大値
    ''' <summary>
    ''' Across all four margin sets, right and bottom are 0 and left is 5; top is 10 except for
    ''' invoices, where it is 5.
    ''' </summary>
    Friend Const ESTIMATE_DEFAULT_MARGIN_TOP As Integer = 10            ' デフォルトの上マージン
    Friend Const ESTIMATE_DEFAULT_MARGIN_LEFT As Integer = 5            ' デフォルトの左マージン
    Friend Const ESTIMATE_DEFAULT_MARGIN_RIGHT As Integer = 0           ' デフォルトの右マージン
    Friend Const ESTIMATE_DEFAULT_MARGIN_BOTTOM As Integer = 0          ' デフォルトの下マージン

    '発注登録画面
    Friend Const ORDER_DEFAULT_MARGIN_TOP As Integer = 10           ' デフォルトの上マージン
    Friend Const ORDER_DEFAULT_MARGIN_LEFT As Integer = 5           ' デフォルトの左マージン
    Friend Const ORDER_DEFAULT_MARGIN_RIGHT As Integer = 0          ' デフォルトの右マージン
    Friend Const ORDER_DEFAULT_MARGIN_BOTTOM As Integer = 0         ' デフォルトの下マージン

    '売上登録画面
    Friend Const SALES_NO_MAX As String = "999999"                  ' 売上書番号最大値

    '請求書登録画面
    Friend Const INVOICE_DEFAULT_MARGIN_TOP As Integer = 5          ' デフォルトの上マージン
    Friend Const INVOICE_DEFAULT_MARGIN_LEFT As Integer = 5         ' デフォルトの左マージン
    Friend Const INVOICE_DEFAULT_MARGIN_RIGHT As Integer = 0        ' デフォルトの右マージン
    Friend Const INVOICE_DEFAULT_MARGIN_BOTTOM As Integer = 0       ' デフォルトの下マージン

    '領収書払登録画面
    Friend Const RECEIPT_NO_MAX As String = "999999999"                     ' 請求書番号最大値
    Friend Const DEMAND_DEFAULT_MARGIN_TOP As Integer = 10          ' デフォルトの上マージン
    Friend Const DEMAND_DEFAULT_MARGIN_LEFT As Integer = 5          ' デフォルトの左マージン
    Friend Const DEMAND_DEFAULT_MARGIN_RIGHT As Integer = 0         ' デフォルトの右マージン
    Friend Const DEMAND_DEFAULT_MARGIN_BOTTOM As Integer = 0        ' デフォルトの下マージン

    ''' <summary>
    ''' The path pieces start with a backslash so they append without a separator:
    ''' SALESUP_DB_FOLDER_PATH &amp; DBFILE_PATH gives "C:\SalesUp\Data".
    ''' </summary>
    Friend Const SALESUP_DB_FOLDER_PATH As String = "C:\SalesUp"            '自動作成/即時バックアップ用フォルダ名
    Friend Const DBFILE_PATH As String = "\Data"                            '自動作成/即時バックアップ用フォルダ名
    ''' <summary>
    ''' Appended the same way, "C:\SalesUp" &amp; CREATE_DB_SCRIPT gives
    ''' "C:\SalesUp\SalesUp_CreateDB_Script.sql".
    ''' </summary>
    Friend Const CREATE_DB_SCRIPT As String = "\SalesUp_CreateDB_Script.sql"        ' DB作成Script
    Friend Const CREATE_TABLE_SCRIPT As String = "\SalesUp_CreateTable_Script.sql"  ' Table&Store作成Script
    Friend Const DB_SCRIPT_LOG As String = "\SalesUp_Script.log"               ' DB作成Scriptログファイル(フォルダはSALESUP_DB_FOLDERと同様)

    Friend Const SYRILOR_MAIL_FORM As String = "http://www.vendor.example/mailform.php"

End Module
