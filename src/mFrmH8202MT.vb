' Lets an operator review how the received quantity of one maker or supplier code is split across
' stores, save that split, and turn it into store-to-store movement records. Load opens or shares
' the Oracle connection, hands it to the global helper objects, copies the settings into globals,
' loads the store list and builds gdtbMain, a pivot table with one DATAnn quantity column per
' distributing store. A search reads the matching HAIBN_M2 rows that are not yet done into
' gdtbMain, one row per maker, part number, colour, size and order number, and double-clicking a
' row opens gFrmItem to edit it. F6 prints the split, F12 rewrites the HAIBN_M2 rows in one
' transaction, and F11 does the same, then writes movement records and flags the rows as done.
' Every SQL statement this form builds runs through FncSQL_write_Exec on the shared transaction
' mtrnOracle, which is rolled back at the first failed statement.
Imports System.IO
Imports System.Xml.Serialization
Imports System.Text
Imports Oracle.DataAccess.Client
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Pdf

Public Class mFrmH8202MT
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' True only when Load opened the connection through gobjCommDB. FormClosed closes the
    ''' connection only in that case, so a connection that was already open is left to its owner.
    ''' </summary>
    Private mblnDBOpen As Boolean
    ''' <summary>
    ''' Relative path of the screen settings file; SubReadIni prefixes it with either the system
    ''' directory or the application folder.
    ''' </summary>
    Private mstr画面定義_File As String = "\INI\H8202MT_配分表確定.xml"
    Private mstrXml画面定義_File As String
    ''' <summary>
    ''' The screen settings file is both read and written with this encoding, so it round-trips
    ''' unchanged.
    ''' </summary>
    Private Shift_JIS As Encoding = Encoding.GetEncoding("Shift_JIS")

    ''' <summary>
    ''' Holds the two checkbox defaults. XmlData is a structure, so this field starts as a zeroed
    ''' value rather than a null reference, and SubReadIni can set its members directly when the
    ''' file is missing.
    ''' </summary>
    Public mXml画面定義 As XmlData = Nothing
    Private serializer As New XmlSerializer(GetType(XmlData))

    '' Datareader/DataAdapter/DatasetはODP.NETをご利用下さい''
    Public mcnnMate As New OracleConnection
    ''' <summary>
    ''' The connection, command, reader and transaction are kept as fields so that the read and
    ''' write helpers and the F11 and F12 routines share one connection and one open transaction.
    ''' </summary>
    Public mtrnOracle As OracleTransaction
    Public mcmdMate As New OracleCommand
    Public mdrdMate As OracleDataReader
    Private mdecRec_Cnt As Decimal = Nothing
    Private mdecRec_Cnt_M As Decimal = Nothing
    Private mdecRec_Cnt_T As Decimal = Nothing
    Private mTxtBox As NnsTextBox.NnsTextBox
    Private mintTag As Integer
    Private mstrCommand As String

    Private Sub mFrmH8202MT_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' The staff number (as five digits), staff level and last CSV output path are written back
        ' into the shared settings object before the common shutdown call below.
        gobjCommDB.Xml初期設定.Xml担当者 = Format(glngIni担当者, "00000")
        gobjCommDB.Xml初期設定.Xml担当Level = Format(gintIni担当Level, "0")
        gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATHLast = gstrIniCSV_WRITE_PATHLast

        '///共通オブジェクト解放
        gobjCommDB.psb共通終了()
        ' The connection is closed before the global objects that hold references to it are
        ' cleared.
        If mblnDBOpen Then gobjCommDB.mcnnMate.Close()
        gobjCommDB = Nothing
        gobjTenpo = Nothing
        gobjTanto = Nothing
        gobjSystm = Nothing
        gobjSyohn = Nothing
        gobjIDOTZ = Nothing
        gFrmMs_Get = Nothing
        gFrmItem.Dispose()

    End Sub

    ''' <summary>
    ''' Load order matters: common start, then connection, helper wiring, settings, screen file,
    ''' system record and flags, then the store list and the tables and columns built from it.
    ''' </summary>
    Private Sub mFrmH8202MT_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' gstrAPL_PATH must be set before it is copied to gobjCommDB.mstrPATH and before
        ' SubReadIni builds file paths from it.
        gstrVER = "Ver " + Me.ProductVersion
        gstrAPL_PATH = Application.StartupPath

        gobjCommDB.mstrPATH = gstrAPL_PATH
        '共通開始処理
        If Not (gobjCommDB.pfc共通開始(Nothing)) Then
            ' End stops the process at once, so FormClosed does not run and nothing is written
            ' back.
            MsgBox("プログラム開始できませんでした。強制終了いたします。")
            End
        End If

        'データーベースオープン処理
        If (mcnnMate.State = ConnectionState.Closed) Then
            If Not (gobjCommDB.pfcDBOpen()) Then
                MsgBox("データベースに接続できませんでした。強制終了いたします。")
                End
            End If
            mcnnMate = gobjCommDB.mcnnMate
            mblnDBOpen = True
        Else
            gobjCommDB.mcnnMate = mcnnMate
            mblnDBOpen = False
        End If
        '///クラスへのオブジェクト設定
        gobjTenpo.mcnnMate = gobjCommDB.mcnnMate
        gobjTanto.mcnnMate = gobjCommDB.mcnnMate
        gobjSystm.mcnnMate = gobjCommDB.mcnnMate
        gobjSyohn.mcnnMate = gobjCommDB.mcnnMate
        gobjSname.mcnnMate = gobjCommDB.mcnnMate
        gFrmMs_Get.mcnnMate = gobjCommDB.mcnnMate
        gobjIDOTZ.mcnnMate = gobjCommDB.mcnnMate

        gobjTenpo.mobjcommDB = gobjCommDB
        gobjTanto.mobjcommDB = gobjCommDB
        gobjSystm.mobjcommDB = gobjCommDB
        gobjSyohn.mobjcommDB = gobjCommDB
        gobjSname.mobjcommDB = gobjCommDB
        gobjIDOTZ.mobjcommDB = gobjCommDB

        '//システム日付の取得
        gobjCommDB.pfcGetSysdate()
        gintSTART_Date = gobjCommDB.mintSYSDATE
        gintSTART_Time = gobjCommDB.mintSYSDATE_Time

        '//読込んだ初期情報を、プログラム内に取り込む
        gintIni会社 = gobjCommDB.Xml初期設定.Xml会社
        gintIni店舗 = gobjCommDB.Xml初期設定.Xml店舗
        gstrIni名称 = gobjCommDB.Xml初期設定.Xml名称
        gintIni端末 = gobjCommDB.Xml初期設定.Xml端末
        gstrIni端末名称 = gobjCommDB.Xml初期設定.Xml端末名称
        glngIni担当者 = gobjCommDB.Xml初期設定.Xml担当者
        gintIni複数起動 = gobjCommDB.Xml初期設定.Xml複数起動

        gstrIniオラクル = gobjCommDB.Xml初期設定.Xmlオラクル
        gstrIniCSV_READ_PATH = gobjCommDB.Xml初期設定.XmlCSV_READ_PATH
        gstrIniCSV_READ_PATHLast = gobjCommDB.Xml初期設定.XmlCSV_READ_PATHLast
        gintIniCSV_READ_Last = gobjCommDB.Xml初期設定.XmlCSV_READ_Last

        '前回PGから呼び出されたパスを退避
        gstrIniCSV_WRITE_PATH = gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATH
        '起動処理後に退避していたパスを初期情報に持たす
        gstrIniCSV_WRITE_PATHLast = gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATHLast

        gintIniCSV_WRITE_Last = gobjCommDB.Xml初期設定.XmlCSV_WRITE_Last


        gstrIniEXCEL_PATH = gobjCommDB.Xml初期設定.XmlEXCEL_PATH
        gstrIniPDF_PATH = gobjCommDB.Xml初期設定.XmlPDF_PATH
        gstrIniLOG_PATH = gobjCommDB.Xml初期設定.XmlLOG_PATH
        gstrIniLOG = gobjCommDB.Xml初期設定.XmlLOG
        gintIni端末Level = gobjCommDB.Xml初期設定.Xml端末Level
        gintIni担当Level = gobjCommDB.Xml初期設定.Xml担当Level
        gintIniメンテMode = gobjCommDB.Xml初期設定.XmlメンテMode
        gblnIni実行chk = gobjCommDB.Xml初期設定.Xml実行チェック
        gintIniSuperPassWord = gobjCommDB.Xml初期設定.XmlSuperPassWord

        gintIniPrintNo = gobjCommDB.Xml初期設定.XmlPrintNo
        gintIni検索 = gobjCommDB.Xml初期設定.Xml検索
        gintIni処理店舗 = gobjCommDB.Xml初期設定.Xml処理店舗
        gstrIniプリンター = gobjCommDB.Xml初期設定.Xmlプリンター
        gintIni週開始曜日 = gobjCommDB.Xml初期設定.Xml週開始曜日
        gintIniTotalPage = gobjCommDB.Xml初期設定.XmlTotalPage


        mstrCommand = Command()

        '///初期設定ファイル読込
        SubReadIni()
        ' SubReadIni closes the form when the screen file cannot be read; FormClosed has released the classes.
        If Me.IsDisposed Then Exit Sub


        '///期首　締日の取得
        gobjSystm.subシステム_Clear_All()
        ' The system buffer is cleared and the company key is put in slot 0 before the read; slot
        ' 0 then holds the fiscal start and the closing day.
        gobjSystm.mudtSYSTM(0).mintKAISYA = gintIni会社
        gobjSystm.fncシステム_get()
        gint期首 = gobjSystm.mudtSYSTM(0).mintHAJIME
        gint締日 = gobjSystm.mudtSYSTM(0).mintSIME

        '発注価格PG　自店ロックできるか
        gintSyohnTenpoLock = 0
        ' Each of the three settings below comes from the other-names lookup with main key 999 and
        ' its own sub key (40, 32, 330). The key in slot 0 is written again each time because the
        ' buffer is reused. When a lookup fails, the value stays 0.
        With gobjSname
            .mudtSNAME(0).mintKAISYA = gintIni会社
            .mudtSNAME(0).mintMAIN = 999
            .mudtSNAME(0).mlngSUB = 40
            If .fncその他名_get Then
                gintSyohnTenpoLock = Convert.ToInt32(.mudtSNAME(0).mdecVALUE1)
            End If
        End With
        ' The store-lock setting goes to the product object now; the product update mode stays in
        ' a global and is passed on in FunIDOTZ_Insert.
        gobjSyohn.mintSyohnTenpoLock = gintSyohnTenpoLock

        '発注価格PG　商品更新処理するかを取得
        gintSyohnPR_Mode = 0
        With gobjSname
            .mudtSNAME(0).mintKAISYA = gintIni会社
            .mudtSNAME(0).mintMAIN = 999
            .mudtSNAME(0).mlngSUB = 32
            If .fncその他名_get Then
                gintSyohnPR_Mode = Convert.ToInt32(.mudtSNAME(0).mdecVALUE1)
            End If
        End With

        gintSwitchMakerSiire = 0
        With gobjSname
            .mudtSNAME(0).mintKAISYA = gintIni会社
            .mudtSNAME(0).mintMAIN = 999
            .mudtSNAME(0).mlngSUB = 330
            If .fncその他名_get Then
                gintSwitchMakerSiire = Convert.ToInt32(.mudtSNAME(0).mdecVALUE1)
            End If
        End With

        ' Sub key 330 decides whether MAKER holds maker or supplier codes. A value of 0 keeps the
        ' maker labels, and FncHAIBN_Get_SQL joins MAKER or SIIRE to match.
        If gintSwitchMakerSiire = 0 Then
            MAKER.HeaderText = "メーカー"
            lblMaker.Text = "メーカー"
        Else
            MAKER.HeaderText = "仕入先"
            lblMaker.Text = "仕入先"
        End If

        ' Columns are added in code, so automatic generation is off and the DATAnn columns bind to
        ' gdtbMain by DataPropertyName. The calls below must keep their order: the store table is
        ' defined, then loaded, then numbered by SubdgvMain_Set, and both SubFrmItem_Set and
        ' subMainDataTable_Set read those numbers.
        dgvMain.AutoGenerateColumns = False

        '////// 店舗マスター データテーブル定義
        subTenpoDataTable_Set()

        '///項目　データテーブル定義
        gFrmItem.sublblTxtData_Set()

        '////// 仮入庫店舗 データテーブル定義
        sub店舗_Get()

        '///dgvMain項目定義
        Call SubdgvMain_Set()

        '///項目フォーム　コントロール定義
        Call SubFrmItem_Set()

        '///ヘッダーのデータテーブル名定義
        Call subMainDataTable_Set()

    End Sub

    ''' <summary>
    ''' Runs after Load. The header and function keys are drawn here, then the screen is reset to
    ''' the search state.
    ''' </summary>
    Private Sub mFrmH8202MT_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        gHeaderTitle = "商 品 配 分 表"
        'Display Clear
        Me.Text = " "
        CntHP.mcntHP_Init()
        CntHP.mcntHP_NAME(0) = gHeaderTitle
        CntHP.mcntHP_NAME(1) = gstrPGMID
        CntHP.mcntHP_NAME(2) = gstrVER
        CntHP.mcntHP_NAME(3) = "店舗番号:"
        CntHP.mcntHP_NAME(4) = Format(gintIni店舗, "####0")
        CntHP.mcntHP_NAME(5) = "端末番号:"
        CntHP.mcntHP_NAME(6) = Format(gintIni端末, "####0")
        CntHP.mcntHP_NAME(7) = "担当者:"
        CntHP.mcntHP_NAME(8) = Format(glngIni担当者, "####0")
        CntHP.mcntHP_Disp()

        'Fkey Disp
        CntFP.mcntFP_Init()

        ' Keys flagged True are usable. F6, F11 and F12 start enabled here, but Sub初期設定 at the end
        ' turns them off until a search finds data.
        CntFP.mcntFPintF_FUNC(0) = True
        CntFP.mcntFPintF_FUNC(Const_F1) = True

        CntFP.mcntFPstrL_NAME(Const_F1) = "F1"
        CntFP.mcntFPstrB_NAME(Const_F1) = "終了"
        CntFP.mcntFPcolBColor(Const_F1) = Color.LightCoral
        CntFP.mcntFPcolFColor(Const_F1) = Color.Black

        CntFP.mcntFPintF_FUNC(Const_F3) = True
        CntFP.mcntFPstrL_NAME(Const_F3) = "F3"
        CntFP.mcntFPstrB_NAME(Const_F3) = "中止"
        CntFP.mcntFPcolBColor(Const_F3) = Color.LightPink
        CntFP.mcntFPcolFColor(Const_F3) = Color.Red

        CntFP.mcntFPintF_FUNC(Const_F5) = False
        CntFP.mcntFPstrL_NAME(Const_F5) = "F5"
        CntFP.mcntFPstrB_NAME(Const_F5) = "プリント"
        CntFP.mcntFPcolBColor(Const_F5) = gcolB表示
        CntFP.mcntFPcolFColor(Const_F5) = gcolF表示

        CntFP.mcntFPintF_FUNC(Const_F6) = True
        CntFP.mcntFPstrL_NAME(Const_F6) = "F6"
        CntFP.mcntFPstrB_NAME(Const_F6) = "プリント"
        CntFP.mcntFPcolBColor(Const_F6) = gcolB即印字
        CntFP.mcntFPcolFColor(Const_F6) = gcolF即印字

        CntFP.mcntFPintF_FUNC(Const_F7) = False
        CntFP.mcntFPstrL_NAME(Const_F7) = "F7"
        CntFP.mcntFPstrB_NAME(Const_F7) = "ＰＤＦ"
        CntFP.mcntFPcolBColor(Const_F7) = gcolBＰＤＦ
        CntFP.mcntFPcolFColor(Const_F7) = gcolFＰＤＦ

        CntFP.mcntFPintF_FUNC(Const_F8) = False
        CntFP.mcntFPstrL_NAME(Const_F8) = "F8"
        CntFP.mcntFPstrB_NAME(Const_F8) = "ＣＳＶ"
        CntFP.mcntFPcolBColor(Const_F8) = gcolBＣＳＶ
        CntFP.mcntFPcolFColor(Const_F8) = gcolFＣＳＶ

        CntFP.mcntFPintF_FUNC(Const_F11) = True
        CntFP.mcntFPstrL_NAME(Const_F11) = "F11"
        CntFP.mcntFPstrB_NAME(Const_F11) = "更新"
        CntFP.mcntFPcolBColor(Const_F11) = Color.Black
        CntFP.mcntFPcolFColor(Const_F11) = Color.White

        CntFP.mcntFPintF_FUNC(Const_F12) = True
        CntFP.mcntFPstrL_NAME(Const_F12) = "F12"
        CntFP.mcntFPstrB_NAME(Const_F12) = "登録"
        CntFP.mcntFPcolBColor(Const_F12) = Color.White
        CntFP.mcntFPcolFColor(Const_F12) = Color.Black

        CntFP.mcntFPintF_FUNC(Const_F13) = False        '担当者
        CntFP.mcntFPstrL_NAME(Const_F13) = "F1 "
        CntFP.mcntFPstrB_NAME(Const_F13) = "担当者"
        CntFP.mcntFPcolBColor(Const_F13) = Color.LightGray
        CntFP.mcntFPcolFColor(Const_F13) = Color.Black


        CntFP.mcntFPintF_FUNC(Const_F17) = False
        CntFP.mcntFPstrL_NAME(Const_F17) = "F5 "
        CntFP.mcntFPstrB_NAME(Const_F17) = "設定"
        CntFP.mcntFPcolBColor(Const_F17) = Color.LightGray
        CntFP.mcntFPcolFColor(Const_F17) = Color.Black

        CntFP.cntsubFP_Disp(1)

        'ヘッダ　再表示
        CntHP.mcntHP_NAME(8) = Format(glngIni担当者, "00000")
        CntHP.mcntHP_Disp()

        subCommand_処理()

        '///処理初期設定
        Sub初期設定()

    End Sub

    Private Sub subCommand_処理()

    End Sub
    Private Sub mFrmH8202MT_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

        ' Keys.F1 is 112, so subtracting 111 maps F1..F24 to 1..24 for the function panel; its
        ' cntFkey_Down event is handled below.
        If e.KeyCode >= System.Windows.Forms.Keys.F1 And e.KeyCode <= System.Windows.Forms.Keys.F24 Then
            '///ファンクションキー表示検査
            CntFP.cntFkey_Down_Chk(e.KeyCode - 111)
        Else
            If e.KeyCode = System.Windows.Forms.Keys.Enter Then
                ' Enter moves focus to the next control in the tab order, wrapping at the end.
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            End If

        End If

    End Sub

    ''' <summary>
    ''' e is the 1-based key number from the function panel; keys not listed here do nothing.
    ''' </summary>
    Private Sub CntFP_cntFkey_Down(ByVal e As Integer) Handles CntFP.cntFkey_Down

        Select Case (e)
            Case Const_F1
                ' Closing runs FormClosed, which writes settings back and releases the shared
                ' objects.
                Me.Close()

            Case Const_F3
                ' Discards the loaded rows and the screen input without writing anything.
                Call Sub初期設定()

            Case Const_F6
                '//********************************************************************************
                'F6  プリント
                Dim dtbPrint As DataTable = CreateDisplayDataTable()

                If dtbPrint.Rows.Count = 0 Then
                    MsgBox("プリント対象を選択してください。")
                    Exit Sub
                End If

                ' Rows are copied into an empty clone in the view's sort order, so the clone is
                ' itself ordered by department, maker, part number, colour, size, order number and
                ' store.
                Dim dtbPrint_Clone As DataTable = dtbPrint.Clone
                dtbPrint.DefaultView.Sort = "BUMON,MAKER,HINBAN,COLOR,SSIZE,HDENP,TENPO"
                For Each row As DataRowView In dtbPrint.DefaultView
                    dtbPrint_Clone.ImportRow(row.Row)
                Next

                Dim FrmRptPrint As New mFrmRptPrint
                FrmRptPrint.Report = New RptH8202MT_Out
                FrmRptPrint.Report.DataSource = dtbPrint_Clone
                'レポートビューア起動

                With gobjCommDB
                    If .FncGET_MSG(24, 24) Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With

                CntFP.cntsubFP_Disp(5)
                CntFP.Refresh()

                gintPrintType = 1
                FrmRptPrint.ShowDialog()
                FrmRptPrint.Dispose()
                FrmRptPrint = Nothing

                '印字したグリッドの済フラグを立てる
                For Each row As DataGridViewRow In dgvMain.Rows
                    If CInt(row.Cells("SUMI").Value) = 1 Then
                        row.DefaultCellStyle.BackColor = Color.LemonChiffon
                    End If
                Next

                With gobjCommDB
                    If .FncGET_MSG(25, 25) Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With

                CntFP.cntsubFP_Disp(5)
                CntFP.Refresh()

                '//********************************************************************************
            Case Const_F11
                ' F11 saves the split and also creates movement records; F12 only saves the split.
                Call Sub配分表_更新_Main()

            Case Const_F12
                Call Sub配分表_登録_Main()

        End Select

    End Sub

    ''' <summary>
    ''' Turns pivoted gdtbMain rows back into one row per store. For each row with IsTarget 1, each
    ''' DATAnn column with a positive quantity is matched to the store whose DATA number is n.
    ''' Example: with stores numbered 1 = code 3 and 2 = code 5, DATA01 4 and DATA02 0 give one
    ''' print row with TENPO 3 and KOSU 4. The main store's remainder in DATA00 is not printed.
    ''' </summary>
    Private Function CreateDisplayDataTable() As DataTable
        Dim dtbPrint As DataTable = fncDisplayDataTable_Set()

        For Each rowM As DataRow In gdtbMain.Rows
            If CInt(rowM("IsTarget")) = 1 Then
                rowM("SUMI") = 1
                rowM("SUMIX") = "済"

                For i As Integer = 1 To gintTenpo_Max
                    Dim StrData As String = "DATA" + Format(i, "00")
                    If CInt(rowM(StrData)) > 0 Then
                        For Each rowT As DataRow In gdtbTenpo.Rows
                            ' The main store has DATA 0 and cannot match, because i starts at 1;
                            ' Exit For stops at the first matching store.
                            If i = CInt(rowT("DATA")) Then
                                Dim rowP As DataRow = dtbPrint.NewRow
                                rowP("TENPO") = rowT("CD")
                                rowP("TENPO_NM") = rowT("NM")
                                rowP("MAKER") = rowM("MAKER")
                                rowP("HINBAN") = rowM("HINBAN")
                                rowP("COLOR") = rowM("COLOR")
                                rowP("SSIZE") = rowM("SSIZE")
                                rowP("HDENP") = rowM("HDENP")
                                rowP("MAKER_NM") = rowM("MAKER_NM")
                                rowP("BUMON_NM") = rowM("BUMON_NM")
                                rowP("KOSU") = rowM(StrData)
                                rowP("BUMON") = rowM("BUMON")
                                dtbPrint.Rows.Add(rowP)
                                Exit For
                            End If
                        Next
                    End If
                Next
            End If
        Next
        Return dtbPrint
    End Function

