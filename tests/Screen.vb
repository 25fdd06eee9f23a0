' Test helper: resets the database from the shipped schema, makes the module's shared objects anew
' (as a new process of the program has them), opens the program's main form on the test's thread
' and drives it as a user would: keys, typing, focus moves, and answers to the dialogs it opens.
Imports System.IO
Imports System.Reflection
Imports Npgsql

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Class Screen
    Implements IDisposable

    Public Shared ReadOnly Dir As String = Path.GetDirectoryName(GetType(Screen).Assembly.Location)
    ' Where the program looks for its INI folder: beside the process's executable, which under
    ' the test host is not this folder.
    Public Shared ReadOnly AppDir As String = Application.StartupPath
    Public ReadOnly Form As mFrmH1208MT
    ''' <summary>The text of every message box that showed, in order.</summary>
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly mAnswers As New Queue(Of (Form As String, Action As Action(Of Form)))
    Private WithEvents mTimer As New Timer With {.Interval = 50}

    ''' <summary>Resets the database and the settings, runs strSQL and subBefore, then opens the main form.</summary>
    Public Sub New(Optional ByVal strSQL As String = "", Optional ByVal subBefore As Action = Nothing)
        Directory.CreateDirectory(Path.Combine(AppDir, "INI"))
        File.Copy(Path.Combine(Dir, "INI", "初期設定.xml"), Path.Combine(AppDir, "INI", "初期設定.xml"), True)
        Sql(File.ReadAllText(Path.Combine(Dir, "db", "schema.sql")) & File.ReadAllText(Path.Combine(Dir, "db", "data.sql")) & strSQL)
        If subBefore IsNot Nothing Then subBefore()
        gobjCommDB = New clsCommDB.mclsCommDB
        gobjTenpo = New clsTENPO.mclsTENPO
        gobjTanto = New clsTANTO.mclsTANTO
        gobjSiire = New clsSIIRE.mclsSIIRE
        gobjZIPMF = New clsZIPMF.mclsZIPMF
        gobjSNAME = New clsSNAME.mclsSNAME
        gobjMAKER = New clsMAKER.mclsMAKER
        gFrmMs_Get = New frmMASTER_GET.mfrmMASTER_GET
        gdtbKKUBN = New DataTable
        NnsTextBox.NnsTextBox.NnsErrValueSh = False
        mTimer.Start()
        Form = New mFrmH1208MT
        Form.Show()
        Pump()
    End Sub

    Public Shared Function Sql(ByVal strSQL As String) As Object
        Using cnn As New NpgsqlConnection(Settings("Xmlオラクル"))
            cnn.Open()
            Using cmd As New NpgsqlCommand(strSQL, cnn)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>A setting as the program's settings file beside the tests holds it now.</summary>
    Public Shared Function Settings(ByVal strName As String) As String
        Return XDocument.Load(Path.Combine(AppDir, "INI", "初期設定.xml")).Root.Element(strName).Value
    End Function

    Public Shared Sub SetSetting(ByVal strName As String, ByVal strValue As String)
        Dim strFile As String = Path.Combine(AppDir, "INI", "初期設定.xml")
        Dim doc = XDocument.Load(strFile)
        doc.Root.Element(strName).Value = strValue
        doc.Save(strFile)
    End Sub

    Public Sub Pump(Optional ByVal intMs As Integer = 300)
        Dim dtmEnd As Date = Now.AddMilliseconds(intMs)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Now < dtmEnd
    End Sub

    Public Function Box(ByVal strName As String) As NnsTextBox.NnsTextBox
        Return CType(Form.Controls.Find(strName, True)(0), NnsTextBox.NnsTextBox)
    End Function

    Public Function Text(ByVal strName As String) As String
        Return Form.Controls.Find(strName, True)(0).Text
    End Function

    Public Function Active() As String
        Return If(Form.ActiveControl Is Nothing, "", Form.ActiveControl.Name)
    End Function

    Private Shared Sub Raise(ByVal ctl As Control, ByVal strMethod As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(strMethod, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(ctl, {e})
    End Sub

    Public Sub KeyDown(ByVal keyData As Keys)
        Raise(Form, "OnKeyDown", New KeyEventArgs(keyData))
        Pump()
    End Sub

    Public Sub KeyUp(ByVal keyData As Keys)
        Raise(Form, "OnKeyUp", New KeyEventArgs(keyData))
        Pump()
    End Sub

    ''' <summary>The enabled keys of the F-key panel, as "F1 終了|F3 中止|...".</summary>
    Public Function FKeys() As String
        Return String.Join("|", Form.Controls.Find("CntFP", True)(0).Controls.OfType(Of Button).Where(Function(b) b.Enabled).Select(Function(b) b.Text.Replace(vbCrLf, " ")))
    End Function

    ''' <summary>Presses and releases a key on the form, as the keyboard hands it on.</summary>
    Public Sub Key(ByVal keyData As Keys)
        Raise(Form, "OnKeyDown", New KeyEventArgs(keyData))
        Raise(Form, "OnKeyUp", New KeyEventArgs(keyData))
        Pump()
    End Sub

    ''' <summary>Focuses box strName and types strText into it, replacing what it held.</summary>
    Public Sub Type(ByVal strName As String, ByVal strText As String)
        Dim txt = Box(strName)
        If Not txt.Focused Then
            txt.Focus()
            Pump(100)
        End If
        txt.SelectAll()
        txt.SelectedText = ""
        For Each c As Char In strText
            Dim e As New KeyPressEventArgs(c)
            Raise(txt, "OnKeyPress", e)
            If Not e.Handled Then txt.SelectedText = c
        Next
        Pump(50)
    End Sub

    ''' <summary>Types into box strName (where strText is given) and presses Enter to move on.</summary>
    Public Sub Enter(ByVal strName As String, Optional ByVal strText As String = Nothing)
        If strText IsNot Nothing Then
            Type(strName, strText)
        ElseIf Not Box(strName).Focused Then
            Box(strName).Focus()
            Pump(100)
        End If
        Raise(Box(strName), "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Pump()
    End Sub

    ''' <summary>Answers the next dialog that opens (of class strForm, where given) with action.</summary>
    Public Sub Answer(ByVal action As Action(Of Form), Optional ByVal strForm As String = "")
        mAnswers.Enqueue((strForm, action))
    End Sub

    ''' <summary>An answer that closes the dialog as its button of result does.</summary>
    Public Shared Function Click(ByVal result As DialogResult) As Action(Of Form)
        Return Sub(f) f.DialogResult = result
    End Function

    ''' <summary>An answer that picks the row of strCode in a search dialog's list and presses Enter.</summary>
    Public Shared Function Choose(ByVal strCode As String) As Action(Of Form)
        Return Sub(f)
                   Dim lvw = CType(f.Controls.Find("lvwList", True)(0), ListView)
                   lvw.Items.Cast(Of ListViewItem).First(Function(i) i.Text = strCode).Selected = True
                   Raise(f, "OnKeyDown", New KeyEventArgs(Keys.Enter))
               End Sub
    End Function

    ''' <summary>An answer that types strText into the box strName of the dialog and presses OK.</summary>
    Public Shared Function TypeOK(ByVal strName As String, ByVal strText As String) As Action(Of Form)
        Return Sub(f)
                   f.Controls.Find(strName, True)(0).Text = strText
                   f.DialogResult = DialogResult.OK
               End Sub
    End Function

    ''' <summary>An answer that presses key on the dialog.</summary>
    Public Shared Function Press(ByVal key As Keys) As Action(Of Form)
        Return Sub(f) Raise(f, "OnKeyDown", New KeyEventArgs(key))
    End Function

    ''' <summary>An answer that presses Esc on the dialog.</summary>
    Public Shared ReadOnly Escape As Action(Of Form) = Sub(f) Raise(f, "OnKeyDown", New KeyEventArgs(Keys.Escape))

    ' Each dialog is answered once while it shows; the answer runs after the tick, so that a
    ' dialog it opens in turn is answered by a later tick.
    Private ReadOnly mAnswered As New HashSet(Of Form)

    Private Sub mTimer_Tick(sender As Object, e As EventArgs) Handles mTimer.Tick
        mAnswered.RemoveWhere(Function(f) Not f.Visible)
        Dim frmDialog = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Visible AndAlso f.Modal)
        If frmDialog Is Nothing OrElse mAnswered.Contains(frmDialog) Then Exit Sub
        Dim blnMsgBox As Boolean = frmDialog.GetType().Name = "MessageBoxForm"
        Dim blnFits As Boolean = mAnswers.Count > 0 AndAlso (mAnswers.Peek().Form = "" OrElse mAnswers.Peek().Form = frmDialog.GetType().Name)
        ' A dialog that the next answer is not for waits while it may open that one in turn.
        If Not blnFits AndAlso Not blnMsgBox AndAlso mAnswers.Count > 0 Then Exit Sub
        mAnswered.Add(frmDialog)
        If blnMsgBox Then Messages.Add(CStr(frmDialog.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(frmDialog)))
        Dim action As Action(Of Form)
        If blnFits Then
            action = mAnswers.Dequeue().Action
        ElseIf blnMsgBox Then
            action = Click(DialogResult.OK)
        Else
            action = Sub(f)
                         Messages.Add("unanswered " & f.Text)
                         f.Close()
                     End Sub
        End If
        frmDialog.BeginInvoke(New MethodInvoker(Sub()
                                                    Try
                                                        action(frmDialog)
                                                    Catch ex As Exception
                                                        Messages.Add("answer failed: " & ex.Message)
                                                        frmDialog.Close()
                                                    End Try
                                                End Sub))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each frm In Application.OpenForms.Cast(Of Form).Reverse().ToList()
            frm.Close()
        Next
        Pump(100)
        mTimer.Dispose()
    End Sub
End Class
