' Module-level shared state and helpers for the H8202MT program, so every form that uses them sees
' the same single instances. It holds the Oracle connection, the common helper objects, the
' numeric codes for function keys and range fields, the initial-settings values, the button
' colours, the cached lookup DataTables and arrays of controls for up to 101 detail rows.
' FncTENPO_CD_Get maps a position to a store code through gdtbTenpo. FnsSYOHN_Check and
' FnsSYOHN_Get do not pass keys as arguments: they write company, store and JAN into the shared
' gobjSyohn before calling its methods, so each call overwrites the previous call's keys and
' record.
Option Strict Off
Option Explicit On

Imports System.Resources
Imports Oracle.DataAccess.Client
Imports System.Drawing.Printing

Module ModH8202MT_Main
    '　＜ログファイル登録用＞
    '　gstrName       ＝ プロジェクト名
    '　gstrVER        ＝ バージョン情報
    Public gstrName As String = "WELVOLOR_MATE"
    Public gstrVER As String = ""

    Public gstrPGMID As String = "H8202MT"

    '　＜データベース定義＞     '接続中のデータベースの操作で使用するDBオブジェクトを定義する
    Public mcnnMate As New OracleConnection

    '　＜共通領域クラス定義＞   '画面設定や初期設定で外部出力する情報を格納する
    Public gobjCommDB As New clsCommDB.mclsCommDB
    Public gobjTenpo As New clsTENPO.mclsTENPO
    Public gobjSystm As New clsSYSTM.mclsSYSTM
    Public gobjTanto As New clsTANTO.mclsTANTO
    ''' <summary>
    ''' Shared by FnsSYOHN_Check and FnsSYOHN_Get. Callers read the loaded product from this
    ''' object's mudtSYOHN(0) after a call, and that data stays there until the next call replaces
    ''' it.
    ''' </summary>
    Public gobjSyohn As New clsSYOHN.mclsSYOHN
    Public gobjSname As New clsSNAME.mclsSNAME

    Public gFrmMs_Get As New frmMASTER_GET.mfrmMASTER_GET
    Public gobj画面 As New cls画面.mcls画面
    Public gobjIDOTZ As New clsIDOT.ClsIDOT

    Public gFrmH8410MT As New H8410MT.frmH8410MT
    Public gFrmItem As New FrmH8202MT_Item

    ''' <summary>
    ''' Function-key action codes. The values 2, 4, 9 to 11 and 14 to 16 are not assigned here, so a
    ''' new action can take one of them without colliding.
    ''' </summary>
    Public Const C_F終了 As Integer = 1
    Public Const C_F中止 As Integer = 3
    Public Const C_F印刷 As Integer = 5
    Public Const C_F即印刷 As Integer = 6
    Public Const C_FＰＤＦ As Integer = 7
    Public Const C_FＣＳＶ As Integer = 8
    Public Const C_F実行 As Integer = 12
    Public Const C_F担当 As Integer = 13
    Public Const C_F設定 As Integer = 17

    ''' <summary>
    ''' Range-field type codes run from 1 to 23 in sequence. C_担当者変更 is set apart at 91 so it cannot
    ''' collide with that run.
    ''' </summary>
    Public Const C_店舗 As Integer = 1
    Public Const C_年月 As Integer = 2
    Public Const C_日付 As Integer = 3
    Public Const C_大分 As Integer = 4
    Public Const C_分類 As Integer = 5
    Public Const C_部門 As Integer = 6
    Public Const C_仕入先 As Integer = 7
    Public Const C_メーカー As Integer = 8
    Public Const C_商品 As Integer = 9
    Public Const C_得意先 As Integer = 10
    Public Const C_担当者 As Integer = 11
    Public Const C_担当者変更 As Integer = 91
    Public Const C_クラス As Integer = 12
    Public Const C_委託 As Integer = 13
    Public Const C_レポート As Integer = 14
    Public Const C_レジ As Integer = 15

    Public Const C_品番 As Integer = 16
    Public Const C_カラー As Integer = 17
    Public Const C_サイズ As Integer = 18
    Public Const C_季節 As Integer = 19
    Public Const C_年月日 As Integer = 20
    Public Const C_年月日２ As Integer = 21
    Public Const C_年月日３ As Integer = 22
    Public Const C_年月日４ As Integer = 23

    ''' <summary>
    ''' The check, radio and header codes reuse the values 1 to 4 from the field-type codes above.
    ''' They form separate code spaces, and only the context of use tells them apart.
    ''' </summary>
    Public Const C_チェック1 As Integer = 1
    Public Const C_チェック2 As Integer = 2

    Public Const C_ラジオ1 As Integer = 1
    Public Const C_ラジオ2 As Integer = 2

    Public Const C_ヘッダー1 As Integer = 1
    Public Const C_ヘッダー2 As Integer = 2
    Public Const C_ヘッダー3 As Integer = 3
    Public Const C_ヘッダー4 As Integer = 4

    ''' <summary>
    ''' C_基本 = 0 and C_バラ = 1 form a two-value mode pair. Being 0, C_基本 is also the value an
    ''' uninitialised Integer holds.
    ''' </summary>
    Public Const C_基本 As Integer = 0
    Public Const C_バラ As Integer = 1

    Public gintRbn1_Type As Integer
    Public gintRbn2_Type As Integer
    Public gintRbn3_Type As Integer

    Public gintItemRow As Integer
    '                     ***************************************************
    '                     *          ｼｽﾃﾑ初期設定情報構造体定義             *
    '                     ***************************************************

    Public gintIni会社 As Integer                '会社ｺｰﾄﾞ
    Public gintIni店舗 As Integer                '店舗ｺｰﾄﾞ
    Public gstrIni名称 As String                 '会社名称
    Public gintIni端末 As Integer                '端末ｲﾝﾃﾞｯｸｽ
    Public gstrIni端末名称 As String             '端末名称
    Public glngIni担当者 As Long                '担当者ｺｰﾄﾞ
    Public gintIni複数起動 As Integer            '複数起動
    Public gstrIniオラクル As String
    Public gstrIniCSV_READ_PATH As String        'データファイルのパス（ｲﾝﾎﾟｰﾄ用）
    Public gstrIniCSV_READ_PATHLast As String        'データファイルのパス（ｲﾝﾎﾟｰﾄ用historyなし）
    Public gintIniCSV_READ_Last As Integer        'データファイルのパス（ｲﾝﾎﾟｰﾄ用最終パス取得）
    Public gstrIniCSV_WRITE_PATH As String       'データファイルのパス（エクスポート用）
    Public gstrIniCSV_WRITE_PATHLast As String       'データファイルのパス（エクスポート用historylなし）
    Public gintIniCSV_WRITE_Last As Integer       'データファイルのパス（エクスポート用最終パス取得）
    Public gstrIniEXCEL_PATH As String           'データファイルのパス（Excel用）
    Public gstrIniPDF_PATH As String             'データファイルのパス（帳票用）
    Public gstrIniLOG_PATH As String             'ログファイルのパス
    Public gstrIniLOG As String                  'ログファイルの有無
    '                     ***************************************************
    '                     *          端末設定情報構造体定義                 *
    '                     ***************************************************

    Public gintIni端末Level As Integer           '端末のレベル
    Public gintIni担当Level As Integer           '担当のレベル
    Public gintIniメンテMode As Integer          'メンテナンスモード開放
    Public gblnIni実行chk As Boolean             '実行chk可能
    Public gintIniSuperPassWord As Integer       'スーパーパスワードGET

    '                     ***************************************************
    '                     *          拡張機能設定プログラム                 *
    '                     ***************************************************
    Public gintIniPrintNo As Integer             '文書管理番号
    Public gintIni検索 As Integer                '検索型
    Public gintIni処理店舗 As Integer            '処理対象店舗ｺｰﾄﾞ
    '                     ***************************************************
    '                     *          プリンター設定プログラム　+追加   *
    '                     ***************************************************
    Public gstrIniプリンター As String             'プリンター
    Public gintIni週開始曜日 As Integer            '曜日開始(0-日曜、1-月曜）
    Public gintIniTotalPage As Integer            '印字ページ数
    Public gstrAPL_PATH As String                 'ｶﾚﾝﾄﾊﾟｽ取得
    Public gintSTART_Date As Integer
    Public gintSTART_Time As Integer
    Public gint期首 As Integer
    Public gint締日 As Integer
    ''' <summary>
    ''' mFrmRptPrint_Load acts only on 1 (preview) and 2 (direct print). Any other value leaves the
    ''' print form open with no report run.
    ''' </summary>
    Public gintPrintType As Integer
    Public gHeaderTitle As String
    Public gintRbnFlag As Integer
    Public gstrPrinterNm As String
    ''' <summary>
    ''' mFrmRptPrint turns this handle back into a control with Control.FromHandle and casts it to a
    ''' Label. It must therefore be the handle of a live Label before a direct print to a named
    ''' printer, where that label's Text is written.
    ''' </summary>
    Public gHandle As IntPtr

    '定数
    Public Const C_ヘッダー項目数 As Integer = 20
    ''' <summary>
    ''' Used as the upper bound of the detail arrays. A VB array declared (100) has indices 0
    ''' through 100, which is 101 elements.
    ''' </summary>
    Public Const C明細数 As Integer = 100

    '変数
    Public mblnFromTo As Boolean

    ''' <summary>
    ''' The gcolF colours are the saturated button colours. The gcolB set below are paler
    ''' counterparts paired with them by name.
    ''' </summary>
    Public gcolF表示 As System.Drawing.Color = System.Drawing.Color.FromArgb(40, 255, 40) '　【☆表示ボタン】 緑
    Public gcolF即印字 As System.Drawing.Color = System.Drawing.Color.FromArgb(255, 130, 0)  '【★即印字ボタン】 茶
    Public gcolFＰＤＦ As System.Drawing.Color = System.Drawing.Color.FromArgb(255, 0, 130) '【★ＰＤＦボタン】 赤紫
    Public gcolFＣＳＶ As System.Drawing.Color = System.Drawing.Color.FromArgb(0, 130, 255) '【ＣＳＶボタン】 水色

    Public gcolB表示 As System.Drawing.Color = System.Drawing.Color.FromArgb(190, 255, 190)
    Public gcolB即印字 As System.Drawing.Color = System.Drawing.Color.FromArgb(255, 255, 190)
    Public gcolBＰＤＦ As System.Drawing.Color = System.Drawing.Color.FromArgb(255, 190, 255)
    Public gcolBＣＳＶ As System.Drawing.Color = System.Drawing.Color.FromArgb(190, 255, 255)

    Public gintTenpo_Max As Integer
    Public gintTenpo_Main As Integer                    'F2指定 複数店舗用

    Public gdtbMain As New DataTable
    Public gcntFP As New cntFkeyPanel.cntFkeyPanel
    Public gdtbTenpo As New DataTable
    Public gdtbDbnri As New DataTable
    Public gdtbBunri As New DataTable
    Public gdtbBumon As New DataTable
    Public gdtbSiire As New DataTable
    Public gdtbMaker As New DataTable
    Public gdtbTanto As New DataTable
    Public gdtbSyohn As New DataTable

    Public gintSyohnTenpoLock As Integer
    Public gintSyohnPR_Mode As Integer
    Public gintSwitchMakerSiire As Integer

    Public gdtbKmf As New DataTable
    Public gdtbClass As New DataTable

    'F2指定画面共通構造体
    Public Structure FromToData
        Public strFrom As String
        Public strTo As String
    End Structure

    ''' <summary>
    ''' Declared with bound 4, so it holds five header records at indices 0 to 4. In a Structure,
    ''' Dim members are Public, so every header name field is reachable from outside.
    ''' </summary>
    Public gudt帳票ヘッダー項目Data(4) As 帳票ヘッダー項目
    Public Structure 帳票ヘッダー項目
        Dim mstrHeaderNm1 As String
        Dim mstrHeaderNm2 As String
        Dim mstrHeaderNm3 As String
        Dim mstrHeaderNm4 As String
        Dim mstrHeaderNm5 As String
        Dim mstrHeaderNm6 As String
        Dim mstrHeaderNm7 As String
        Dim mstrHeaderNm8 As String
        Dim mstrHeaderNm9 As String
        Dim mstrHeaderNm10 As String
        Dim mstrHeaderNm11 As String
        Dim mstrHeaderNm12 As String
        Dim mstrHeaderNm13 As String
        Dim mstrHeaderNm14 As String
        Dim mstrHeaderNm15 As String
        Dim mstrHeaderNm16 As String
        Dim mstrHeaderNm17 As String
        Dim mstrHeaderNm18 As String
        Dim mstrHeaderNm19 As String
        Dim mstrHeaderNm20 As String
        Dim mstrHeaderNm21 As String
        Dim mstrHeaderNm22 As String
        Dim mstrHeaderNm23 As String
        Dim mstrHeaderNm24 As String
        Dim mstrHeaderNm25 As String
        Dim mstrHeaderNm26 As String
        Dim mstrHeaderNm27 As String
        Dim mstrHeaderNm28 As String
        Dim mstrHeaderNm29 As String
        Dim mstrHeaderNm30 As String
    End Structure

    '明細配列には、FROM_TO構造体を適用したもの、配列数を最大100ヶとする
    Public glblData(C明細数) As Label
    Public gtxtData(C明細数) As TextBox

    '帳票用
    Public glblTenpo(C明細数) As GrapeCity.ActiveReports.SectionReportModel.Label
    Public gtxtTenpo(C明細数) As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Scans gdtbTenpo row by row and returns the CD of the first row whose DATA equals intPos. It
    ''' returns 0 when no row matches or the table is empty. For example, with rows (DATA=1, CD=5)
    ''' and (DATA=2, CD=12), intPos 2 gives 12. Both columns must exist, and a DBNull in them makes
    ''' CInt throw.
    ''' </summary>
    Public Function FncTENPO_CD_Get(intPos As Integer) As Integer

        Dim intIndex As Integer
        FncTENPO_CD_Get = 0

        For intIndex = 0 To gdtbTenpo.Rows.Count - 1

            Dim row As DataRow = gdtbTenpo.Rows(intIndex)
            If intPos = CInt(row("DATA")) Then
                FncTENPO_CD_Get = CInt(row("CD"))
                Exit For
            End If
        Next

    End Function

    ''' <summary>
    ''' Loads the login company, the given store and the JAN into gobjSyohn and returns
    ''' fncSyohn_Check's result. The initial True is always replaced by that call.
    ''' </summary>
    Public Function FnsSYOHN_Check(intTenpo As Integer, lngJAN As Long) As Boolean
        Dim blnResult As Boolean = True

        With gobjSyohn
            .mintKaisya = gintIni会社
            .mintTenpo = intTenpo
            .mlngCd = lngJAN
            blnResult = .fncSyohn_Check()
        End With
        Return blnResult
    End Function


    ''' <summary>
    ''' Returns True when the product passes fncSyohn_Check for the requested store, and loads it
    ''' for that store. Otherwise it loads the same JAN under gintTenpo_Main and returns False.
    ''' False therefore means "not in the requested store", not "no data loaded". The result of
    ''' fnc商品_get is not checked on either path.
    ''' </summary>
    Public Function FnsSYOHN_Get(intTenpo As Integer, lngJAN As Long) As Boolean
        Dim blnResult As Boolean = True

        With gobjSyohn
            .mintKaisya = gintIni会社
            .mintTenpo = intTenpo
            .mlngCd = lngJAN
            If .fncSyohn_Check() = True Then
                '商品情報の取得
                .sub商品_Clear_All()
                .mudtSYOHN(0).mintKAISYA = gintIni会社
                .mudtSYOHN(0).mintTENPO = intTenpo
                .mudtSYOHN(0).mlngCD = lngJAN
                .fnc商品_get()
            Else
                '商品情報の取得
                .sub商品_Clear_All()
                .mudtSYOHN(0).mintKAISYA = gintIni会社
                ' This is the fallback: the lookup moves to the main store chosen in the F2 screen
                ' instead of intTenpo.
                .mudtSYOHN(0).mintTENPO = gintTenpo_Main
                .mudtSYOHN(0).mlngCD = lngJAN
                .fnc商品_get()
                blnResult = False
            End If
        End With

        Return blnResult

    End Function


End Module