#Region "Structureの設定"
    ''' <summary>
    ''' Checkbox defaults kept in the screen settings file: 0 starts the checkbox unchecked with its
    ''' text box disabled, and any other value starts it checked.
    ''' </summary>
    Public Structure XmlData
        Dim HinbanChecked As Integer
        Dim HDenpChecked As Integer

    End Structure
#End Region

#Region "コンストラクタ"
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナーで必要です。
        InitializeComponent()
    End Sub
#End Region

#Region "チェックボックスでの色の処理"
    Private Sub CheckBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbHinban.Enter, cbHDenp.Enter
        ' Shared by both checkboxes: the highlight colour while focused, light steel blue after
        ' leaving.
        Dim ctrl As Control = TryCast(sender, Control)
        ctrl.BackColor = SystemColors.Highlight
    End Sub

    Private Sub CheckBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbHinban.Leave, cbHDenp.Leave
        Dim ctrl As Control = TryCast(sender, Control)
        ctrl.BackColor = Color.LightSteelBlue
    End Sub
#End Region

#Region "単品チェックボックス与えられたデータの処理"
    ''' <summary>
    ''' 品番
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub cbHinban_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbHinban.CheckedChanged
        ' Checking enables the part number box and moves focus there. Unchecking disables the box,
        ' and the part number is then left out of the search.
        If cbHinban.Enabled = True Then
            txtHINBAN.Enabled = cbHinban.Checked
            If cbHinban.Checked = True Then
                txtHINBAN.Focus()
                txtHINBAN.SelectAll()
            End If
        End If
    End Sub

    Private Sub cbHDenp_CheckedChanged(sender As Object, e As EventArgs) Handles cbHDenp.CheckedChanged
        '発注番号
        If cbHDenp.Enabled = True Then
            txtHDENP.Enabled = cbHDenp.Checked
            If cbHDenp.Checked = True Then
                txtHDENP.Focus()
                txtHDENP.SelectAll()
            End If
        End If
    End Sub
