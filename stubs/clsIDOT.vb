' Stand-in for the suite's stock transfer class clsIDOT: writes a transfer slip (header IDOTZ_H and
' lines IDOTZ_M) on mcnnMate, inside the caller's open transaction.
Imports Oracle.DataAccess.Client

Namespace clsIDOT

    Public Structure IDOTZ_KEY
        Public intKAISYA As Integer
        Public intS_DATE As Integer
        Public intTENPO As Integer
        Public intKUBN As Integer
        Public intSEQ As Integer
        Public intATEN As Integer
        Public intDDATE As Integer
        Public intDENP As Integer
    End Structure

    Public Structure IDOTZ_M
        Public intGYO As Integer
        Public intSIIRE As Integer
        Public intMAKER As Integer
        Public intBUMON As Integer
        Public intABUMON As Integer
        Public lngJAN As Long
        Public intTAXKUBN As Integer
        Public decKOSU As Decimal
        Public decDKIN As Decimal
        Public decDKINS As Decimal
        Public decUKIN As Decimal
        Public decUKINS As Decimal
        Public decDKEI As Decimal
        Public decDKEIS As Decimal
        Public decUKEI As Decimal
        Public decUKEIS As Decimal
        Public strHINBAN As String
        Public intCOLONO As Integer
        Public intSIZENO As Integer
        Public intKISETU As Integer
        Public strCOLONAME As String
        Public strSIZENAME As String
        Public intHINBAN_N As Integer
        Public intCOLOR_N As Integer
    End Structure

    Public Class ClsIDOT
        Public mcnnMate As OracleConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
        Public mudtKey As IDOTZ_KEY
        ''' <summary>The lines, 1 to mintM_udt_Max; the caller sizes the array.</summary>
        Public mudtM() As IDOTZ_M
        Public mintM_udt_Max As Integer
        Public mintLast_GYO As Integer
        Public mintTNMTNO As Integer
        Public mintKaisya As Integer
        Public mlngTANTO As Long
        Public mstrPGMID As String

        Private mdecGKOSU As Decimal
        Private mdecGDKEI As Decimal
        Private mdecGUKEI As Decimal

        ''' <summary>Totals the lines for the header; what the caller set stays as it is.</summary>
        Public Sub Sub初期設定()
            mdecGKOSU = 0
            mdecGDKEI = 0
            mdecGUKEI = 0
            ' Lines are read from index 1 up to mintM_udt_Max, so mudtM(0) is never totalled, and
            ' a maximum of 0 leaves all three totals at zero.
            For intI As Integer = 1 To mintM_udt_Max
                mdecGKOSU += mudtM(intI).decKOSU
                mdecGDKEI += mudtM(intI).decDKEI
                mdecGUKEI += mudtM(intI).decUKEI
            Next
        End Sub

        Private Function Command(strSQL As String) As OracleCommand
            Dim cmd As New OracleCommand(strSQL, mcnnMate)
            With mudtKey
                cmd.Parameters.AddWithValue("@KAISYA", .intKAISYA)
                cmd.Parameters.AddWithValue("@S_DATE", .intS_DATE)
                cmd.Parameters.AddWithValue("@TENPO", .intTENPO)
                cmd.Parameters.AddWithValue("@KUBN", .intKUBN)
                cmd.Parameters.AddWithValue("@SEQ", .intSEQ)
            End With
            Return cmd
        End Function

        ''' <summary>
        ''' Writes the slip's header and its lines; True on success. blnTran is False where H8202MT calls
        ''' it: the writes belong to the transaction that the caller opened on mcnnMate.
        ''' </summary>
        Public Function FncIdotz_Insert_Syori(blnTran As Boolean) As Boolean
            ' The stub never reads blnTran and never begins, commits or rolls back a transaction.
            ' After a failure part-way through, the header and any lines already written stay in
            ' the caller's transaction until the caller rolls it back.
            Try
                Using cmd As OracleCommand = Command("INSERT INTO IDOTZ_H (KAISYA, S_DATE, TENPO, KUBN, SEQ, ATEN, DDATE, DENP, GKOSU, GDKEI, GUKEI, TNMTNO, TANTO, PGMID)" &
                                                     " VALUES (@KAISYA, @S_DATE, @TENPO, @KUBN, @SEQ, @ATEN, @DDATE, @DENP, @GKOSU, @GDKEI, @GUKEI, @TNMTNO, @TANTO, @PGMID)")
                    cmd.Parameters.AddWithValue("@ATEN", mudtKey.intATEN)
                    cmd.Parameters.AddWithValue("@DDATE", mudtKey.intDDATE)
                    cmd.Parameters.AddWithValue("@DENP", mudtKey.intDENP)
                    ' The header totals are the ones the last Sub初期設定 computed. Without that call
                    ' they are zero, and if the lines change after it they no longer match the
                    ' lines written below.
                    cmd.Parameters.AddWithValue("@GKOSU", mdecGKOSU)
                    cmd.Parameters.AddWithValue("@GDKEI", mdecGDKEI)
                    cmd.Parameters.AddWithValue("@GUKEI", mdecGUKEI)
                    cmd.Parameters.AddWithValue("@TNMTNO", mintTNMTNO)
                    cmd.Parameters.AddWithValue("@TANTO", mlngTANTO)
                    cmd.Parameters.AddWithValue("@PGMID", mstrPGMID)
                    cmd.ExecuteNonQuery()
                End Using
                For intI As Integer = 1 To mintM_udt_Max
                    With mudtM(intI)
                        Using cmd As OracleCommand = Command("INSERT INTO IDOTZ_M (KAISYA, S_DATE, TENPO, KUBN, SEQ, GYO, SIIRE, MAKER, BUMON, ABUMON, JAN, TAXKUBN," &
                                                             " KOSU, DKIN, DKINS, UKIN, UKINS, DKEI, DKEIS, UKEI, UKEIS, HINBAN, COLONO, SIZENO, KISETU, COLONAME, SIZENAME, HINBAN_N, COLOR_N)" &
                                                             " VALUES (@KAISYA, @S_DATE, @TENPO, @KUBN, @SEQ, @GYO, @SIIRE, @MAKER, @BUMON, @ABUMON, @JAN, @TAXKUBN," &
                                                             " @KOSU, @DKIN, @DKINS, @UKIN, @UKINS, @DKEI, @DKEIS, @UKEI, @UKEIS, @HINBAN, @COLONO, @SIZENO, @KISETU, @COLONAME, @SIZENAME, @HINBAN_N, @COLOR_N)")
                            Dim p As MySqlConnector.MySqlParameterCollection = cmd.Parameters
                            p.AddWithValue("@GYO", .intGYO)
                            p.AddWithValue("@SIIRE", .intSIIRE)
                            p.AddWithValue("@MAKER", .intMAKER)
                            p.AddWithValue("@BUMON", .intBUMON)
                            p.AddWithValue("@ABUMON", .intABUMON)
                            p.AddWithValue("@JAN", .lngJAN)
                            p.AddWithValue("@TAXKUBN", .intTAXKUBN)
                            p.AddWithValue("@KOSU", .decKOSU)
                            p.AddWithValue("@DKIN", .decDKIN)
                            p.AddWithValue("@DKINS", .decDKINS)
                            p.AddWithValue("@UKIN", .decUKIN)
                            p.AddWithValue("@UKINS", .decUKINS)
                            p.AddWithValue("@DKEI", .decDKEI)
                            p.AddWithValue("@DKEIS", .decDKEIS)
                            p.AddWithValue("@UKEI", .decUKEI)
                            p.AddWithValue("@UKEIS", .decUKEIS)
                            p.AddWithValue("@HINBAN", .strHINBAN)
                            p.AddWithValue("@COLONO", .intCOLONO)
                            p.AddWithValue("@SIZENO", .intSIZENO)
                            p.AddWithValue("@KISETU", .intKISETU)
                            p.AddWithValue("@COLONAME", .strCOLONAME)
                            p.AddWithValue("@SIZENAME", .strSIZENAME)
                            p.AddWithValue("@HINBAN_N", .intHINBAN_N)
                            p.AddWithValue("@COLOR_N", .intCOLOR_N)
                            cmd.ExecuteNonQuery()
                        End Using
                    End With
                Next
                Return True
            Catch ex As Exception
                mobjcommDB.psbログ出力ERR(mstrPGMID, "FncIdotz_Insert_Syori", ex)
                Return False
            End Try
        End Function
    End Class

End Namespace
