' Stand-ins for the outside libraries clsTANTO (staff master) and clsTENPO (store master),
' written from what H1208MT calls. clsTENPO is only handed the connection; nothing reads it.
Imports Npgsql

Namespace clsTANTO
    Public Class mclsTANTO
        Public mcnnMate As NpgsqlConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
        Public mintKAISYA As Integer
        Public mlngCD As Long
        Public mstrTANTO_Name As String = ""
        Public mintPassWord As Integer
        Public mintLevel As Integer

        ''' <summary>Reads staff member mlngCD of company mintKAISYA; False when there is none.</summary>
        Public Function fncTANTO_Check() As Boolean
            Using cmd As New NpgsqlCommand("SELECT coalesce(nm, ''), password, level FROM tanto WHERE kaisya = @kaisya AND cd = @cd", mcnnMate)
                cmd.Parameters.AddWithValue("kaisya", mintKAISYA)
                cmd.Parameters.AddWithValue("cd", mlngCD)
                Using rdr = cmd.ExecuteReader()
                    If Not rdr.Read() Then Return False
                    mstrTANTO_Name = rdr.GetString(0)
                    mintPassWord = rdr.GetInt32(1)
                    mintLevel = rdr.GetInt32(2)
                End Using
            End Using
            Return True
        End Function
    End Class
End Namespace

Namespace clsTENPO
    Public Class mclsTENPO
        Public mcnnMate As NpgsqlConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
    End Class
End Namespace