#End Region

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click

        ' A search needs at least one of the two filters besides the maker. With neither checked,
        ' no search runs and focus returns to the maker box.
        If cbHinban.Checked OrElse cbHDenp.Checked Then
            GetHaibn()
        Else
            MsgBox("品番か発注番号を入力してください。")
            txtMAKER.Focus()
            txtMAKER.SelectAll()
        End If

    End Sub

#Region "XMLに関するプロシージャ"
    ''' <summary>
    ''' 初期設定ファイルの読込み
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SubReadIni()

        Dim sr As StreamReader
        Dim sw As StreamWriter

        '' ''******************************************************
        With gobjCommDB
            ' With gintSYS_TYPE 1 the system directory is tried first and the application folder
            ' is the fallback; any other type uses the application folder only.
            If .gintSYS_TYPE = 1 Then
                '稼動
                mstrXml画面定義_File = .mstrSYSTEM_DIR & mstr画面定義_File
                If Not System.IO.File.Exists(mstrXml画面定義_File) Then
                    mstrXml画面定義_File = gstrAPL_PATH & mstr画面定義_File
                End If
            Else
                '学習
                mstrXml画面定義_File = gstrAPL_PATH & mstr画面定義_File
            End If
        End With

        If System.IO.File.Exists(mstrXml画面定義_File) Then
            sr = New StreamReader(mstrXml画面定義_File, Shift_JIS)
            Try
                mXml画面定義 = serializer.Deserialize(sr)
                ' The reader is closed on both paths, and on failure it is closed before the form
                ' is.
                sr.Close()
            Catch ex As Exception
                With gobjCommDB
                    If .FncGET_MSG(90, 90) Then
                        MsgBox(.mstrMsg_1)
                    End If
                End With
                sr.Close()
                Me.Close()
            End Try
        Else
            '''' ''******************************************************
            With mXml画面定義
                ' A missing file is created with both filters checked, so every start begins with
                ' both boxes ticked until the file is changed.
                .HinbanChecked = 1
                .HDenpChecked = 1
            End With
            sw = New StreamWriter(mstrXml画面定義_File, False, Shift_JIS)
            serializer.Serialize(sw, mXml画面定義)
            sw.Close()
        End If

    End Sub
#End Region

#Region "SQL処理"
    ''' <summary>
    ''' Runs a query on the form's connection and replaces dtbTable's rows with the result. Load
    ''' matches result columns to existing ones by name, so a predefined table such as gdtbTenpo
    ''' keeps its extra columns at their defaults. Returns False after logging the SQL when the
    ''' query fails. The reader is closed after both outcomes.
    ''' </summary>
    Private Function FncSQL_Read_Exec(ByVal strSQL As String, ByRef dtbTable As DataTable) As Boolean

        FncSQL_Read_Exec = True

        Try
            With mcmdMate
                .CommandText = strSQL
                .Connection = mcnnMate
            End With

            mdrdMate = mcmdMate.ExecuteReader
            dtbTable.Clear()
            dtbTable.Load(mdrdMate, LoadOption.OverwriteChanges)

            FncSQL_Read_Exec = True

        Catch exc As Exception
            gobjCommDB.psbログ出力ERR(gstrPGMID, strSQL, Nothing)
            FncSQL_Read_Exec = False
        End Try
        If mdrdMate IsNot Nothing Then mdrdMate.Close()
    End Function

    ''' <summary>
    ''' 更新系SQLを実行する
    ''' </summary>
    ''' <param name="strSQL">実行対象のSQL文</param>
    ''' <returns>True：成功、False：失敗</returns>
    Private Function FncSQL_write_Exec(ByVal strSQL As String) As Boolean

        ' Runs one statement on the shared command inside mtrnOracle, which the caller must
        ' already have begun. On failure it logs the SQL and rolls the whole transaction back, so
        ' every statement already run in it is undone; a caller getting False must stop and not
        ' commit.
        FncSQL_write_Exec = True

        Try
            With mcmdMate
                .CommandType = CommandType.Text
                .CommandText = strSQL
                .Connection = mcnnMate
            End With

            ' The transaction is assigned on every call because the same command object also
            ' serves reads.
            mcmdMate.Transaction = mtrnOracle
            mcmdMate.ExecuteNonQuery()

            FncSQL_write_Exec = True

        Catch exc As Exception
            gobjCommDB.psbログ出力ERR(gstrPGMID, strSQL, Nothing)
            mtrnOracle.Rollback()
            FncSQL_write_Exec = False
        End Try
    End Function

#End Region

