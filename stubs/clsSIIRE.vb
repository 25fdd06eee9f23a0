' Stand-in for the outside library clsSIIRE (the supplier master class), written from what
' H1208MT reads and writes. One row of the table siire holds a supplier's SIIRE and DEPSI columns.
Imports System.Reflection
Imports Npgsql

Namespace clsSIIRE
    Public Structure udtSIIRE
        Dim mintKAISYA As Integer
        Dim mintCD As Integer
        Dim mstrNM As String
        Dim mstrKANA As String
        Dim mstrDAIHY As String
        Dim mstrZIPCD As String
        Dim mstrADDR1 As String
        Dim mstrADDR2 As String
        Dim mstrTEL As String
        Dim mstrFAX As String
        Dim mstrMAIL As String
        Dim mintCHIKU As Integer
        Dim mdecBUBIK As Decimal
        Dim mintSOUGAKU As Integer
        Dim mintSIME1 As Integer
        Dim mintSIME2 As Integer
        Dim mintSIME3 As Integer
        Dim mintSIME4 As Integer
        Dim mintSIME5 As Integer
        Dim mintSIME6 As Integer
        Dim mintSAITO_TUKI As Integer
        Dim mintSAITO_HI As Integer
        Dim mintTAXKUBN As Integer
        Dim mintTAXCOMP As Integer
        Dim mstrFBANK As String
        Dim mintFBANKCD As Integer
        Dim mstrFSTEN As String
        Dim mintFSTENCD As Integer
        Dim mintKKUBN As Integer
        Dim mlngFKOZA As Long
        Dim mstrFNAME As String
        Dim mstrFNAMEKANA As String
        Dim mintTESU1 As Integer
        Dim mintTESU2 As Integer
        Dim mintHAKUBN As Integer
        Dim mintHAHOU As Integer
        Dim mintEOSTESU1 As Integer
        Dim mdecEOSTESU2 As Decimal
        Dim mintOHKBN As Integer
        Dim mintWAREK As Integer
        Dim mintJDOKUBN As Integer
        Dim mintCYCLE1 As Integer
        Dim mintCYCLE2 As Integer
        Dim mintCYCLE3 As Integer
        Dim mintCYCLE4 As Integer
        Dim mintCYCLE5 As Integer
        Dim mintCYCLE6 As Integer
        Dim mintCYCLE7 As Integer
        Dim mintNCYCLE1 As Integer
        Dim mintNCYCLE2 As Integer
        Dim mintNCYCLE3 As Integer
        Dim mintNCYCLE4 As Integer
        Dim mintNCYCLE5 As Integer
        Dim mintNCYCLE6 As Integer
        Dim mintNCYCLE7 As Integer
        Dim mintHYUDENLINE As Integer
        Dim mintCYOUAI As Integer
        Dim mintSITE1 As Integer
        Dim mintSITE2 As Integer
        Dim mintSITE3 As Integer
        Dim mintSITE4 As Integer
        Dim mintSITE5 As Integer
        Dim mintSITE6 As Integer
        Dim mintNDATES As Integer
        Dim mintNDATEE As Integer
        Dim mintExComp As Integer
        Dim mintEXHasu As Integer
        Dim mintPRNKEY As Integer
        Dim mintDKEI_COMP As Integer
        Dim mintUKEI_COMP As Integer
        Dim mstrMEMO1 As String
        Dim mstrMEMO2 As String
        Dim mdecRITU As Decimal
        Dim mintH_TAX As Integer
        Dim mintTNMTNO As Integer
        Dim mstrPGMID As String
    End Structure

    Public Class mclsSIIRE
        Public mcnnMate As NpgsqlConnection
        Public mobjcommDB As clsCommDB.mclsCommDB
        Public mudtSIIRE(0) As udtSIIRE
        Public mbln有効(90) As Boolean
        Public mintKAISYA As Integer
        Public mintCD As Integer
        Public mstrSIIRE_Name As String = ""
        Public mlngTANTO As Long

        ' Item number of the screen, column, member of udtSIIRE.
        Private Shared ReadOnly mstr項目() As String = {
            "3,nm,mstrNM", "4,kana,mstrKANA", "5,daihy,mstrDAIHY", "6,zipcd,mstrZIPCD",
            "7,addr1,mstrADDR1", "8,addr2,mstrADDR2", "9,tel,mstrTEL", "10,fax,mstrFAX",
            "11,mail,mstrMAIL", "12,chiku,mintCHIKU", "13,bubik,mdecBUBIK", "14,sougaku,mintSOUGAKU",
            "15,sime1,mintSIME1", "16,sime2,mintSIME2", "17,sime3,mintSIME3", "18,sime4,mintSIME4",
            "19,sime5,mintSIME5", "20,sime6,mintSIME6", "21,saito_tuki,mintSAITO_TUKI",
            "22,saito_hi,mintSAITO_HI", "23,taxkubn,mintTAXKUBN", "24,taxcomp,mintTAXCOMP",
            "25,fbank,mstrFBANK", "26,fbankcd,mintFBANKCD", "27,fsten,mstrFSTEN",
            "28,fstencd,mintFSTENCD", "29,kkubn,mintKKUBN", "30,fkoza,mlngFKOZA", "31,fname,mstrFNAME",
            "32,fnamekana,mstrFNAMEKANA", "33,tesu1,mintTESU1", "34,tesu2,mintTESU2",
            "35,hakubn,mintHAKUBN", "36,hahou,mintHAHOU", "37,eostesu1,mintEOSTESU1",
            "38,eostesu2,mdecEOSTESU2", "39,ohkbn,mintOHKBN", "40,warek,mintWAREK",
            "41,jdokubn,mintJDOKUBN", "42,cyc1,mintCYCLE1", "43,cyc2,mintCYCLE2", "44,cyc3,mintCYCLE3",
            "45,cyc4,mintCYCLE4", "46,cyc5,mintCYCLE5", "47,cyc6,mintCYCLE6", "48,cyc7,mintCYCLE7",
            "49,ncyc1,mintNCYCLE1", "50,ncyc2,mintNCYCLE2", "51,ncyc3,mintNCYCLE3",
            "52,ncyc4,mintNCYCLE4", "53,ncyc5,mintNCYCLE5", "54,ncyc6,mintNCYCLE6",
            "55,ncyc7,mintNCYCLE7", "56,hyudenline,mintHYUDENLINE", "57,cyouai,mintCYOUAI",
            "58,site1,mintSITE1", "59,site2,mintSITE2", "60,site3,mintSITE3", "61,site4,mintSITE4",
            "62,site5,mintSITE5", "63,site6,mintSITE6", "64,ndates,mintNDATES",
            "65,ndatee,mintNDATEE", "66,excomp,mintExComp", "67,exhasu,mintEXHasu",
            "83,prnkey,mintPRNKEY", "84,dkei_comp,mintDKEI_COMP", "85,ukei_comp,mintUKEI_COMP",
            "87,memo1,mstrMEMO1", "88,memo2,mstrMEMO2", "89,shohiritu,mdecRITU", "90,h_tax,mintH_TAX",
            "0,tnmtno,mintTNMTNO", "0,pgmid,mstrPGMID"}

        Private Shared Function fnc項目(ByVal strDef As String) As (Item As Integer, Column As String, Field As FieldInfo)
            Dim strAry() As String = strDef.Split(","c)
            Return (CInt(strAry(0)), strAry(1), GetType(udtSIIRE).GetField(strAry(2)))
        End Function

        ''' <summary>The value of screen item intItem in mudtSIIRE(0), for the supplier output.</summary>
        Friend Function fnc項目値(ByVal intItem As Integer) As Object
            If intItem = 2 Then Return mudtSIIRE(0).mintCD
            For Each strDef In mstr項目
                Dim def = fnc項目(strDef)
                If def.Item = intItem Then Return def.Field.GetValue(mudtSIIRE(0))
            Next
            Return ""
        End Function

        Public Sub sub_Clear_All()
            mudtSIIRE(0) = New udtSIIRE
        End Sub

        ''' <summary>Reads supplier mudtSIIRE(0) (company, code) into mudtSIIRE(0); False when there is none.</summary>
        Public Function fnc仕入先_get() As Boolean
            Using cmd As New NpgsqlCommand("SELECT * FROM siire WHERE kaisya = @kaisya AND cd = @cd", mcnnMate)
                cmd.Parameters.AddWithValue("kaisya", mudtSIIRE(0).mintKAISYA)
                cmd.Parameters.AddWithValue("cd", mudtSIIRE(0).mintCD)
                Using rdr = cmd.ExecuteReader()
                    If Not rdr.Read() Then Return False
                    Dim objRec As ValueType = mudtSIIRE(0)  ' not Object: VB would copy the boxed record on each call
                    For Each strDef In mstr項目
                        Dim def = fnc項目(strDef)
                        Dim objValue As Object = rdr(def.Column)
                        If IsDBNull(objValue) Then
                            def.Field.SetValue(objRec, If(def.Field.FieldType Is GetType(String), Nothing, Activator.CreateInstance(def.Field.FieldType)))
                        Else
                            def.Field.SetValue(objRec, Convert.ChangeType(objValue, def.Field.FieldType))
                        End If
                    Next
                    mudtSIIRE(0) = CType(objRec, udtSIIRE)
                End Using
            End Using
            Return True
        End Function

        Public Function fnc仕入先_新規() As Boolean
            Dim strColumns As String = "kaisya, cd, tanto"
            Dim strValues As String = "@kaisya, @cd, @tanto"
            Using cmd As New NpgsqlCommand("", mcnnMate)
                For Each strDef In mstr項目
                    Dim def = fnc項目(strDef)
                    strColumns &= ", " & def.Column
                    strValues &= ", @" & def.Column
                    cmd.Parameters.AddWithValue(def.Column, If(def.Field.GetValue(mudtSIIRE(0)), DBNull.Value))
                Next
                cmd.CommandText = "INSERT INTO siire (" & strColumns & ") VALUES (" & strValues & ")"
                Return fnc実行(cmd) = 1
            End Using
        End Function

        ''' <summary>Updates the columns of the items whose mbln有効 flag is set.</summary>
        Public Function fnc仕入先_変更() As Boolean
            Dim strSet As String = "tanto = @tanto"
            Using cmd As New NpgsqlCommand("", mcnnMate)
                For Each strDef In mstr項目
                    Dim def = fnc項目(strDef)
                    If def.Item = 0 OrElse mbln有効(def.Item) Then
                        strSet &= ", " & def.Column & " = @" & def.Column
                        cmd.Parameters.AddWithValue(def.Column, If(def.Field.GetValue(mudtSIIRE(0)), DBNull.Value))
                    End If
                Next
                cmd.CommandText = "UPDATE siire SET " & strSet & " WHERE kaisya = @kaisya AND cd = @cd"
                Return fnc実行(cmd) = 1
            End Using
        End Function

        Public Function fnc仕入先_削除() As Boolean
            Using cmd As New NpgsqlCommand("DELETE FROM siire WHERE kaisya = @kaisya AND cd = @cd", mcnnMate)
                Return fnc実行(cmd) = 1
            End Using
        End Function

        ' Adds the key and staff of mudtSIIRE(0) and runs cmd; -1 when the database refuses it.
        Private Function fnc実行(ByVal cmd As NpgsqlCommand) As Integer
            cmd.Parameters.AddWithValue("kaisya", mudtSIIRE(0).mintKAISYA)
            cmd.Parameters.AddWithValue("cd", mudtSIIRE(0).mintCD)
            cmd.Parameters.AddWithValue("tanto", mlngTANTO)
            Try
                Return cmd.ExecuteNonQuery()
            Catch ex As PostgresException
                Return -1
            End Try
        End Function

        ''' <summary>Looks up supplier mintCD of company mintKAISYA into mstrSIIRE_Name.</summary>
        Public Function fncSIIRE_Check() As Boolean
            mstrSIIRE_Name = ""
            Using cmd As New NpgsqlCommand("SELECT coalesce(nm, '') FROM siire WHERE kaisya = @kaisya AND cd = @cd", mcnnMate)
                cmd.Parameters.AddWithValue("kaisya", mintKAISYA)
                cmd.Parameters.AddWithValue("cd", mintCD)
                Dim objName As Object = cmd.ExecuteScalar()
                If objName Is Nothing Then Return False
                mstrSIIRE_Name = CStr(objName)
            End Using
            Return True
        End Function

        ''' <summary>The 帳合先 is another supplier, so it is looked up the same way.</summary>
        Public Function fncSIIRE帳合_Check() As Boolean
            Return fncSIIRE_Check()
        End Function

        ''' <summary>The supplier's last purchase date as yyyymmdd, 0 when it has none.</summary>
        Public Function FncLast_Siire_Date(ByVal intSIIRE As Integer) As Integer
            Using cmd As New NpgsqlCommand("SELECT coalesce(max(sdate), 0) FROM siire_den WHERE kaisya = @kaisya AND siire = @siire", mcnnMate)
                cmd.Parameters.AddWithValue("kaisya", mintKAISYA)
                cmd.Parameters.AddWithValue("siire", intSIIRE)
                Return CInt(cmd.ExecuteScalar())
            End Using
        End Function
    End Class
End Namespace
