' Stand-in for the suite's product class clsSYOHN: product check and read, the copy of a product
' from one store to another, the product send queue and the product change history.
Imports Oracle.DataAccess.Client

Namespace clsSYOHN

    Public Structure SYOHN
        Public mintKAISYA As Integer
        Public mintTENPO As Integer
        Public mlngCD As Long
        Public mintSIIRE As Integer
        Public mintMAKER As Integer
        Public mintSIRTAX As Integer
        Public mdecDKIN As Decimal
        Public mdecDKINS As Decimal
        Public mdecUKIN As Decimal
        Public mdecUKINS As Decimal
        Public mintKISETU As Integer
        Public mintHINBAN_N As Integer
        Public mintCOLOR_N As Integer
    End Structure

    Public Class mclsSYOHN
        Private Const C_COLUMNS As String = "NM, SIIRE, MAKER, BUMON, SIRTAX, DKIN, DKINS, UKIN, UKINS, KISETU, HINBAN_N, COLOR_N"

        Public mcnnMate As OracleConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
        Public mudtSYOHN(0) As SYOHN
        Public mintKaisya As Integer
        Public mintTenpo As Integer
        ''' <summary>The source store of sub店間コピー_SQL.</summary>
        Public mintTenpo_S As Integer
        Public mlngCd As Long
        Public mintSyohnTenpoLock As Integer
        Public mintSyohnPR_Mode As Integer

        Private Function Command(strSQL As String, intKaisya As Integer, intTenpo As Integer, lngCd As Long) As OracleCommand
            Dim cmd As New OracleCommand(strSQL, mcnnMate)
            cmd.Parameters.AddWithValue("@KAISYA", intKaisya)
            cmd.Parameters.AddWithValue("@TENPO", intTenpo)
            cmd.Parameters.AddWithValue("@CD", lngCd)
            Return cmd
        End Function

        ''' <summary>True when the product mlngCd is registered for company mintKaisya and store mintTenpo.</summary>
        Public Function fncSyohn_Check() As Boolean
            Using cmd As OracleCommand = Command("SELECT COUNT(*) FROM SYOHN WHERE KAISYA = @KAISYA AND TENPO = @TENPO AND CD = @CD", mintKaisya, mintTenpo, mlngCd)
                Return CInt(cmd.ExecuteScalar()) > 0
            End Using
        End Function

        Public Sub sub商品_Clear_All()
            mudtSYOHN(0) = New SYOHN
        End Sub

        ''' <summary>Reads the product of mudtSYOHN(0)'s company, store and code into its fields.</summary>
        Public Function fnc商品_get() As Boolean
            With mudtSYOHN(0)
                Using cmd As OracleCommand = Command("SELECT " & C_COLUMNS & " FROM SYOHN WHERE KAISYA = @KAISYA AND TENPO = @TENPO AND CD = @CD", .mintKAISYA, .mintTENPO, .mlngCD)
                    Using rdr As OracleDataReader = cmd.ExecuteReader()
                        If Not rdr.Read() Then Return False
                        .mintSIIRE = CInt(rdr("SIIRE"))
                        .mintMAKER = CInt(rdr("MAKER"))
                        .mintSIRTAX = CInt(rdr("SIRTAX"))
                        .mdecDKIN = CDec(rdr("DKIN"))
                        .mdecDKINS = CDec(rdr("DKINS"))
                        .mdecUKIN = CDec(rdr("UKIN"))
                        .mdecUKINS = CDec(rdr("UKINS"))
                        .mintKISETU = CInt(rdr("KISETU"))
                        .mintHINBAN_N = CInt(rdr("HINBAN_N"))
                        .mintCOLOR_N = CInt(rdr("COLOR_N"))
                        Return True
                    End Using
                End Using
            End With
        End Function

        ''' <summary>
        ''' A statement that copies product mlngCd of store mintTenpo_S to store mintTenpo. The caller runs
        ''' it as it is, so the values stand in its text.
        ''' </summary>
        Public Sub sub店間コピー_SQL(ByRef strSQL As String)
            strSQL = "INSERT INTO SYOHN (KAISYA, TENPO, CD, " & C_COLUMNS & ")" &
                     " SELECT KAISYA, " & CInt(mintTenpo) & ", CD, " & C_COLUMNS & " FROM SYOHN" &
                     " WHERE KAISYA = " & CInt(mintKaisya) & " AND TENPO = " & CInt(mintTenpo_S) & " AND CD = " & CLng(mlngCd)
        End Sub

        Private Function Write(strSQL As String, intKubn As Integer) As Boolean
            With mudtSYOHN(0)
                Try
                    Using cmd As OracleCommand = Command(strSQL, .mintKAISYA, .mintTENPO, .mlngCD)
                        cmd.Parameters.AddWithValue("@KUBN", intKubn)
                        cmd.Parameters.AddWithValue("@SETDATE", CInt(Format(Now, "yyyyMMdd")))
                        cmd.Parameters.AddWithValue("@SETTIME", CInt(Format(Now, "HHmmss")))
                        Return cmd.ExecuteNonQuery() > 0
                    End Using
                Catch ex As Exception
                    mobjcommDB.psbログ出力ERR("clsSYOHN", strSQL, ex)
                    Return False
                End Try
            End With
        End Function

        ''' <summary>Queues product mudtSYOHN(0) for sending to its store; True on success.</summary>
        Public Function Fnc送信商品ファイル処理(intKubn As Integer) As Boolean
            Return Write("INSERT INTO SYOHN_SEND (KAISYA, TENPO, CD, KUBN, SETDATE, SETTIME) VALUES (@KAISYA, @TENPO, @CD, @KUBN, @SETDATE, @SETTIME)", intKubn)
        End Function

        ''' <summary>Writes product mudtSYOHN(0), as it now stands, to the change history; True on success.</summary>
        Public Function Fnc商品変更履歴_処理(intKubn As Integer) As Boolean
            Return Write("INSERT INTO SYOHN_RIREKI (KAISYA, TENPO, CD, KUBN, DKIN, DKINS, UKIN, UKINS, SETDATE, SETTIME)" &
                         " SELECT KAISYA, TENPO, CD, @KUBN, DKIN, DKINS, UKIN, UKINS, @SETDATE, @SETTIME FROM SYOHN" &
                         " WHERE KAISYA = @KAISYA AND TENPO = @TENPO AND CD = @CD", intKubn)
        End Function
    End Class

End Namespace