#Region "店舗  at 2013/12/04"
    Private Sub sub店舗_Get()

        ' Loads the company's stores ordered by code, and SubdgvMain_Set numbers them in that
        ' order. NVL turns missing values into 0 or a blank, so the later CInt reads do not meet
        ' DBNull.
        Dim strSQL As String = ""

        strSQL = ""
        strSQL = strSQL & "SELECT "
        strSQL = strSQL & "  NVL(A.CD      ,0 ) as CD "
        strSQL = strSQL & " ,NVL(A.HTENPO  ,0 ) as HTENPO"
        strSQL = strSQL & " ,NVL(A.NM      ,' ') as NM"
        strSQL = strSQL & " FROM TENPO A "
        strSQL = strSQL & " WHERE A.KAISYA = " & gintIni会社
        strSQL = strSQL & " ORDER BY A.CD "

        gdtbTenpo.Clear()
        Call FncSQL_Read_Exec(strSQL, gdtbTenpo)


    End Sub
#End Region

#Region "dgvMainにカラムを追加"
    ''' <summary>
    ''' 店舗表2列目～から
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SubdgvMain_Set()

        ' Numbers the stores and adds one grid column per distributing store. The store with
        ' HTENPO 9 is the main store: it gets DATA 0 and its code goes to gintTenpo_Main, and if
        ' several stores have 9 the last one wins. Example: codes 1 (HTENPO 9), 3 and 5 give main
        ' store 1, DATA01 for store 3, DATA02 for store 5, and gintTenpo_Max 2. With no other
        ' store, gintTenpo_Max keeps its previous value.
        Dim drTenpo As DataRow
        Dim intI As Integer
        Dim intCnt As Integer = 0
        Dim dgvCol As DataGridViewTextBoxColumn
        Dim strName As String

        For intI = 0 To gdtbTenpo.Rows.Count - 1
            drTenpo = gdtbTenpo.Rows(intI)
            If CInt(drTenpo("HTENPO")) = 9 Then
                drTenpo("DATA") = 0
                gintTenpo_Main = CInt(drTenpo("CD"))
            Else
                intCnt = intCnt + 1
                gintTenpo_Max = intCnt
                drTenpo("DATA") = intCnt
                'dgvMain　左側　表示用　店舗データー
                strName = "DATA" + Format(intCnt, "00")

                dgvCol = New DataGridViewTextBoxColumn
                dgvCol.Name = strName
                dgvCol.DataPropertyName = strName
                dgvCol.SortMode = DataGridViewColumnSortMode.NotSortable
                dgvCol.Visible = True
                dgvCol.Width = 50
                dgvCol.DefaultCellStyle.Format = "#,### "
                ' The header shows the store code; an empty format pattern gives the plain number.
                dgvCol.HeaderText = Format(CInt(drTenpo("CD")), "")
                dgvCol.DefaultCellStyle.Alignment = DataGridViewContentAlignment.BottomRight
                dgvCol.ReadOnly = True
                dgvMain.Columns.Add(dgvCol)

            End If
        Next

    End Sub
#End Region

#Region "項目フォームの型定義"

    Private Sub SubFrmItem_Set()

        ' Shows the first gintTenpo_Max of the 99 label and text box pairs on the item form and
        ' hides the rest. Each label shows its store code, and the store's DATA number is used as
        ' the slot index, so slot n edits column DATAn.
        Dim intI, intCol, intTenpoCd As Integer
        Dim dr As DataRow

        With gFrmItem
            '単品の項目のデータ作成
            For intI = 1 To 99
                If intI > gintTenpo_Max Then
                    glblData(intI).Visible = False
                    gtxtData(intI).Visible = False

                Else
                    glblData(intI).Visible = True
                    gtxtData(intI).Visible = True

                End If
            Next
            For intI = 0 To gdtbTenpo.Rows.Count - 1
                dr = gdtbTenpo.Rows(intI)
                If CInt(dr("DATA")) <> 0 Then

                    intCol = CInt(dr("DATA"))
                    intTenpoCd = CInt(dr("CD"))
                    glblData(intCol).Text = Format(intTenpoCd, "0")
                    gtxtData(intCol).Text = ""


                End If
            Next

        End With


    End Sub

#End Region

