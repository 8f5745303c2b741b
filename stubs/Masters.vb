' Stand-ins for the suite's master data classes clsSYSTM, clsSNAME, clsTENPO, clsTANTO and the
' master search form frmMASTER_GET: only the members H8202MT calls.
Imports Oracle.DataAccess.Client

Namespace clsSYSTM

    Public Structure SYSTM
        Public mintKAISYA As Integer
        Public mintHAJIME As Integer
        Public mintSIME As Integer
    End Structure

    Public Class mclsSYSTM
        Public mcnnMate As OracleConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
        Public mudtSYSTM(0) As SYSTM

        Public Sub subシステム_Clear_All()
            mudtSYSTM(0) = New SYSTM
        End Sub

        ''' <summary>Reads the fiscal start month and closing day of mudtSYSTM(0)'s company.</summary>
        Public Function fncシステム_get() As Boolean
            Using cmd As New OracleCommand("SELECT HAJIME, SIME FROM SYSTM WHERE KAISYA = @KAISYA", mcnnMate)
                cmd.Parameters.AddWithValue("@KAISYA", mudtSYSTM(0).mintKAISYA)
                Using rdr As OracleDataReader = cmd.ExecuteReader()
                    If Not rdr.Read() Then Return False
                    mudtSYSTM(0).mintHAJIME = CInt(rdr("HAJIME"))
                    mudtSYSTM(0).mintSIME = CInt(rdr("SIME"))
                    Return True
                End Using
            End Using
        End Function
    End Class

End Namespace

Namespace clsSNAME

    Public Structure SNAME
        Public mintKAISYA As Integer
        Public mintMAIN As Integer
        Public mlngSUB As Long
        Public mdecVALUE1 As Decimal
    End Structure

    Public Class mclsSNAME
        Public mcnnMate As OracleConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
        Public mudtSNAME(0) As SNAME

        ''' <summary>Reads VALUE1 of mudtSNAME(0)'s company, main and sub; True when the entry exists.</summary>
        Public Function fncその他名_get() As Boolean
            Using cmd As New OracleCommand("SELECT NVL(VALUE1, 0) FROM SNAME WHERE KAISYA = @KAISYA AND MAIN = @MAIN AND SUB = @SUB", mcnnMate)
                cmd.Parameters.AddWithValue("@KAISYA", mudtSNAME(0).mintKAISYA)
                cmd.Parameters.AddWithValue("@MAIN", mudtSNAME(0).mintMAIN)
                cmd.Parameters.AddWithValue("@SUB", mudtSNAME(0).mlngSUB)
                Dim objValue As Object = cmd.ExecuteScalar()
                If objValue Is Nothing Then Return False
                mudtSNAME(0).mdecVALUE1 = CDec(objValue)
                Return True
            End Using
        End Function
    End Class

End Namespace

Namespace clsTENPO
    Public Class mclsTENPO
        Public mcnnMate As OracleConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
    End Class
End Namespace

Namespace clsTANTO
    Public Class mclsTANTO
        Public mcnnMate As OracleConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
    End Class
End Namespace

Namespace frmMASTER_GET
    Public Class mfrmMASTER_GET
        Inherits Form
        Public mcnnMate As OracleConnection
    End Class
End Namespace
