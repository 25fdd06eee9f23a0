Partial Public Class mFrmH1208MT

    ''' <summary>
    ''' Yields the delivery cycle boxes 1 to 7 in order, txtSI49 to txtSI55.
    ''' </summary>
    Private Iterator Function 納品サイクル入力欄一覧() As IEnumerable(Of NnsTextBox.NnsTextBox)
        Yield txtSI49
        Yield txtSI50
        Yield txtSI51
        Yield txtSI52
        Yield txtSI53
        Yield txtSI54
        Yield txtSI55
    End Function

End Class