#Region "単品入力項目初期設定  At 2013/11/30"


    ''' <summary>
    ''' Returns the screen to the search state: clears input and the item form, empties gdtbMain,
    ''' re-enables the filters with their saved defaults, and turns off F6, F11 and F12.
    ''' </summary>
    Private Sub Sub初期設定()

        txtMAKER.Text = ""
        txtHINBAN.Text = ""
        txtHDENP.Text = ""

        Call Sub配分_Clear()

        gdtbMain.Clear()
        dgvMain.DataSource = gdtbMain


        txtMAKER.Enabled = True
        cbHinban.Enabled = True
        cbHDenp.Enabled = True

        '入力確認
        If mXml画面定義.HinbanChecked = 0 Then
            cbHinban.Checked = False
            txtHINBAN.Enabled = False
        Else
            cbHinban.Checked = True
            txtHINBAN.Enabled = True
        End If

        If mXml画面定義.HDenpChecked = 0 Then
            cbHDenp.Checked = False
            txtHDENP.Enabled = False
        Else
            cbHDenp.Checked = True
            txtHDENP.Enabled = True
        End If

        CntFP.mcntFPintF_FUNC(Const_F6) = False
        CntFP.mcntFPintF_FUNC(Const_F11) = False
        CntFP.mcntFPintF_FUNC(Const_F12) = False
        CntFP.cntsubFP_Disp(1) 'fキー表示
        'カーソル位置
        txtMAKER.SelectAll()
        txtMAKER.Focus()
    End Sub

    Private Sub Sub配分_Clear()

        ' Clears the item form's fields and disables F6, F11 and F12; Sub初期設定 then repeats the key
        ' change.
        With gFrmItem
            .txtMaker.Text = ""
            .txtHinban.Text = ""
            .txtCOLOR.Text = ""
            .txtSSIZE.Text = ""
            .txtUKIN.Text = ""
            .txtBUMON.Text = ""
            .txtTANA.Text = ""
            .txtHACYUSUU.Text = ""
            .txtSIIRESU.Text = ""
            .lblGOUKEI.Text = ""
            .lblZAN.Text = ""
        End With

        CntFP.mcntFPintF_FUNC(Const_F6) = False
        CntFP.mcntFPintF_FUNC(Const_F11) = False
        CntFP.mcntFPintF_FUNC(Const_F12) = False
        CntFP.cntsubFP_Disp(1) 'fキー表示

    End Sub

    ''' <summary>
    ''' 移動出庫データ更新する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function FunIDOTZ_Insert_Main(ByVal Row As DataRow) As Boolean
        ' Creates one movement record from the main store to each store with a positive quantity
        ' in the row, taking the store code from FncTENPO_CD_Get with the DATA number. Example:
        ' DATA01 4, DATA02 0 and DATA03 2 give two records, for stores 1 and 3. Stops at the first
        ' failure and returns False, and the caller then rolls back.
        Dim RTN As Boolean = True
        Dim i As Integer
        Dim intKosu As Integer
        Dim intTenpo As Integer
        Dim drTenpo As DataRow
        Dim strName As String

        intTenpo = 0
        intKosu = 0

        For i = 1 To gintTenpo_Max
            drTenpo = gdtbTenpo.Rows(i)

            strName = "DATA" + Format(i, "00")
            intKosu = CInt(Row(strName))
            If intKosu > 0 Then
                intTenpo = FncTENPO_CD_Get(i)
                If FunIDOTZ_Insert(Row, intTenpo, intKosu) = True Then
                Else
                    RTN = False
                    Exit For
                End If
            End If
        Next

        Return RTN

    End Function

    ''' <summary>
    ''' 移動データを追加
    ''' </summary>
    ''' <param name="Row"></param>
    ''' <param name="intTenpo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function FunIDOTZ_Insert(ByVal Row As DataRow, ByVal intTenpo As Integer, ByVal intKosu As Integer) As Boolean

        ' Fills gobjIDOTZ with one header and one detail line and inserts it. sw records whether
        ' FnsSYOHN_Get succeeded for the destination store and this product code. Product fields
        ' are read from gobjSyohn.mudtSYOHN(0).
        Dim sw As Boolean
        Dim RTN As Boolean = True
        sw = FnsSYOHN_Get(intTenpo, CLng(Row("JAN")))
        Dim strSQL As String

        With gobjIDOTZ

            '//主キー
            .mudtKey.intKAISYA = gintIni会社            '会社

            ' The slip date and the delivery date are both today as yyyyMMdd; the slip runs from
            ' the main store to intTenpo with KUBN 1.
            .mudtKey.intS_DATE = Format(Now, "yyyyMMdd")
            .mudtKey.intTENPO = gintTenpo_Main    '店舗
            .mudtKey.intKUBN = 1
            ' One sequence number is fetched and used both as SEQ and as the slip number DENP, so
            ' each call makes a separate slip.
            gobjCommDB.pfcGetIdotzSEQ_999()
            .mudtKey.intSEQ = gobjCommDB.mintIdotzSEQ_999
            .mudtKey.intATEN = intTenpo '移動先　店舗
            .mudtKey.intDDATE = Format(Now, "yyyyMMdd") '移動日付　納品日付
            .mudtKey.intDENP = gobjCommDB.mintIdotzSEQ_999


            ' ReDim (1) creates slots 0 and 1. Only slot 1 is filled and mintM_udt_Max is 1, so
            ' the detail list is 1-based.
            ReDim gobjIDOTZ.mudtM(1)
            With gobjIDOTZ.mudtM(1)
                .intGYO = 1
                .intSIIRE = gobjSyohn.mudtSYOHN(0).mintSIIRE
                .intMAKER = gobjSyohn.mudtSYOHN(0).mintMAKER
                .intBUMON = Row("BUMON")
                .intABUMON = Row("BUMON")
                .lngJAN = Row("JAN")
                .intTAXKUBN = gobjSyohn.mudtSYOHN(0).mintSIRTAX
                .decKOSU = intKosu
                .decDKIN = gobjSyohn.mudtSYOHN(0).mdecDKIN
                .decDKINS = gobjSyohn.mudtSYOHN(0).mdecDKINS
                .decUKIN = gobjSyohn.mudtSYOHN(0).mdecUKIN
                .decUKINS = gobjSyohn.mudtSYOHN(0).mdecUKINS
                ' Each amount is unit price times quantity: a cost of 500 and 3 pieces give DKEI
                ' 1500.
                .decDKEI = (gobjSyohn.mudtSYOHN(0).mdecDKIN * intKosu)   ' 原価金額
                .decDKEIS = (gobjSyohn.mudtSYOHN(0).mdecDKINS * intKosu)    '新　原価金額
                .decUKEI = (gobjSyohn.mudtSYOHN(0).mdecUKIN * intKosu)  ' 売価金額
                .decUKEIS = (gobjSyohn.mudtSYOHN(0).mdecUKINS * intKosu)    '新　売価金額
                .strHINBAN = Row("HINBAN")
                .intCOLONO = Row("COLONO")
                .intSIZENO = Row("SIZENO")
                .intKISETU = gobjSyohn.mudtSYOHN(0).mintKISETU
                .strCOLONAME = Row("COLOR")
                .strSIZENAME = Row("SSIZE")
                .intHINBAN_N = gobjSyohn.mudtSYOHN(0).mintHINBAN_N
                .intCOLOR_N = gobjSyohn.mudtSYOHN(0).mintCOLOR_N
            End With
        End With

        With gobjIDOTZ
            .mintM_udt_Max = 1
            .mintLast_GYO = 0 'データー画面で追加した行
            .mintTNMTNO = gintIni端末
            .mintKaisya = gintIni会社
            .mlngTANTO = 0
            .mstrPGMID = gstrPGMID   ' "H8202"
            ' The movement object's own initialisation runs after its counts and terminal are set,
            ' and before the insert; RTN takes the insert result.
            .Sub初期設定()
            RTN = gobjIDOTZ.FncIdotz_Insert_Syori(False)
        End With

        ' When FnsSYOHN_Get returned False for the destination, the product is copied from the
        ' main store by the SQL from sub店間コピー_SQL, run inside the same transaction. The send file
        ' and the change history are then processed with mode 1. RTN is only ever set to False
        ' here, so an insert failure above is kept.
        If sw = False Then
            With gobjSyohn
                strSQL = ""
                .mintKaisya = gintIni会社
                .mintTenpo = intTenpo
                .mintTenpo_S = gintTenpo_Main
                .mlngCd = Row("JAN")
                .sub店間コピー_SQL(strSQL)

                If FncSQL_write_Exec(strSQL) = True Then
                    .sub商品_Clear_All()
                    .mudtSYOHN(0).mintKAISYA = gintIni会社
                    .mudtSYOHN(0).mintTENPO = intTenpo
                    .mudtSYOHN(0).mlngCD = Row("JAN")
                    If .Fnc送信商品ファイル処理(1) = True Then
                        .mintSyohnPR_Mode = gintSyohnPR_Mode
                        If .Fnc商品変更履歴_処理(1) = True Then
                        Else
                            RTN = False
                        End If
                    Else
                        RTN = False
                    End If
                Else
                    RTN = False
                End If
            End With
        End If

        Return RTN
    End Function

#End Region


#Region "変換する"
    ''' <summary>
    ''' Reads the filters and runs the search. When nothing is found it shows what was searched for
    ''' and leaves F6, F11 and F12 off. On success it enables F6 and F12 again, after
    ''' FncHAIBN_TR_GET has already enabled F11.
    ''' </summary>
    Private Sub GetHaibn()

        'メーカーデータ
        Dim intMaker As Integer
        Dim strHinbanN As String
        Dim blnHinban As Boolean
        Dim blnHDenp As Boolean
        Dim intHDenp As Integer
        Dim intCnt As Integer

        ' A blank or non-numeric maker or order number parses to 0.
        Integer.TryParse(txtMAKER.Text, intMaker)
        strHinbanN = Trim(txtHINBAN.Text)
        blnHinban = cbHinban.Checked
        blnHDenp = cbHDenp.Checked
        Integer.TryParse(txtHDENP.Text, intHDenp)

        intCnt = FncHAIBN_TR_GET(intMaker, strHinbanN, intHDenp, blnHinban, blnHDenp)

        ' intCnt is 0 both when nothing matches and when the query fails, so both cases show this
        ' message.
        If intCnt <= 0 Then
            Dim msg As String = "配分データはありませんでした。" + ControlChars.CrLf + ControlChars.CrLf

            If gintSwitchMakerSiire <> 0 Then
                msg += "  仕入先 : "
            Else
                msg += "メーカー : "
            End If

            msg += Format(intMaker, "0") & ControlChars.CrLf
            If blnHinban Then
                msg += "    品番 : " & strHinbanN & ControlChars.CrLf
            End If
            If blnHDenp Then
                msg += "発注番号 : " & Format(intHDenp, "0") & ControlChars.CrLf
            End If
            MsgBox(msg)
            CntFP.mcntFPintF_FUNC(Const_F11) = False
            CntFP.mcntFPintF_FUNC(Const_F6) = False
            CntFP.mcntFPintF_FUNC(Const_F12) = False
            CntFP.cntsubFP_Disp(1) 'fキー表示
            txtMAKER.Focus()
            txtMAKER.SelectAll()
            Return
        End If

        CntFP.mcntFPintF_FUNC(Const_F6) = True
        CntFP.mcntFPintF_FUNC(Const_F12) = True
        CntFP.cntsubFP_Disp(1) 'fキー表示

    End Sub

    Private Function FncHAIBN_TR_GET(ByVal intMaker As Integer, ByVal strHinbanN As String, ByVal intHDenp As Integer, _
                                     ByVal blnHinban As Boolean, ByVal blnHDenp As Boolean) As Integer
        ' Loads the matching rows into gdtbMain and prepares the grid, returning the row count (0
        ' on no data or on a failed query). Each row's DATA00 becomes the main store's remainder:
        ' received quantity minus the sum of the store columns. Example: SIIRESUU 10 with DATA01 3
        ' and DATA02 2 gives DATA00 5, and a larger split gives a negative value. After a hit the
        ' inputs stay locked until Sub初期設定 re-enables them.
        Dim intCnt As Integer = 0
        Dim rowM As DataRow
        Dim strSQL As String = ""

        Dim dtbTable As DataTable = New DataTable

        strSQL = FncHAIBN_Get_SQL(intMaker, strHinbanN, intHDenp, blnHinban, blnHDenp)
        gdtbMain.Clear()

        If FncSQL_Read_Exec(strSQL, dtbTable) = True Then
            Call subdtbTable_To_gdtbMain(dtbTable)
            intCnt = gdtbMain.Rows.Count
            If intCnt <= 0 Then
            Else
                Dim intT As Integer
                Dim intTen As Integer
                Dim strData As String

                For Each rowM In gdtbMain.Rows
                    intT = 0
                    For intTen = 1 To gintTenpo_Max

                        strData = "DATA" + Format(intTen, "00")
                        intT += CInt(rowM(strData))

                    Next
                    ' This overwrites the main store's stored KOSU, which subTENPO_KOSU had added
                    ' into DATA00 because the main store's DATA number is 0.
                    rowM("DATA00") = CInt(rowM("SIIRESUU")) - intT
                Next

                txtMAKER.Enabled = False
                txtHINBAN.Enabled = False
                txtHDENP.Enabled = False
                cbHinban.Enabled = False
                cbHDenp.Enabled = False
                dgvMain.DataSource = gdtbMain
                Dim intI As Integer
                For intI = 0 To gdtbMain.Rows.Count - 1
                    rowM = gdtbMain.Rows(intI)
                    ' Rows that FnsSYOHN_Check rejects for the main store get SERR 1 and turn
                    ' pink, and F11 skips them. Printed rows (SUMI 1) show 済, and turn lemon only
                    ' when the product check passed.
                    If FnsSYOHN_Check(gintTenpo_Main, CLng(rowM("JAN"))) = False Then
                        rowM("SERR") = 1
                        dgvMain.Rows(intI).DefaultCellStyle.BackColor = Color.LightPink
                        If CInt(rowM("SUMI")) = 1 Then
                            rowM("SUMIX") = "済"
                        End If
                    Else
                        If CInt(rowM("SUMI")) = 1 Then
                            rowM("SUMIX") = "済"
                            dgvMain.Rows(intI).DefaultCellStyle.BackColor = Color.LemonChiffon
                        End If
                    End If
                Next
                'F6プリント
                CntFP.mcntFPintF_FUNC(Const_F6) = True
                '配分表　更新　登録　キー
                CntFP.mcntFPintF_FUNC(Const_F11) = True
                CntFP.mcntFPintF_FUNC(Const_F12) = True
                CntFP.cntsubFP_Disp(1) 'fキー表示

            End If
        End If

        Return intCnt

    End Function


