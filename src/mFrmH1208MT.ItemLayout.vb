' Turns comma-separated screen-definition strings into per-item layout records, then uses those
' records to place, show and configure the supplier-entry labels and text boxes. subXml_to_項目Data
' has to run before subTextProp, because subTextProp reads position, tab order, tag, tab-stop and
' level from mudt項目Data. subTextProp always shows item 2 and hides items 3 to mintMax_項目 (except
' 68 to 82). It then re-enables only the items whose level passes the check, and hands each one to
' a per-item routine such as sub仕入先名 that lays out its controls. The shared state is the
' mudt項目Data records, the two enable-flag arrays (mbln有効 and gobjSiire.mbln有効), the two name
' arrays gudtItmNM and mudtItemNM, and the running maximum gintLastNns.
Partial Public Class mFrmH1208MT
    Inherits Form

#Region "変数宣言"

#End Region

#Region "メソッド（サブルーチン、関数）"
#Region "項目定義変換処理"
    Private Sub subXml_to_項目Data()
        ' Record 0 is never filled from a definition string; only its mintHome is set, to a fixed
        ' 14.
        mudt項目Data(0).mintHome = 14
        Dim strAry() As String
        ' Items 1 to 56 are converted without any check, so each of these definition strings must
        ' split into at least 14 comma-separated fields, or the conversion below throws on a
        ' missing index.
        strAry = Split(mXml画面定義.Xml店舗, ",")
        sub各項目定義変換処理(strAry, 1)              '1 店舗 
        strAry = Split(mXml画面定義.XmlCD, ",")
        sub各項目定義変換処理(strAry, 2)              '2 CD 
        strAry = Split(mXml画面定義.XmlNM, ",")
        sub各項目定義変換処理(strAry, 3)              '3 仕入先名 
        strAry = Split(mXml画面定義.XmlKANA, ",")
        sub各項目定義変換処理(strAry, 4)              '4 カナ名 
        strAry = Split(mXml画面定義.Xml仕入5, ",")
        sub各項目定義変換処理(strAry, 5)              '5 代表者名 
        strAry = Split(mXml画面定義.Xml仕入6, ",")
        sub各項目定義変換処理(strAry, 6)              '6 郵便番号 
        strAry = Split(mXml画面定義.Xml仕入7, ",")
        sub各項目定義変換処理(strAry, 7)              '7 住所１ 
        strAry = Split(mXml画面定義.Xml仕入8, ",")
        sub各項目定義変換処理(strAry, 8)              '8 住所2 
        strAry = Split(mXml画面定義.Xml仕入9, ",")
        sub各項目定義変換処理(strAry, 9)              '9 電話番号 
        strAry = Split(mXml画面定義.Xml仕入10, ",")
        sub各項目定義変換処理(strAry, 10)              '10 FAX番号 
        strAry = Split(mXml画面定義.Xml仕入11, ",")
        sub各項目定義変換処理(strAry, 11)              '11 メールアドレス
        strAry = Split(mXml画面定義.Xml仕入12, ",")
        sub各項目定義変換処理(strAry, 12)              '12 地区コード 
        strAry = Split(mXml画面定義.Xml仕入13, ",")
        sub各項目定義変換処理(strAry, 13)              '13 原価率 
        strAry = Split(mXml画面定義.Xml仕入14, ",")
        sub各項目定義変換処理(strAry, 14)              '14 総額仕入先 
        strAry = Split(mXml画面定義.Xml仕入15, ",")
        sub各項目定義変換処理(strAry, 15)              '15 締日1 
        strAry = Split(mXml画面定義.Xml仕入16, ",")
        sub各項目定義変換処理(strAry, 16)              '16 締日2 
        strAry = Split(mXml画面定義.Xml仕入17, ",")
        sub各項目定義変換処理(strAry, 17)              '17 締日3 
        strAry = Split(mXml画面定義.Xml仕入18, ",")
        sub各項目定義変換処理(strAry, 18)              '18 締日4 
        strAry = Split(mXml画面定義.Xml仕入19, ",")
        sub各項目定義変換処理(strAry, 19)              '19 締日5
        strAry = Split(mXml画面定義.Xml仕入20, ",")
        sub各項目定義変換処理(strAry, 20)              '20 締日6
        strAry = Split(mXml画面定義.Xml仕入21, ",")
        sub各項目定義変換処理(strAry, 21)              '21 支払サイト遅れ月
        strAry = Split(mXml画面定義.Xml仕入22, ",")
        sub各項目定義変換処理(strAry, 22)              '22 支払サイト払い日
        strAry = Split(mXml画面定義.Xml仕入22, ",")
        sub各項目定義変換処理(strAry, 22)              '22 支払サイト払い日
        strAry = Split(mXml画面定義.Xml仕入23, ",")
        sub各項目定義変換処理(strAry, 23)              '23 消費税区分
        strAry = Split(mXml画面定義.Xml仕入24, ",")
        sub各項目定義変換処理(strAry, 24)              '24 消費税計算
        strAry = Split(mXml画面定義.Xml仕入25, ",")
        sub各項目定義変換処理(strAry, 25)              '25 振込先銀行
        strAry = Split(mXml画面定義.Xml仕入26, ",")
        sub各項目定義変換処理(strAry, 26)              '26 振込先銀行コード
        strAry = Split(mXml画面定義.Xml仕入27, ",")
        sub各項目定義変換処理(strAry, 27)              '27 振込先支店
        strAry = Split(mXml画面定義.Xml仕入28, ",")
        sub各項目定義変換処理(strAry, 28)              '28 振込先支店コード
        strAry = Split(mXml画面定義.Xml仕入29, ",")
        sub各項目定義変換処理(strAry, 29)              '29 口座区分
        strAry = Split(mXml画面定義.Xml仕入30, ",")
        sub各項目定義変換処理(strAry, 30)              '30 口座番号
        strAry = Split(mXml画面定義.Xml仕入31, ",")
        sub各項目定義変換処理(strAry, 31)              '31 口座名義人氏名
        strAry = Split(mXml画面定義.Xml仕入32, ",")
        sub各項目定義変換処理(strAry, 32)              '32 口座名義人氏名ｶﾅ
        strAry = Split(mXml画面定義.Xml仕入33, ",")
        sub各項目定義変換処理(strAry, 33)              '33 手数料3万以上
        strAry = Split(mXml画面定義.Xml仕入34, ",")
        sub各項目定義変換処理(strAry, 34)              '34 手数料3万未満
        strAry = Split(mXml画面定義.Xml仕入35, ",")
        sub各項目定義変換処理(strAry, 35)              '35 発注区分
        strAry = Split(mXml画面定義.Xml仕入36, ",")
        sub各項目定義変換処理(strAry, 36)              '36 発注方法
        strAry = Split(mXml画面定義.Xml仕入37, ",")
        sub各項目定義変換処理(strAry, 37)              '37 ＥＯＳ基本料
        strAry = Split(mXml画面定義.Xml仕入38, ",")
        sub各項目定義変換処理(strAry, 38)              '38 ＥＯＳ行処理料
        strAry = Split(mXml画面定義.Xml仕入39, ",")
        sub各項目定義変換処理(strAry, 39)              '39 発注明細書
        strAry = Split(mXml画面定義.Xml仕入40, ",")
        sub各項目定義変換処理(strAry, 40)              '40 和暦区分
        strAry = Split(mXml画面定義.Xml仕入41, ",")
        sub各項目定義変換処理(strAry, 41)              '41 自動発注
        strAry = Split(mXml画面定義.Xml仕入42, ",")
        sub各項目定義変換処理(strAry, 42)              '42 発注サイクル1
        strAry = Split(mXml画面定義.Xml仕入43, ",")
        sub各項目定義変換処理(strAry, 43)              '43 発注サイクル2
        strAry = Split(mXml画面定義.Xml仕入44, ",")
        sub各項目定義変換処理(strAry, 44)              '44 発注サイクル3
        strAry = Split(mXml画面定義.Xml仕入45, ",")
        sub各項目定義変換処理(strAry, 45)              '45 発注サイクル4
        strAry = Split(mXml画面定義.Xml仕入46, ",")
        sub各項目定義変換処理(strAry, 46)              '46 発注サイクル5
        strAry = Split(mXml画面定義.Xml仕入47, ",")
        sub各項目定義変換処理(strAry, 47)              '47 発注サイクル6
        strAry = Split(mXml画面定義.Xml仕入48, ",")
        sub各項目定義変換処理(strAry, 48)              '48 発注サイクル7
        strAry = Split(mXml画面定義.Xml仕入49, ",")
        sub各項目定義変換処理(strAry, 49)              '49 納品サイクル1
        strAry = Split(mXml画面定義.Xml仕入50, ",")
        sub各項目定義変換処理(strAry, 50)              '50 納品サイクル2
        strAry = Split(mXml画面定義.Xml仕入51, ",")
        sub各項目定義変換処理(strAry, 51)              '51 納品サイクル3
        strAry = Split(mXml画面定義.Xml仕入52, ",")
        sub各項目定義変換処理(strAry, 52)              '52 納品サイクル4
        strAry = Split(mXml画面定義.Xml仕入53, ",")
        sub各項目定義変換処理(strAry, 53)              '53 納品サイクル5
        strAry = Split(mXml画面定義.Xml仕入54, ",")
        sub各項目定義変換処理(strAry, 54)              '54 納品サイクル6
        strAry = Split(mXml画面定義.Xml仕入55, ",")
        sub各項目定義変換処理(strAry, 55)              '55 納品サイクル7
        strAry = Split(mXml画面定義.Xml仕入56, ",")
        sub各項目定義変換処理(strAry, 56)              '56 発注伝票行数

        ' From item 57 on, an absent definition is skipped: VB's string = treats Nothing and "" as
        ' equal to vbNullString, so either leaves the record untouched. The empty Then branch is
        ' how the skip is written.
        If mXml画面定義.Xml帳合先 = vbNullString Then
        Else
            strAry = Split(mXml画面定義.Xml帳合先, ",")
            sub各項目定義変換処理(strAry, 57)          '57 帳合先
        End If

        If mXml画面定義.Xml支払58 = vbNullString Then
        Else
            strAry = Split(mXml画面定義.Xml支払58, ",")
            sub各項目定義変換処理(strAry, 58)          '58 支払予定1
        End If

        If mXml画面定義.Xml支払59 = vbNullString Then
        Else
            strAry = Split(mXml画面定義.Xml支払59, ",")
            sub各項目定義変換処理(strAry, 59)          '59 支払予定2
        End If

        If mXml画面定義.Xml支払60 = vbNullString Then
        Else
            strAry = Split(mXml画面定義.Xml支払60, ",")
            sub各項目定義変換処理(strAry, 60)          '60 支払予定3
        End If

        If mXml画面定義.Xml支払61 = vbNullString Then
        Else
            strAry = Split(mXml画面定義.Xml支払61, ",")
            sub各項目定義変換処理(strAry, 61)          '61 支払予定4
        End If

        If mXml画面定義.Xml支払62 = vbNullString Then
        Else
            strAry = Split(mXml画面定義.Xml支払62, ",")
            sub各項目定義変換処理(strAry, 62)          '62 支払予定5
        End If

        If mXml画面定義.Xml支払63 = vbNullString Then
        Else
            strAry = Split(mXml画面定義.Xml支払63, ",")
            sub各項目定義変換処理(strAry, 63)          '63 支払予定6
        End If

        If mXml画面定義.Xml値引期間64 = vbNullString Then
        Else
            strAry = Split(mXml画面定義.Xml値引期間64, ",")
            sub各項目定義変換処理(strAry, 64)      '64 値引期間開始
        End If
        If mXml画面定義.Xml値引期間65 = vbNullString Then
        Else
            strAry = Split(mXml画面定義.Xml値引期間65, ",")
            sub各項目定義変換処理(strAry, 65)      '65 値引期間終了
        End If
        If mXml画面定義.Xml為替端数66 = vbNullString Then
        Else
            strAry = Split(mXml画面定義.Xml為替端数66, ",")
            sub各項目定義変換処理(strAry, 66)      '66 為替端数処理
        End If
        If mXml画面定義.Xml為替少数67 = vbNullString Then
        Else
            strAry = Split(mXml画面定義.Xml為替少数67, ",")
            sub各項目定義変換処理(strAry, 67)      '67 為替少数桁数
        End If
        ' The index jumps from 67 to 83 here, and 86 is also not filled; subTextProp likewise
        ' leaves 68 to 82 alone.
        If mXml画面定義.Xml印字順83 = vbNullString Then
        Else
            strAry = Split(mXml画面定義.Xml印字順83, ",")
            sub各項目定義変換処理(strAry, 83)      '83 印字順
        End If
        If mXml画面定義.Xml原価端数84 = vbNullString Then
        Else
            strAry = Split(mXml画面定義.Xml原価端数84, ",")
            sub各項目定義変換処理(strAry, 84)      '84 原価端数処理
        End If
        If mXml画面定義.Xml売価端数85 = vbNullString Then
        Else
            strAry = Split(mXml画面定義.Xml売価端数85, ",")
            sub各項目定義変換処理(strAry, 85)      '85 売価端数処理
        End If
        If mXml画面定義.Xmlメモ1 = vbNullString Then
        Else
            strAry = Split(mXml画面定義.Xmlメモ1, ",")
            sub各項目定義変換処理(strAry, 87)      '87 メモ
        End If
        If mXml画面定義.Xmlメモ2 = vbNullString Then
        Else
            strAry = Split(mXml画面定義.Xmlメモ2, ",")
            sub各項目定義変換処理(strAry, 88)      '88 メモ
        End If
        If mXml画面定義.Xml掛率89 = vbNullString Then
        Else
            strAry = Split(mXml画面定義.Xml掛率89, ",")
            sub各項目定義変換処理(strAry, 89)    '89 掛率
        End If

        If mXml画面定義.Xml発注複税 = vbNullString Then
        Else
            strAry = Split(mXml画面定義.Xml発注複税, ",")
            sub各項目定義変換処理(strAry, 90)    '90 発注複税
        End If

    End Sub
    ''' <summary>
    ''' Copies one split definition into record intI, field by field. Fields 0 to 13 are, in order:
    ''' name, level, tag, line, pos1 to pos4, tab index, tab-stop flag, home, and three strings.
    ''' Fields past 13 are ignored. For example, "Name ,2,5,40,10,90,0,0,3,1,0,a,b,c" gives mstrName
    ''' "Name", mintLevel 2, mintTag 5, mintLine 40, mintPos1 10, mintPos2 90, mintIndex 3,
    ''' mintTabStop 1 and mstrMemo2 "c".
    ''' </summary>
    Private Sub sub各項目定義変換処理(ByVal strData() As String, ByVal intI As Integer)
        With mudt項目Data(intI)
            .mstrName = Trim(strData(0))
            ' Fields 1 to 10 go through CInt, so a non-numeric entry throws InvalidCastException.
            ' A decimal entry is rounded to the nearest even integer, so "2.5" becomes 2.
            .mintLevel = CInt(strData(1))
            .mintTag = CInt(strData(2))
            .mintLine = CInt(strData(3))
            .mintPos1 = CInt(strData(4))
            .mintPos2 = CInt(strData(5))
            .mintPos3 = CInt(strData(6))
            .mintPos4 = CInt(strData(7))
            .mintIndex = CInt(strData(8))
            .mintTabStop = CInt(strData(9))
            .mintHome = CInt(strData(10))
            ' Fields 11 to 13 are stored as given, without Trim. mstrMemo2 later becomes the
            ' item's entry in mudtItemNM.
            .mstrNewSet = strData(11)
            .mstrMemo1 = strData(12)
            .mstrMemo2 = strData(13)
        End With

    End Sub
#End Region
#Region "テキストボックス"
    ''' <summary>
    '''テキストボックスマウスクリック処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub subTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        ' Selecting all text on click means the user's next keystroke replaces the whole value.
        ' DirectCast throws InvalidCastException if the handler is attached to anything that is
        ' not a TextBox.
        With DirectCast(sender, TextBox)
            .SelectAll()
        End With

    End Sub
#End Region

#Region "テキストボックス、ラベル項目設定処理項目定義処理"
    ''' <summary>
    ''' Item 2 (the code field) is shown and enabled regardless of its level. Every item from 3 up
    ''' is first hidden and disabled, and is switched back on only by the level test inside the
    ''' loop.
    ''' </summary>
    Private Sub subTextProp()
        lblCD.Visible = True
        Dim ii As Integer
        With lblCD
            .Visible = True
            ' mintLine is used as Top for both the label and the text box, so each item sits on
            ' one row. Label Left comes from mintPos1 and text box Left from mintPos2.
            .Text = mudt項目Data(2).mstrName
            .Top = mudt項目Data(2).mintLine
            .Left = mudt項目Data(2).mintPos1
        End With

        With txtCD
            .Visible = True
            .Top = mudt項目Data(2).mintLine
            .Left = mudt項目Data(2).mintPos2
            .TabIndex = mudt項目Data(2).mintIndex
            .Tag = mudt項目Data(2).mintTag
            ' Any non-zero mintTabStop, such as 1 or -1, makes the field a tab stop; only 0
            ' removes it.
            .TabStop = Not (mudt項目Data(2).mintTabStop = 0)
            ' Both length limits are fixed at 6 here, whatever the definition holds.
            .MaxLength = 6
            .NnsMaxByte() = 6
        End With
        gudtItmNM(2) = mudt項目Data(2).mstrName
        mudtItemNM(2) = mudt項目Data(2).mstrMemo2
        ' The flag is set both on gobjSiire and on the form's own array, so both stay in step for
        ' this item.
        gobjSiire.mbln有効(2) = True
        mbln有効(2) = True
        ' When gintLastSiireDisp is 1, the two extra labels share the code field's row, placed 145
        ' and 245 pixels right of the text box's Left. With mintPos2 = 100 they land at 245 and
        ' 345.
        If gintLastSiireDisp = 1 Then
            lblLastDisp.Top = mudt項目Data(2).mintLine
            lblLastSiireDate.Top = mudt項目Data(2).mintLine
            lblLastDisp.Left = mudt項目Data(2).mintPos2 + 145
            lblLastSiireDate.Left = mudt項目Data(2).mintPos2 + 245
        End If
        ' The 帳合先 name label is hidden once here and shown again by its item routine.
        lblCYOUAINM.Visible = False
        ' Both flag arrays are cleared before the level test, so an item ends up enabled only if
        ' this call enables it, even if an earlier call had enabled it.
        For ii = 3 To mintMax_項目
            gobjSiire.mbln有効(ii) = False
            mbln有効(ii) = False
            ' For 68 to 82 the flags are cleared, but the GoTo skips hiding their controls and
            ' copying their names. These items can never be enabled here.
            If ii > 67 And ii < 83 Then
                GoTo is_pass
            End If
            ' Each of the three control arrays may hold Nothing for an item without that kind of
            ' control, so each entry is checked before it is hidden.
            If cntTextBox(ii) Is Nothing Then
            Else
                cntTextBox(ii).Visible = False
            End If
            If cntlbl(ii) Is Nothing Then
            Else
                cntlbl(ii).Visible = False
            End If
            If cntlbl2(ii) Is Nothing Then
            Else
                cntlbl2(ii).Visible = False
            End If
            gudtItmNM(ii) = mudt項目Data(ii).mstrName
            mudtItemNM(ii) = mudt項目Data(ii).mstrMemo2

            '項目有効条件　レベルによる設定もここでおこなう。
            If mudt項目Data(ii).mintLevel > 0 AndAlso (mudt項目Data(ii).mintLevel >= gintIni端末Level Or mudt項目Data(ii).mintLevel >= gintIni担当Level) Then
                ' An item is enabled only when its level is above 0 and at least one of the two
                ' configured levels is not higher than it. With level 3, terminal level 5 and
                ' staff level 2, the check 3 >= 2 passes. With level 1, terminal level 2 and staff
                ' level 4, it fails and the item stays hidden.
                gobjSiire.mbln有効(ii) = True
                mbln有効(ii) = True
                ' Each index has its own layout routine. An index with no Case here, such as 86,
                ' can still end up flagged as enabled while none of its controls are shown.
                Select Case ii
                    Case 3
                        sub仕入先名(ii)
                    Case 4
                        subカナ名(ii)
                    Case 5
                        sub代表者名(ii)
                    Case 6
                        sub郵便番号(ii)
                    Case 7
                        sub住所１(ii)
                    Case 8
                        sub住所2(ii)
                    Case 9
                        sub電話番号(ii)
                    Case 10
                        subFAX番号(ii)
                    Case 11
                        subメールアドレス(ii)
                    Case 12
                        sub地区コード(ii)
                    Case 13
                        sub原価率(ii)
                    Case 14
                        sub総額仕入先(ii)
                    Case 15
                        sub締日1(ii)
                    Case 16
                        sub締日2(ii)
                    Case 17
                        sub締日3(ii)
                    Case 18
                        sub締日4(ii)
                    Case 19
                        sub締日5(ii)
                    Case 20
                        sub締日6(ii)
                    Case 21
                        sub支払サイト遅れ月(ii)
                    Case 22
                        sub支払サイト払い日(ii)
                    Case 23
                        sub消費税区分(ii)
                    Case 24
                        sub消費税計算(ii)
                    Case 25
                        sub振込先銀行(ii)
                    Case 26
                        sub振込先銀行コード(ii)
                    Case 27
                        sub振込先支店(ii)
                    Case 28
                        sub振込先支店コード(ii)
                    Case 29
                        sub口座区分(ii)
                    Case 30
                        sub口座番号(ii)
                    Case 31
                        sub口座名義人氏名(ii)
                    Case 32
                        sub口座名義人氏名ｶﾅ(ii)
                    Case 33
                        sub手数料3万以上(ii)
                    Case 34
                        sub手数料3万未満(ii)
                    Case 35
                        sub発注区分(ii)
                    Case 36
                        sub発注方法(ii)
                    Case 37
                        subＥＯＳ基本料(ii)
                    Case 38
                        subＥＯＳ行処理料(ii)
                    Case 39
                        sub発注明細書(ii)
                    Case 40
                        sub和暦区分(ii)
                    Case 41
                        sub自動発注(ii)
                    Case 42
                        sub発注サイクル1(ii)
                    Case 43
                        sub発注サイクル2(ii)
                    Case 44
                        sub発注サイクル3(ii)
                    Case 45
                        sub発注サイクル4(ii)
                    Case 46
                        sub発注サイクル5(ii)
                    Case 47
                        sub発注サイクル6(ii)
                    Case 48
                        sub発注サイクル7(ii)
                    Case 49
                        sub納品サイクル1(ii)
                    Case 50
                        sub納品サイクル2(ii)
                    Case 51
                        sub納品サイクル3(ii)
                    Case 52
                        sub納品サイクル4(ii)
                    Case 53
                        sub納品サイクル5(ii)
                    Case 54
                        sub納品サイクル6(ii)
                    Case 55
                        sub納品サイクル7(ii)
                    Case 56
                        sub発注伝票行数(ii)
                    Case 57
                        sub帳合先(ii)
                    Case 58
                        sub支払予定1(ii)
                    Case 59
                        sub支払予定2(ii)
                    Case 60
                        sub支払予定3(ii)
                    Case 61
                        sub支払予定4(ii)
                    Case 62
                        sub支払予定5(ii)
                    Case 63
                        sub支払予定6(ii)
                    Case 64
                        sub値引期間_S(ii)
                    Case 65
                        sub値引期間_E(ii)
                    Case 66
                        sub為替端数66(ii)
                    Case 67
                        sub為替少数67(ii)
                    Case 83
                        sub印字順83(ii)
                    Case 84
                        sub原価端数処理84(ii)
                    Case 85
                        sub売価端数処理85(ii)
                    Case 87
                        subメモ1(ii)
                    Case 88
                        subメモ2(ii)
                    Case 89
                        sub掛率89(ii)
                    Case 90
                        sub発注複税(ii)
                End Select

                ' gintLastNns keeps the highest tab index among enabled items. For enabled indices
                ' 3, 7 and 12 it ends at 12. It is only ever raised here, never reset, so a higher
                ' value from an earlier call survives.
                If mudt項目Data(ii).mintIndex > gintLastNns Then
                    gintLastNns = mudt項目Data(ii).mintIndex
                End If
            End If
