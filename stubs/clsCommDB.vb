' Stand-in for the suite's common library clsCommDB: start settings, database connection, system date,
' sequence numbers, messages and the log file.
Imports System.IO
Imports System.Xml.Serialization
Imports Oracle.DataAccess.Client

Namespace clsCommDB

    ''' <summary>The start settings, read from INI\初期設定.xml under mstrPATH.</summary>
    Public Class XmlInit
        Public Xml会社 As Integer
        Public Xml店舗 As Integer
        Public Xml名称 As String
        Public Xml端末 As Integer
        Public Xml端末名称 As String
        Public Xml担当者 As String
        Public Xml複数起動 As Integer
        Public Xmlオラクル As String
        Public XmlCSV_READ_PATH As String
        Public XmlCSV_READ_PATHLast As String
        Public XmlCSV_READ_Last As Integer
        Public XmlCSV_WRITE_PATH As String
        Public XmlCSV_WRITE_PATHLast As String
        Public XmlCSV_WRITE_Last As Integer
        Public XmlEXCEL_PATH As String
        Public XmlPDF_PATH As String
        Public XmlLOG_PATH As String
        Public XmlLOG As String
        Public Xml端末Level As Integer
        Public Xml担当Level As String
        Public XmlメンテMode As Integer
        Public Xml実行チェック As Boolean
        Public XmlSuperPassWord As Integer
        Public XmlPrintNo As Integer
        Public Xml検索 As Integer
        Public Xml処理店舗 As Integer
        Public Xmlプリンター As String
        Public Xml週開始曜日 As Integer
        Public XmlTotalPage As Integer
        Public Xml画面解像度 As Integer
    End Class

    Public Class mclsCommDB
        Public Const C_INI_FILE As String = "INI\初期設定.xml"

        Public mstrPATH As String
        Public mstrSYSTEM_DIR As String
        ''' <summary>1 = live system, looking in mstrSYSTEM_DIR first; other values = training.</summary>
        Public gintSYS_TYPE As Integer
        Public Xml初期設定 As New XmlInit
        Public mcnnMate As OracleConnection
        Public mintSYSDATE As Integer
        Public mintSYSDATE_Time As Integer
        Public mintIdotzSEQ_999 As Integer
        Public mintPrintSEQ_999 As Integer
        Public mstrMsg_1 As String

        Private ReadOnly mSerializer As New XmlSerializer(GetType(XmlInit))

        Private Function FullPath(strPath As String) As String
            Return Path.Combine(mstrPATH, strPath.Replace("\"c, Path.DirectorySeparatorChar))
        End Function

        ''' <summary>Reads the start settings; False when the file is missing or unreadable.</summary>
        Public Function pfc共通開始(objOwner As Object) As Boolean
            Try
                Using sr As New StreamReader(FullPath(C_INI_FILE))
                    Xml初期設定 = CType(mSerializer.Deserialize(sr), XmlInit)
                End Using
            Catch ex As Exception
                ' After a failure, Xml初期設定 keeps its earlier value, and mstrSYSTEM_DIR and
                ' gintSYS_TYPE are left unset.
                Return False
            End Try
            ' The stub sets the system directory to the program path and the system type to 1
            ' whatever the settings file holds, and it never reads objOwner.
            mstrSYSTEM_DIR = mstrPATH
            gintSYS_TYPE = 1
            Return True
        End Function

        ''' <summary>Opens mcnnMate with the connection named in Xmlオラクル.</summary>
        Public Function pfcDBOpen() As Boolean
            Try
                mcnnMate = New OracleConnection With {.ConnectionString = Xml初期設定.Xmlオラクル}
                mcnnMate.Open()
                Return True
            Catch ex As Exception
                psbログ出力ERR("clsCommDB", "pfcDBOpen", ex)
                Return False
            End Try
        End Function

        Private Function Scalar(strSQL As String) As Object
            Using cmd As New OracleCommand(strSQL, mcnnMate)
                Return cmd.ExecuteScalar()
            End Using
        End Function

        ''' <summary>The database's date (yyyyMMdd) and time (HHmmss).</summary>
        Public Sub pfcGetSysdate()
            Dim strNow As String = CStr(Scalar("SELECT DATE_FORMAT(NOW(), '%Y%m%d%H%i%s')"))
            mintSYSDATE = CInt(strNow.Substring(0, 8))
            mintSYSDATE_Time = CInt(strNow.Substring(8))
        End Sub

        ''' <summary>The next transfer slip number.</summary>
        Public Sub pfcGetIdotzSEQ_999()
            mintIdotzSEQ_999 = CInt(Scalar("SELECT NEXTVAL(IDOTZ_SEQ)"))
        End Sub

        ''' <summary>The next document number of a printed list.</summary>
        Public Sub pfcGetRrinrSEQ_999()
            mintPrintSEQ_999 = CInt(Scalar("SELECT NEXTVAL(PRINT_SEQ)"))
        End Sub

        ''' <summary>Reads message (intMain, intSub) into mstrMsg_1; True when it exists.</summary>
        Public Function FncGET_MSG(intMain As Integer, intSub As Integer) As Boolean
            Using cmd As New OracleCommand("SELECT MSG1 FROM MSG WHERE MAIN = @MAIN AND SUB = @SUB", mcnnMate)
                cmd.Parameters.AddWithValue("@MAIN", intMain)
                cmd.Parameters.AddWithValue("@SUB", intSub)
                Dim objMsg As Object = cmd.ExecuteScalar()
                If objMsg Is Nothing OrElse IsDBNull(objMsg) Then Return False
                mstrMsg_1 = CStr(objMsg)
                Return True
            End Using
        End Function

        ''' <summary>Appends a line to the day's log file in XmlLOG_PATH.</summary>
        Public Sub psbログ出力(strMsg As String)
            Dim strDir As String = FullPath(Xml初期設定.XmlLOG_PATH)
            Directory.CreateDirectory(strDir)
            File.AppendAllText(Path.Combine(strDir, Format(Now, "yyyyMMdd") & ".log"),
                               Format(Now, "yyyy/MM/dd HH:mm:ss") & "," & Xml初期設定.Xml端末 & "," & Xml初期設定.Xml担当者 & "," & strMsg & Environment.NewLine)
        End Sub

        Public Sub psbログ出力ERR(strPGMID As String, strSQL As String, ex As Exception)
            psbログ出力("ERR," & strPGMID & "," & strSQL & If(ex Is Nothing, "", "," & ex.Message))
        End Sub

        ''' <summary>Writes the start settings back.</summary>
        Public Sub psb共通終了()
            Using sw As New StreamWriter(FullPath(C_INI_FILE), False)
                mSerializer.Serialize(sw, Xml初期設定)
            End Using
        End Sub
    End Class

End Namespace