#Region " 配分Table データの取得  2011.03.16追加 "
    Private Function FncHAIBN_Get_SQL(ByVal intMaker As Integer, ByVal strHinban As String, ByVal intHDenp As Integer, _
                                      ByVal blnHinban As Boolean, ByVal blnHDenp As Boolean) As String

        ' Builds the query for one maker or supplier code, optionally narrowed by order number and
        ' part number, and limited to rows with KOSIN 0 and DELDATE 0. Rows that F11 has flagged
        ' KOSIN 1 are therefore no longer found. One row comes back per store, and
        ' subdtbTable_To_gdtbMain pivots these rows. Single quotes in the part number are doubled
        ' so the literal stays closed.
        Dim strSQL As String = ""
        strSQL = ""

        strSQL += " SELECT "
        strSQL += "  NVL(A.MAKER    , 0 ) as MAKER "
        strSQL += " ,A.HINBAN               as HINBAN "
        strSQL += " ,A.COLOR                as COLOR  "
        strSQL += " ,A.SSIZE                as SSIZE  "
        strSQL += " ,NVL(A.HDENP    , 0 ) as HDENP  "
        strSQL += " ,NVL(A.TENPO    , 0 ) as TENPO  "
        strSQL += " ,NVL(A.KOSU     , 0 ) as KOSU   "
        ' SUMIX and SERR are constant columns so that the result carries every field the pivot
        ' copies.
        strSQL += " ,' '                  as SUMIX "
        strSQL += " ,NVL(A.JAN      , 0 ) as JAN "
        strSQL += " ,NVL(A.COLONO   , 0 ) as COLONO  "
        strSQL += " ,NVL(A.SIZENO   , 0 ) as SIZENO  "
        strSQL += " ,NVL(A.BUMON    , 0 ) as BUMON "
        strSQL += " ,NVL(A.TANA     , 0 ) as TANA "
        strSQL += " ,NVL(A.UKIN     , 0 ) as UKIN "
        strSQL += " ,NVL(A.HACYUSUU , 0 ) as HACYUSUU "
        strSQL += " ,NVL(A.SIIRESUU , 0 ) as SIIRESUU "
        strSQL += " ,NVL(A.SUMI     , 0 ) as SUMI "
        strSQL += " ,0                    as SERR "
        strSQL += " ,M.NM            AS MAKER_NM "
        strSQL += " ,B.NM            AS BUMON_NM "

        strSQL += " FROM HAIBN_M2 A "
        strSQL += " LEFT JOIN SYOHN S ON (S.KAISYA=A.KAISYA AND S.TENPO=A.TENPO AND S.CD=A.JAN) "
        ' MAKER or SIIRE supplies the name, matching the label chosen in Load.
        If gintSwitchMakerSiire = 0 Then
            strSQL += " LEFT JOIN MAKER M ON (M.KAISYA=A.KAISYA AND M.CD=A.MAKER) "
        Else
            strSQL += " LEFT JOIN SIIRE M ON (M.KAISYA=A.KAISYA AND M.CD=A.MAKER) "
        End If
        strSQL += " LEFT JOIN BUMON B ON (B.KAISYA=A.KAISYA AND B.CD=A.BUMON) "
        strSQL += " WHERE A.KAISYA   = " & gintIni会社
        strSQL += "   AND A.MAKER    = " & intMaker
        If blnHDenp Then
            strSQL += "   AND A.HDENP    = " & intHDenp
        End If
        If blnHinban Then
            strSQL += "   AND A.HINBAN   = '" & Replace(strHinban, "'", "''") & "'"
        End If
        strSQL += "   AND A.KOSIN    = 0 "
        strSQL += "   AND A.DELDATE  = 0 "

        strSQL += " ORDER BY  A.BUMON , A.MAKER , A.HINBAN , A.COLONO, A.SIZENO, A.COLOR , A.SSIZE , A.HDENP "

        Return strSQL
    End Function

    ''' <summary>
    ''' データーテーブルからgdtbMainにデーターを追加
    ''' </summary>
    ''' <param name="dtbTable">データーソース</param>
    ''' <remarks></remarks>
    Private Sub subdtbTable_To_gdtbMain(ByVal dtbTable As DataTable)

        ' Pivots the per-store query rows into one gdtbMain row per maker, part number, colour,
        ' size and order number. The first query row of a key creates the row and supplies its
        ' other fields, and each row of the key adds its KOSU to its store's column. Example: for
        ' one key, store code 3 with 4 and store code 5 with 2 give one row with DATA01 4 and
        ' DATA02 2 when those stores are numbered 1 and 2.
        Dim rowT As DataRow
        Dim rowM As DataRow
        Dim intM, intH As Integer
        Dim intHDenp As Integer
        Dim strHinban, strColor, strSsize As String
        Dim ar(4) As Object
        '基準（メーン）
        gdtbMain.Clear()
        For intM = 0 To dtbTable.Rows.Count - 1
            rowT = dtbTable.Rows(intM)
            'メーカー、品番、カラー、サイズ、発注番号カラを探す
            intH = CInt(rowT("MAKER"))
            ' ToString turns a NULL colour or size into an empty string, matching the column
            ' defaults and the 'is null' tests in the delete and the update.
            strHinban = rowT("HINBAN").ToString
            strColor = rowT("COLOR").ToString
            strSsize = rowT("SSIZE").ToString
            intHDenp = CInt(rowT("HDENP"))

            ar(0) = intH
            ar(1) = strHinban
            ar(2) = strColor
            ar(3) = strSsize
            ar(4) = intHDenp

            ' Find needs the values in primary key order, which subMainDataTable_Set defines.
            rowM = gdtbMain.Rows.Find(ar)
            '画面にデーターがない場合
            If rowM Is Nothing Then
                rowM = gdtbMain.NewRow

                rowM("MAKER") = intH                '// メーカー
                rowM("HINBAN") = strHinban
                rowM("COLOR") = strColor
                rowM("SSIZE") = strSsize            '// サイズ
                rowM("HDENP") = intHDenp
                rowM("JAN") = CLng(rowT("JAN"))
                rowM("COLONO") = CInt(rowT("COLONO"))
                rowM("SIZENO") = CInt(rowT("SIZENO"))
                rowM("BUMON") = CInt(rowT("BUMON"))
                rowM("TANA") = CInt(rowT("TANA"))
                rowM("UKIN") = CInt(rowT("UKIN"))
                rowM("HACYUSUU") = CInt(rowT("HACYUSUU"))
                rowM("SIIRESUU") = CInt(rowT("SIIRESUU"))
                rowM("SUMI") = CInt(rowT("SUMI"))
                rowM("SUMIX") = CStr(rowT("SUMIX"))
                rowM("SERR") = CInt(rowT("SERR"))
                rowM("MAKER_NM") = rowT("MAKER_NM").ToString
                rowM("BUMON_NM") = rowT("BUMON_NM").ToString
                ' The quantity is added before the new row is attached, so the row already holds
                ' the first store's count when it joins the table.
                Call subTENPO_KOSU(rowT, rowM)
                gdtbMain.Rows.Add(rowM)
            Else
                Call subTENPO_KOSU(rowT, rowM)
            End If

        Next

    End Sub

    ''' <summary>
    ''' gdtbMain行に配置される店舗データの個数を処理する
    ''' </summary>
    ''' <param name="Row">対象行</param>
    ''' <param name="RowM">更新レコード</param>
    ''' <remarks></remarks>
    Private Sub subTENPO_KOSU(ByVal Row As DataRow, ByRef RowM As DataRow)

        ' Adds a query row's KOSU to the DATAnn column of its store, found through gdtbTenpo's
        ' primary key CD, so repeated rows for one store add up. The main store maps to DATA00. A
        ' store code missing from gdtbTenpo is ignored.
        Dim intTenpo As Integer
        Dim strTenpo As String
        Dim intKosu As Integer

        intTenpo = CInt(Row("TENPO"))
        intKosu = CInt(Row("KOSU"))

        Dim ar(0) As Object
        ar(0) = intTenpo
        Dim rowT As DataRow = gdtbTenpo.Rows.Find(ar)

        If rowT Is Nothing Then
            'ない − こんのはずはないが
        Else
            strTenpo = "DATA" + Format(CInt(rowT("DATA")), "00")
            RowM(strTenpo) = CInt(RowM(strTenpo)) + intKosu
        End If

    End Sub

#End Region

    Private Sub dgvMain_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvMain.CellMouseDoubleClick

        If e.RowIndex < 0 Then
            Exit Sub
        End If

        ' gintItemRow is set to the clicked row index while the dialog is open and reset to 0
        ' afterwards; a non-zero value blocks a second edit.
        If Not gintItemRow = 0 Then
            MsgBox("現在 配分処理中です。")
            Exit Sub
        End If

        Dim intI As Integer
        Dim rowM As DataRow = gdtbMain.Rows.Item(e.RowIndex)


        ' A row with an unregistered product gets only a warning; the dialog still opens.
        If CInt(rowM("SERR")) = 1 Then
            MsgBox("商品未登録です。更新処理はできません。")
        End If

        gintItemRow = e.RowIndex
        Dim strData As String

        With gFrmItem
            .txtMaker.Text = Format(CInt(rowM("MAKER")), "0")
            .txtHinban.Text = CStr(rowM("HINBAN"))
            .txtCOLOR.Text = CStr(rowM("COLOR"))
            .txtSSIZE.Text = CStr(rowM("SSIZE"))
            .txtBUMON.Text = Format(CInt(rowM("BUMON")), "0")
            .txtUKIN.Text = Format(CInt(rowM("UKIN")), "#,##0")
            .txtTANA.Text = Format(CInt(rowM("TANA")), "0")
            .txtSIIRESU.Text = Format(CInt(rowM("SIIRESUU")), "#,##0")
            .txtHACYUSUU.Text = Format(CInt(rowM("HACYUSUU")), "#,##0")
            .txtHDenp.Text = Format(CInt(rowM("HDENP")), "#,0")

            ' Slot n of the item form is filled from column DATAn, matching the numbering in
            ' SubFrmItem_Set.
            For intI = 1 To gintTenpo_Max
                strData = "DATA" + Format(intI, "00")
                gtxtData(intI).Text = Format(CInt(rowM(strData)), "#,##0")
            Next

            .SubITEM_COMPUTE()
            .ShowDialog()

            ' When the dialog reports OK the row is recoloured: pink if the product is
            ' unregistered, lemon otherwise.
            If .gblnItem_Ok Then

                If CInt(rowM("SERR")) = 1 Then
                    dgvMain.Rows(gintItemRow).DefaultCellStyle.BackColor = Color.LightPink
                Else
                    dgvMain.Rows(gintItemRow).DefaultCellStyle.BackColor = Color.LemonChiffon
                End If
                dgvMain.Refresh()

            End If

            gintItemRow = 0
        End With

    End Sub

    Private Sub Sub配分表_更新_Main()

        ' Saves the split and turns printed rows with a registered product into movement records,
        ' all in one transaction. FncHAIBN_UpDate_main first rewrites every row. Each row with
        ' SUMI 1 and SERR 0 then gets its movement records and is flagged KOSIN 1, so later
        ' searches skip it. The first failure stops the loop, and success commits. The screen is
        ' reset either way.
        Dim blnReturn As Boolean = True
        Dim blnUpdate As Boolean = False

        For intI As Integer = 0 To gdtbMain.Rows.Count - 1

            Dim rowM As DataRow = gdtbMain.Rows(intI)
            If CInt(rowM("SUMI")) = 1 And CInt(rowM("SERR")) = 0 Then
                blnUpdate = True
                Exit For
            End If
        Next

        If Not blnUpdate Then
            MsgBox("更新データーはありませんでした。")
            Return
        End If

        ' Progress bar: slot 0 holds the total row count and slot 1 the current row; setting slot
        ' 0 to 0 at the end clears it.
        CntFP.mcntFPintPbar(1) = 0
        CntFP.mcntFPintPbar(0) = gdtbMain.Rows.Count
        CntFP.cntsubFP_Disp(6)
        CntFP.Refresh()

        'メッセージ
        CntFP.mcntFPstrMsg = "更新中です。"
        CntFP.cntsubFP_Disp(5)
        CntFP.Refresh()

        ' The transaction begins only after the eligibility check, so the early return above
        ' leaves none open.
        mtrnOracle = mcnnMate.BeginTransaction

        '配分表の過去データを削除してから新しいデータを挿入する
        If FncHAIBN_UpDate_main() = True Then
            For intI As Integer = 0 To gdtbMain.Rows.Count - 1
                Dim rowM As DataRow = gdtbMain.Rows(intI)

                CntFP.mcntFPintPbar(1) = intI + 1
                CntFP.cntsubFP_Disp(6)
                CntFP.Refresh()

                If CInt(rowM("SUMI")) = 1 AndAlso CInt(rowM("SERR")) = 0 Then

                    If FunIDOTZ_Insert_Main(rowM) = True Then
                        If FncHAIBN_Kousin_UpDate(rowM) = True Then
                            gobjCommDB.psbログ出力(",メーカー : " & Format(CInt(rowM("MAKER")), "0") & _
                                           ",品番 : " & CStr(rowM("HINBAN")) & _
                                           ",カラー : " & CStr(rowM("COLOR")) & _
                                           ",サイズ : " & CStr(rowM("SSIZE")) & _
                                           ",発注番号 : " & Format(CInt(rowM("HDENP")), "0") & _
                                           ",商品 : " & Format(CLng(rowM("JAN")), "0") & _
                                           ",更新しました。")
                        Else
                            gobjCommDB.psbログ出力("配分TRの更新を失敗しました。")
                            blnReturn = False
                            Exit For
                        End If
                    Else
                        gobjCommDB.psbログ出力("移動明細の更新を失敗しました。")
                        blnReturn = False
                        Exit For
                    End If

                End If
            Next
        Else
            blnReturn = False
        End If

        ' A rollback inside FncSQL_write_Exec clears the transaction's Connection, so the check
        ' below skips a second rollback.
        If blnReturn Then
            mtrnOracle.Commit()
        Else
            ' A step that failed outside FncSQL_write_Exec left the transaction open.
            If mtrnOracle.Connection IsNot Nothing Then mtrnOracle.Rollback()
            MsgBox("配分表の更新はできませんでした。")
        End If

        CntFP.mcntFPintPbar(0) = 0
        CntFP.cntsubFP_Disp(6)
        CntFP.Refresh()
        'メッセージ
        CntFP.mcntFPstrMsg = ""
        CntFP.cntsubFP_Disp(5)
        CntFP.Refresh()

        Call Sub初期設定()
    End Sub

    Private Function FncHAIBN_Kousin_UpDate(ByVal Row As DataRow) As Boolean

        ' Flags every HAIBN_M2 row of the key, across all stores including the main store, as
        ' done: KOSIN 1 plus today's dates and time. Oracle stores an empty string as NULL, so an
        ' empty colour or size is matched with 'is null'; '=' never matches NULL.
        FncHAIBN_Kousin_UpDate = True

        Dim strSQL As String = ""

        Dim intMaker As Integer = Row("MAKER")
        Dim strHinban As String = Row("HINBAN")
        Dim strColor As String = Row("COLOR")
        Dim strSSize As String = Row("SSIZE")
        Dim intHDenp As Integer = Row("HDENP")
        '更新データー作成
        strSQL = ""

        strSQL += " UPDATE HAIBN_M2 SET "
        strSQL += "   HENDATE = " & Format(Now, "yyyyMMdd")
        strSQL += " , KOSDATE = " & Format(Now, "yyyyMMdd")
        strSQL += " , KOSTIME = " & Format(Now, "HHmmss")
        strSQL += "  ,KOSINDATE = " & Format(Now, "yyyyMMdd")
        strSQL += "  ,KOSIN     = 1 "
        strSQL += "  WHERE "
        strSQL += "      KAISYA  = " & gintIni会社
        strSQL += "  AND MAKER   = " & intMaker
        strSQL += "  AND HINBAN  ='" & Replace(strHinban, "'", "''") & "'"
        If String.IsNullOrEmpty(strColor) Then
            strSQL += "  AND COLOR   is null"
        Else
            strSQL += "  AND COLOR   ='" & Replace(strColor, "'", "''") & "'"
        End If
        If String.IsNullOrEmpty(strSSize) Then
            strSQL += "  AND SSIZE   is null"
        Else
            strSQL += "  AND SSIZE   ='" & Replace(strSSize, "'", "''") & "'"
        End If
        strSQL += "  AND HDENP   = " & intHDenp

        FncHAIBN_Kousin_UpDate = FncSQL_write_Exec(strSQL)

        Return FncHAIBN_Kousin_UpDate

    End Function

    Private Sub Sub配分表_登録_Main()

        ' Rewrites the HAIBN_M2 rows of every gdtbMain row in one transaction and commits on
        ' success. No rollback is called here, because FncHAIBN_UpDate_main returns False only
        ' after FncSQL_write_Exec has rolled back. The screen is reset in both cases, so edits are
        ' lost when saving fails.
        Dim blnReturn As Boolean = True

        mtrnOracle = mcnnMate.BeginTransaction

        '配分表の過去データを削除してから新しいデータを挿入する
        blnReturn = FncHAIBN_UpDate_main()

        If blnReturn = True Then
            mtrnOracle.Commit()
        Else
            MsgBox("配分表の登録はできませんでした。")
        End If

        Call Sub初期設定()
    End Sub


    Private Function FncHAIBN_UpDate_main() As Boolean

        ' Starts True and turns False at the first failed row; with no rows it stays True.
        FncHAIBN_UpDate_main = True

        For intI As Integer = 0 To gdtbMain.Rows.Count - 1
            Dim rowM As DataRow = gdtbMain.Rows(intI)

            ' Each row is deleted and then re-inserted. A failure has rolled the transaction back,
            ' so the loop stops there.
            If FncHAIBN_Delete_Syori(rowM) = True Then
                If FncHAIBN_Insert_Syori(rowM) = True Then
                Else
                    FncHAIBN_UpDate_main = False
                    Exit For
                End If
            Else
                FncHAIBN_UpDate_main = False
                Exit For
            End If
        Next


    End Function

    Private Function FncHAIBN_Delete_Syori(ByVal Row As DataRow) As Boolean

        ' Deletes every HAIBN_M2 row of the key, across all stores and including rows already
        ' flagged KOSIN 1, so the inserts that follow replace them completely.
        FncHAIBN_Delete_Syori = True

        Dim strSQL As String = ""

        Dim intMaker As Integer = Row("MAKER")
        Dim strHinban As String = Row("HINBAN")
        Dim strColor As String = Row("COLOR")
        Dim strSSize As String = Row("SSIZE")
        Dim intHDenp As Integer = Row("HDENP")
        '更新データー作成
        strSQL = ""

        strSQL += " DELETE FROM HAIBN_M2 "
        strSQL += "  WHERE "
        strSQL += "      KAISYA  = " & gintIni会社
        strSQL += "  AND MAKER   = " & intMaker
        strSQL += "  AND HINBAN  ='" & Replace(strHinban, "'", "''") & "'"
        If String.IsNullOrEmpty(strColor) Then
            strSQL += "  AND COLOR   is null"
        Else
            strSQL += "  AND COLOR   ='" & Replace(strColor, "'", "''") & "'"
        End If
        If String.IsNullOrEmpty(strSSize) Then
            strSQL += "  AND SSIZE   is null"
        Else
            strSQL += "  AND SSIZE   ='" & Replace(strSSize, "'", "''") & "'"
        End If
        strSQL += "  AND HDENP   = " & intHDenp

        FncHAIBN_Delete_Syori = FncSQL_write_Exec(strSQL)

        Return FncHAIBN_Delete_Syori
    End Function

    Private Function FncHAIBN_Insert_Syori(ByVal Row As DataRow) As Boolean

        ' Inserts the main store's row first, with KOSU taken from DATA00, then one row per store
        ' with a positive quantity; stores with 0 get no row. Example: DATA00 5, DATA01 3 and
        ' DATA02 0 give two rows, the main store with 5 and store 1 with 3. The main store's row
        ' is written even when DATA00 is 0 or negative. Stops at the first failure.
        Dim blnReturn As Boolean = True

        Dim intData As Integer
        Dim drTenpo As DataRow

        Dim strTenpo As String
        Dim intTenpo, intKosu As Integer
        Dim strSQL As String = ""

        '更新データー作成
        strSQL = ""

        subHAIBN_Insert_SQL(strSQL, gintTenpo_Main, CInt(Row("DATA00")), Row)

        If FncSQL_write_Exec(strSQL) = True Then

            '配分店舗　ループ
            For intData = 1 To gintTenpo_Max

                drTenpo = gdtbTenpo.Rows(intData)
                strTenpo = "DATA" + Format(intData, "00")
                '発注数量を取得
                intKosu = CInt(Row(strTenpo))
                If intKosu > 0 Then
                    intTenpo = FncTENPO_CD_Get(intData)
                    subHAIBN_Insert_SQL(strSQL, intTenpo, intKosu, Row)
                    If FncSQL_write_Exec(strSQL) = True Then
                    Else
                        blnReturn = False
                        Exit For
                    End If
                End If
            Next
        Else
            blnReturn = False
        End If

        Return blnReturn

    End Function

    Private Sub subHAIBN_Insert_SQL(ByRef strSQL As String, ByVal intTenpo As Integer, ByVal intkosu As Integer, ByVal Row As DataRow)

        ' Builds one INSERT and replaces strSQL's previous contents. New rows get KOSIN 0 and
        ' DELDATE 0, so the search finds them again, and SUMI is carried over, so a printed mark
        ' survives F12. SETDATE and KOSDATE are today and KOSTIME is the current time; KOSINDATE
        ' and HENDATE are 0.
        Dim intMaker As Integer = Row("MAKER")
        Dim strHinban As String = Row("HINBAN")
        Dim strColor As String = Row("COLOR")
        Dim strSSize As String = Row("SSIZE")
        Dim intHDenp As Integer = Row("HDENP")

        strSQL = ""

        strSQL += " INSERT into HAIBN_M2  ( "
        strSQL += "  KAISYA "
        strSQL += " ,MAKER  "
        strSQL += " ,HINBAN "
        strSQL += " ,COLOR  "
        strSQL += " ,SSIZE  "
        strSQL += " ,TENPO  "
        strSQL += " ,JAN    "
        strSQL += " ,COLONO "
        strSQL += " ,SIZENO "
        strSQL += " ,BUMON  "
        strSQL += " ,TANA   "
        strSQL += " ,UKIN   "
        strSQL += " ,HACYUSUU "
        strSQL += " ,SIIRESUU "
        strSQL += " ,KOSU "
        strSQL += " ,SUMI "
        strSQL += " ,KOSINDATE "
        strSQL += " ,KOSIN "
        strSQL += " ,SETDATE "
        strSQL += " ,HENDATE "
        strSQL += " ,DELDATE "
        strSQL += " ,KOSDATE "
        strSQL += " ,KOSTIME "
        strSQL += " ,TNMTNO  "
        strSQL += " ,PGMID   "
        strSQL += " ,HDENP   "
        strSQL += " ) VALUES ( "
        strSQL += "  " & gintIni会社
        strSQL += " ," & intMaker
        strSQL += " ,'" & Replace(strHinban, "'", "''") & "'"
        ' An empty colour or size is stored as NULL by Oracle, which is why the delete and the
        ' update compare with 'is null'.
        strSQL += " ,'" & Replace(strColor, "'", "''") & "'"
        strSQL += " ,'" & Replace(strSSize, "'", "''") & "'"
        strSQL += " ," & intTenpo
        strSQL += " ," & CLng(Row("JAN"))
        strSQL += " ," & CInt(Row("COLONO"))
        strSQL += " ," & CInt(Row("SIZENO"))
        strSQL += " ," & CInt(Row("BUMON"))
        strSQL += " ," & CInt(Row("TANA"))
        strSQL += " ," & CInt(Row("UKIN"))
        strSQL += " ," & CInt(Row("HACYUSUU"))
        strSQL += " ," & CInt(Row("SIIRESUU"))
        strSQL += " ," & intkosu
        strSQL += " ," & CInt(Row("SUMI"))
        strSQL += " ,0"
        strSQL += " ,0"
        strSQL += " ," & Format(Now, "yyyyMMdd")
        strSQL += " ,0"
        strSQL += " ,0"
        strSQL += " ," & Format(Now, "yyyyMMdd")
        strSQL += " ," & Format(Now, "HHmmss")
        strSQL += " ," & gintIni端末
        strSQL += " ,'" & gstrPGMID & "'"
        strSQL += " ," & intHDenp
        strSQL += " )"

    End Sub

#End Region

#Region " データーグリット 再編集"
    Private Sub subMainDataTable_Set()

        ' Defines gdtbMain: the five-column key, SUMIX, DATA00 for the main store, one DATAnn
        ' column per distributing store, then product fields and flags. Every column has a
        ' default, so rows created during the pivot start with zero quantities.
        gdtbMain.Clear()
        Dim intI As Integer
        ' The five key columns must stay in this order, because subdtbTable_To_gdtbMain builds its
        ' Find array as MAKER, HINBAN, COLOR, SSIZE, HDENP.
        Dim column() As DataColumn = New DataColumn(4) {}    '排他制御主キー
        column(0) = gdtbMain.Columns.Add("MAKER", GetType(Integer))
        column(1) = gdtbMain.Columns.Add("HINBAN", GetType(String))
        column(2) = gdtbMain.Columns.Add("COLOR", GetType(String))
        column(3) = gdtbMain.Columns.Add("SSIZE", GetType(String))
        column(4) = gdtbMain.Columns.Add("HDENP", GetType(Integer))

        gdtbMain.Columns("MAKER").DefaultValue = 0
        gdtbMain.Columns("HINBAN").DefaultValue = ""
        gdtbMain.Columns("COLOR").DefaultValue = ""
        gdtbMain.Columns("SSIZE").DefaultValue = ""
        gdtbMain.Columns("HDENP").DefaultValue = 0
        gdtbMain.PrimaryKey = column
        gdtbMain.Columns.Add("SUMIX", GetType(String))
        gdtbMain.Columns("SUMIX").DefaultValue = ""
        gdtbMain.Columns.Add("DATA00", GetType(Integer))
        gdtbMain.Columns("DATA00").DefaultValue = 0

        Dim strName As String
        Dim dr As DataRow

        For intI = 0 To gdtbTenpo.Rows.Count - 1
            dr = gdtbTenpo.Rows(intI)
            ' The main store is skipped because DATA00 is added above. The names come from the
            ' DATA numbers that SubdgvMain_Set assigned.
            If CInt(dr("HTENPO")) <> 9 Then
                strName = "DATA" + Format(dr("DATA"), "00")
                gdtbMain.Columns.Add(strName, GetType(Integer))
                gdtbMain.Columns(strName).DefaultValue = 0

            End If
        Next

        gdtbMain.Columns.Add("JAN", GetType(Long))
        gdtbMain.Columns("JAN").DefaultValue = 0
        gdtbMain.Columns.Add("COLONO", GetType(Integer))
        gdtbMain.Columns("COLONO").DefaultValue = 0
        gdtbMain.Columns.Add("SIZENO", GetType(Integer))
        gdtbMain.Columns("SIZENO").DefaultValue = 0
        gdtbMain.Columns.Add("BUMON", GetType(Integer))
        gdtbMain.Columns("BUMON").DefaultValue = 0
        gdtbMain.Columns.Add("TANA", GetType(Integer))
        gdtbMain.Columns("TANA").DefaultValue = 0
        gdtbMain.Columns.Add("UKIN", GetType(Integer))
        gdtbMain.Columns("UKIN").DefaultValue = 0
        gdtbMain.Columns.Add("HACYUSUU", GetType(Integer))
        gdtbMain.Columns("HACYUSUU").DefaultValue = 0
        gdtbMain.Columns.Add("SIIRESUU", GetType(Integer))
        gdtbMain.Columns("SIIRESUU").DefaultValue = 0
        gdtbMain.Columns.Add("SUMI", GetType(Integer))
        gdtbMain.Columns("SUMI").DefaultValue = 0
        gdtbMain.Columns.Add("SEQ", GetType(Integer))
        gdtbMain.Columns("SEQ").DefaultValue = 0
        gdtbMain.Columns.Add("SERR", GetType(Integer))
        gdtbMain.Columns("SERR").DefaultValue = 0
        gdtbMain.Columns.Add("MAKER_NM", GetType(String))
        gdtbMain.Columns("MAKER_NM").DefaultValue = ""
        gdtbMain.Columns.Add("BUMON_NM", GetType(String))
        gdtbMain.Columns("BUMON_NM").DefaultValue = ""

        ' IsTarget defaults to 1, so CreateDisplayDataTable prints and marks each row unless the
        ' value is changed to 0.
        gdtbMain.Columns.Add("IsTarget", GetType(Integer))
        gdtbMain.Columns("IsTarget").DefaultValue = 1
    End Sub

    Private Sub subTenpoDataTable_Set()

        ' Keyed on CD so that subTENPO_KOSU can find a store by code. DATA is not part of the
        ' store query; SubdgvMain_Set fills it.
        gdtbTenpo.Clear()
        Dim column() As DataColumn = New DataColumn(0) {}
        column(0) = gdtbTenpo.Columns.Add("CD", GetType(Integer))
        gdtbTenpo.Columns("CD").DefaultValue = 0
        gdtbTenpo.PrimaryKey = column
        gdtbTenpo.Columns.Add("HTENPO", GetType(Integer))
        gdtbTenpo.Columns("HTENPO").DefaultValue = 0
        gdtbTenpo.Columns.Add("DATA", GetType(Integer))
        gdtbTenpo.Columns("DATA").DefaultValue = 0
        gdtbTenpo.Columns.Add("NM", GetType(String)).DefaultValue = String.Empty
    End Sub

    Private Function fncDisplayDataTable_Set() As DataTable

        ' Shape of the print rows built by CreateDisplayDataTable: one row per store and item.
        ' KOSU is Decimal while the grid quantities are Integer.
        Dim dtbDisplay As DataTable = New DataTable
        dtbDisplay.Columns.Add("TENPO", GetType(Integer)).DefaultValue = 0
        dtbDisplay.Columns.Add("MAKER", GetType(Integer)).DefaultValue = 0
        dtbDisplay.Columns.Add("HINBAN", GetType(String)).DefaultValue = String.Empty
        dtbDisplay.Columns.Add("COLOR", GetType(String)).DefaultValue = String.Empty
        dtbDisplay.Columns.Add("SSIZE", GetType(String)).DefaultValue = String.Empty
        dtbDisplay.Columns.Add("HDENP", GetType(Integer)).DefaultValue = 0
        dtbDisplay.Columns.Add("TENPO_NM", GetType(String)).DefaultValue = String.Empty
        dtbDisplay.Columns.Add("MAKER_NM", GetType(String)).DefaultValue = String.Empty
        dtbDisplay.Columns.Add("BUMON_NM", GetType(String)).DefaultValue = String.Empty
        dtbDisplay.Columns.Add("KOSU", GetType(Decimal)).DefaultValue = 0
        dtbDisplay.Columns.Add("BUMON", GetType(Integer)).DefaultValue = 0
        Return dtbDisplay
    End Function
#End Region

End Class