is_pass:
        Next
        ' This runs after the loop, so when gintDenpCutType is 3 it overrides whatever the
        ' delivery-cycle routines set. Every control from 納品サイクル入力欄一覧 is limited to a maximum
        ' value of 9 with a matching message, and the cycle label text is cleared.
        If gintDenpCutType = 3 Then
            For Each _ctl In 納品サイクル入力欄一覧()
                With _ctl
                    .NnsMsg() = "入力は 0-9　です。"
                    .NnsMaxValue() = 9
                End With

            Next
            lblＮｻｲｸﾙ.Text = String.Empty

        End If
    End Sub
#End Region

    ''' <summary>
    ''' Uses the same row layout as the code field: the label at (mintLine, mintPos1) and the text
    ''' box at (mintLine, mintPos2). Input is capped at 40 by both limits.
    ''' </summary>
    Private Sub sub仕入先名(ByVal i As Integer)
        With lblNM
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With
        With txtNM
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = Not (mudt項目Data(i).mintTabStop = 0)
            .MaxLength = 40
            .NnsMaxByte() = 40
            gudtItmNM(i) = mudt項目Data(i).mstrName
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2
        End With
    End Sub
    ''' <summary>
    ''' Same layout and 40 limit as the name field. ImeMode is set to KatakanaHalf so the input
    ''' method opens in half-width katakana when this box gets focus.
    ''' </summary>
    Private Sub subカナ名(ByVal i As Integer)
        With lblKANA
            .Visible = True
            .Text = mudt項目Data(i).mstrName
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos1
        End With

        With txtKANA
            .Visible = True
            .Top = mudt項目Data(i).mintLine
            .Left = mudt項目Data(i).mintPos2
            .TabIndex = mudt項目Data(i).mintIndex
            .Tag = mudt項目Data(i).mintTag
            .TabStop = Not (mudt項目Data(i).mintTabStop = 0)
            .ImeMode = Windows.Forms.ImeMode.KatakanaHalf
            .MaxLength = 40
            .NnsMaxByte() = 40
            gudtItmNM(i) = mudt項目Data(i).mstrName
            mudtItemNM(i) = mudt項目Data(i).mstrMemo2
        End With
    End Sub

#End Region

#Region "フィールド定義"

#End Region

End Class
