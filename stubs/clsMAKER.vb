' Stand-ins for the outside libraries clsMAKER (maker master) and clsZIPMF (postal-code master),
' written from what H1208MT reads and writes.
Imports Npgsql

Namespace clsMAKER
    Public Structure udtMAKER
        Dim mintKAISYA As Integer
        Dim mintCD As Integer
        Dim mstrNM As String
        Dim mstrKANA As String
        Dim mintTNMTNO As Integer
        Dim mstrPGMID As String
    End Structure

    Public Class mclsMAKER
        Public mcnnMate As NpgsqlConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
        Public mudtMAKER(0) As udtMAKER
        Public mbln有効(90) As Boolean
        Public mintKaisya As Integer
        Public mintCd As Integer

        Public Sub subメーカ_Clear_All()
            mudtMAKER(0) = New udtMAKER
        End Sub

        ''' <summary>Whether maker mintCd of company mintKaisya exists.</summary>
        Public Function fncMaker_Check() As Boolean
            Return fnc実行("SELECT count(*) FROM maker WHERE kaisya = @kaisya AND cd = @cd", mintKaisya, mintCd) > 0
        End Function

        Public Function fncメーカ_新規() As Boolean
            Return fnc実行("INSERT INTO maker (kaisya, cd, nm, kana, tnmtno, pgmid) VALUES (@kaisya, @cd, @nm, @kana, @tnmtno, @pgmid)") = 1
        End Function

        Public Function fncメーカ_変更() As Boolean
            Return fnc実行("UPDATE maker SET nm = @nm, kana = @kana, tnmtno = @tnmtno, pgmid = @pgmid WHERE kaisya = @kaisya AND cd = @cd") = 1
        End Function

        ''' <summary>A missing row is no failure: new entry deletes before it inserts.</summary>
        Public Function fncメーカ_削除() As Boolean
            Return fnc実行("DELETE FROM maker WHERE kaisya = @kaisya AND cd = @cd") >= 0
        End Function

        ' Runs strSQL on mudtMAKER(0), or on the key given; -1 when the database refuses it.
        Private Function fnc実行(ByVal strSQL As String, Optional ByVal intKaisya As Integer = -1, Optional ByVal intCd As Integer = -1) As Integer
            With mudtMAKER(0)
                Using cmd As New NpgsqlCommand(strSQL, mcnnMate)
                    cmd.Parameters.AddWithValue("kaisya", If(intKaisya < 0, .mintKAISYA, intKaisya))
                    cmd.Parameters.AddWithValue("cd", If(intCd < 0, .mintCD, intCd))
                    cmd.Parameters.AddWithValue("nm", If(CObj(.mstrNM), DBNull.Value))
                    cmd.Parameters.AddWithValue("kana", If(CObj(.mstrKANA), DBNull.Value))
                    cmd.Parameters.AddWithValue("tnmtno", .mintTNMTNO)
                    cmd.Parameters.AddWithValue("pgmid", If(CObj(.mstrPGMID), DBNull.Value))
                    Try
                        If strSQL.StartsWith("SELECT") Then Return CInt(cmd.ExecuteScalar())
                        Return cmd.ExecuteNonQuery()
                    Catch ex As PostgresException
                        Return -1
                    End Try
                End Using
            End With
        End Function
    End Class
End Namespace

Namespace clsZIPMF
    Public Structure udtZIPMF
        Dim mintCD As Integer
        Dim mstrNM1 As String
        Dim mstrNM2 As String
    End Structure

    Public Class mclsZIPMF
        Public mcnnMate As NpgsqlConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
        Public mudtZIPMF(0) As udtZIPMF

        ''' <summary>Reads postal code mudtZIPMF(0).mintCD into its two lines; False when there is none.</summary>
        Public Function fnc郵便番号_get() As Boolean
            Using cmd As New NpgsqlCommand("SELECT coalesce(nm1, ''), coalesce(nm2, '') FROM zipmf WHERE cd = @cd", mcnnMate)
                cmd.Parameters.AddWithValue("cd", mudtZIPMF(0).mintCD)
                Using rdr = cmd.ExecuteReader()
                    If Not rdr.Read() Then Return False
                    mudtZIPMF(0).mstrNM1 = rdr.GetString(0)
                    mudtZIPMF(0).mstrNM2 = rdr.GetString(1)
                End Using
            End Using
            Return True
        End Function
    End Class
End Namespace
