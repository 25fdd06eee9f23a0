' Stand-in for one member of Visual Basic's run-time library that is seen to fail under Mono:
' Format of a numeric String, such as Format("100", "0"), gives "0" there. Here a numeric String
' is formatted as its number, as on .NET; everything else goes on to Strings.Format.
Public Module VisualBasicFormat
    Public Function Format(ByVal Expression As Object, Optional ByVal Style As String = "") As String
        If TypeOf Expression Is String AndAlso IsNumeric(Expression) Then Expression = CDec(Expression)
        Return Strings.Format(Expression, Style)
    End Function
End Module
