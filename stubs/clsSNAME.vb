' Stand-in for the outside library clsSNAME (the その他名 master of options and code names),
' written from what H1208MT calls.
Imports System.Data
Imports Npgsql

Namespace clsSNAME
    Public Structure udtSNAME
        Dim mintKAISYA As Integer
        Dim mintMAIN As Integer
        Dim mlngSUB As Long
        Dim mdecVALUE1 As Decimal
        Dim mdecVALUE2 As Decimal
    End Structure

    Public Class mclsSNAME
        Public mcnnMate As NpgsqlConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
        Public mudtSNAME(0) As udtSNAME
        Public mintKaisya As Integer
        Public mintMain As Integer

        Public Sub subその他名_Clear_All()
            ReDim mudtSNAME(0)
        End Sub

        ''' <summary>Reads the row of mudtSNAME(0)'s company, main and sub; False when there is none.</summary>
        Public Function fncその他名_get() As Boolean
            Using cmd As New NpgsqlCommand("SELECT value1, value2 FROM sname WHERE kaisya = @kaisya AND main = @main AND sub = @sub", mcnnMate)
                cmd.Parameters.AddWithValue("kaisya", mudtSNAME(0).mintKAISYA)
                cmd.Parameters.AddWithValue("main", mudtSNAME(0).mintMAIN)
                cmd.Parameters.AddWithValue("sub", mudtSNAME(0).mlngSUB)
                Using rdr = cmd.ExecuteReader()
                    If Not rdr.Read() Then Return False
                    mudtSNAME(0).mdecVALUE1 = rdr.GetDecimal(0)
                    mudtSNAME(0).mdecVALUE2 = rdr.GetDecimal(1)
                End Using
            End Using
            Return True
        End Function

        ''' <summary>Adds every row of mintKaisya and mintMain to dtb as CD (the sub) and NM.</summary>
        Public Function fncSNAME_DataTable_Get_2(ByVal dtb As DataTable) As Boolean
            Using cmd As New NpgsqlCommand("SELECT sub::int, coalesce(nm, '') FROM sname WHERE kaisya = @kaisya AND main = @main ORDER BY sub", mcnnMate)
                cmd.Parameters.AddWithValue("kaisya", mintKaisya)
                cmd.Parameters.AddWithValue("main", mintMain)
                Using rdr = cmd.ExecuteReader()
                    While rdr.Read()
                        dtb.Rows.Add(rdr.GetInt32(0), rdr.GetString(1))
                    End While
                End Using
            End Using
            Return dtb.Rows.Count > 0
        End Function
    End Class
End Namespace
