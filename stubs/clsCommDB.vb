' Stand-in for the outside library clsCommDB (the maker's common start, settings and database
' class), written from what H1208MT calls. The settings are the file INI\初期設定.xml beside the
' program; the database is PostgreSQL through Npgsql, in place of the Oracle server.
Imports System.IO
Imports System.Xml.Serialization
Imports Npgsql

Namespace clsCommDB
    ''' <summary>The settings file, one element a setting.</summary>
    Public Class cls初期設定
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
        Public XmlSYS_TYPE As Integer
        Public XmlSYSTEM_DIR As String
    End Class

    Public Class mclsCommDB
        Public mstrPATH As String
        Public Xml初期設定 As New cls初期設定
        Public mcnnMate As NpgsqlConnection
        Public mintSYSDATE As Integer
        Public mintSYSDATE_Time As Integer
        Public mstrMsg_1 As String = ""
        Public mstrMsg_2 As String = ""
        Public gintSYS_TYPE As Integer
        Public mstrSYSTEM_DIR As String = ""

        Private ReadOnly mSerializer As New XmlSerializer(GetType(cls初期設定))

        Private Function fnc設定_File() As String
            Return Path.Combine(mstrPATH, "INI", "初期設定.xml")
        End Function

        ''' <summary>Reads the settings file; False when it is missing or unreadable.</summary>
        Public Function pfc共通開始(ByVal objArg As Object) As Boolean
            Try
                Using objReader As New StreamReader(fnc設定_File())
                    Xml初期設定 = CType(mSerializer.Deserialize(objReader), cls初期設定)
                End Using
            Catch ex As Exception
                Return False
            End Try
            gintSYS_TYPE = Xml初期設定.XmlSYS_TYPE
            mstrSYSTEM_DIR = Xml初期設定.XmlSYSTEM_DIR
            Return True
        End Function

        Public Function pfcDBOpen() As Boolean
            Try
                mcnnMate = New NpgsqlConnection(Xml初期設定.Xmlオラクル)
                mcnnMate.Open()
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        ''' <summary>The database server's date as yyyymmdd and time as hhmmss.</summary>
        Public Sub pfcGetSysdate()
            Using cmd As New NpgsqlCommand("SELECT to_char(now(), 'YYYYMMDD')::int, to_char(now(), 'HH24MISS')::int", mcnnMate)
                Using rdr = cmd.ExecuteReader()
                    rdr.Read()
                    mintSYSDATE = rdr.GetInt32(0)
                    mintSYSDATE_Time = rdr.GetInt32(1)
                End Using
            End Using
        End Sub

        ''' <summary>Reads message (a, b) into mstrMsg_1 and mstrMsg_2; False when there is none.</summary>
        Public Function FncGET_MSG(ByVal intNo1 As Integer, ByVal intNo2 As Integer) As Boolean
            mstrMsg_1 = ""
            mstrMsg_2 = ""
            Using cmd As New NpgsqlCommand("SELECT coalesce(msg1, ''), coalesce(msg2, '') FROM msg WHERE no1 = @no1 AND no2 = @no2", mcnnMate)
                cmd.Parameters.AddWithValue("no1", intNo1)
                cmd.Parameters.AddWithValue("no2", intNo2)
                Using rdr = cmd.ExecuteReader()
                    If Not rdr.Read() Then Return False
                    mstrMsg_1 = rdr.GetString(0)
                    mstrMsg_2 = rdr.GetString(1)
                End Using
            End Using
            Return True
        End Function

        ''' <summary>Writes the settings back to the file.</summary>
        Public Sub psb共通終了()
            Using objWriter As New StreamWriter(fnc設定_File(), False)
                mSerializer.Serialize(objWriter, Xml初期設定)
            End Using
        End Sub
    End Class
End Namespace
