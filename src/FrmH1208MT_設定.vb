' Sets up a password-protected settings screen. On first show it initialises the header and
' function-key panels, titles the header, and enables F1, F3 and F12 with their labels and
' colours. It then copies the panel's enabled flags into Fkey and asks for the super password,
' closing the form if the entry does not match. Physical F1–F12 presses go to the panel as numbers
' 1–12, and the panel's cntFkey_Down event is handled here by that number.
Imports H1208MT.ModH1208MT_Main
Imports cntHaedPanel86
Imports cntFkeyPanel86


Public Class FrmH1208MT_設定

    ''' <summary>
    ''' Indexes 1–24 mirror the panel's per-key enabled flags; index 0 is never filled by the copy
    ''' loop.
    ''' </summary>
    Dim Fkey(24) As Boolean
    ''' <summary>
    ''' Function-key numbers as the panel counts them, so 1 is F1, 3 is F3 and 12 is F12, matching
    ''' the mapping in KeyDown.
    ''' </summary>
    Const F終了 As Integer = 1
    Const F中止 As Integer = 3
    Const F実行 As Integer = 12


    Private Sub Frm_設定_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown

        Dim intCnt As Integer

        With CntHP

            CntHP.mcntHP_Init()
            CntFP.mcntFP_Init()

            'ヘッダーの初期情報設定
            .mcntHP_NAME(0) = "仕入マスター メンテナンス　設定"

            .mcntHP_Disp()

        End With

        With CntFP

            .mcntFPintF_FUNC(0) = True

            'ファンクションキー表示
            '終了
            .mcntFPintF_FUNC(F終了) = True
            .mcntFPstrL_NAME(F終了) = "F1"
            .mcntFPstrB_NAME(F終了) = "終了"
            .mcntFPcolBColor(F終了) = Color.LightCoral
            .mcntFPcolFColor(F終了) = Color.Black

            '中止
            .mcntFPintF_FUNC(F中止) = True
            .mcntFPstrL_NAME(F中止) = "F3"
            .mcntFPstrB_NAME(F中止) = "中止"
            .mcntFPcolBColor(F中止) = Color.LightPink
            .mcntFPcolFColor(F中止) = Color.Red
            '実行
            .mcntFPintF_FUNC(F実行) = True
            .mcntFPstrL_NAME(F実行) = "F12"
            .mcntFPstrB_NAME(F実行) = "実行"
            .mcntFPcolBColor(F実行) = Color.WhiteSmoke
            .mcntFPcolFColor(F実行) = Color.DarkGreen


            ' Snapshots all 24 enabled flags after the three keys above are switched on, so keys
            ' 1, 3 and 12 read True.
            For intCnt = 1 To 24
                Fkey(intCnt) = .mcntFPintF_FUNC(intCnt)
            Next

            .cntsubFP_Disp(1)

        End With

        ' The password check runs only after both panels have been drawn.
        Call sub処理開始()

    End Sub

    Private Sub Frm_設定_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Keys.F1 through Keys.F12 are consecutive enum values, so subtracting F1 and adding 1
        ' turns F3 into 3, which matches F中止.
        If e.KeyCode >= System.Windows.Forms.Keys.F1 And e.KeyCode <= System.Windows.Forms.Keys.F12 Then
            Call CntFP.cntFkey_Down_Chk(e.KeyCode - System.Windows.Forms.Keys.F1 + 1) '押されたキーは処理してから戻す
        End If
    End Sub

    Private Sub Frm_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
    End Sub

    Private Sub CntFP_cntFkey_Down(e As Integer) Handles CntFP.cntFkey_Down
        If e = F終了 Then
            Me.Close()
            Exit Sub
        End If

        If e = F中止 Then
            Exit Sub
        End If

        If e = F実行 Then

        End If
    End Sub

    Private Sub sub処理開始()
        'スーパーパスワード確認
        gobjPassWord.ShowDialog()

        ' Any value other than the configured super password closes the form, including a dialog
        ' dismissed without an entry if that leaves a different value.
        If gobjPassWord.mintPassWord <> gintIniSuperPassWord Then
            MsgBox("パスワードが違います。処理を終了します。")
            Me.Close()
            Exit Sub
        End If
    End Sub

End Class
