Imports Microsoft.VisualBasic.Compatibility.VB6

Module ObjectTextHelpers
    ''<summary>
    ''数値の文字列を3桁ごとに区切る
    ''</summary>
    Public Function GroupDigits(ByRef value As Object) As Object
        Dim i As Object, intLp As Object
        If value Is System.DBNull.Value Then
            GroupDigits = ""
            Exit Function
        End If
        GroupDigits = ""
        intLp = 0
        For i = Len(value) To 1 Step -1
            GroupDigits = Mid(value, i, 1) & GroupDigits
            intLp = intLp + 1
            If intLp = 3 Then
                GroupDigits = ResourceStrings.gtr(136268302) & GroupDigits
                intLp = 0
            End If
        Next
        ' A length that is a multiple of 3 leaves a leading separator; 6 characters end as 3+3.
        If Left(GroupDigits, 1) = ResourceStrings.gtr(136268302) Then
            GroupDigits = Right(GroupDigits, Len(GroupDigits) - 1)
        End If
    End Function
    ''<summary>
    ''値がNullのとき文字列に変換する
    ''</summary>
    Public Function ObjectToStringOrEmpty(ByRef value As Object) As String
        If IsDBNull(value) Then
            Return ResourceStrings.gtr(136268294)
        End If
        Return value
    End Function

    Public Function FormatDateAndTime(ByRef value As Object) As String
        Dim buf1 As String, buf2 As String
        If Not IsDBNull(value) Then
            Call fncSplitUfrzKey(CStr(value), buf1, buf2)
            FormatDateAndTime = Support.Format(buf1, ResourceStrings.gtr(136268338)) & ResourceStrings.gtr(136268377) & Support.Format(buf2, ResourceStrings.gtr(136268364))
        Else
            FormatDateAndTime = ResourceStrings.gtr(136268294)
        End If
    End Function


    ''' <summary>
    ''' When the marker is missing, both outputs stay unchanged and 0 is returned.
    ''' </summary>
    Private Function fncSplitUfrzKey(ByRef key As String, ByRef Key1 As String, ByRef key2 As String) As Integer
        Dim intP As Integer
        Dim ufrz_no As Integer
        intP = InStr(key, ResourceStrings.gtr(136291958))
        If intP > 0 Then
            ' Must run before the slicing below: it cuts key (passed ByRef) at its first separator
            ' and returns the text from that separator onward as an Integer, or 0 when absent.
            ufrz_no = fncPrsUfrz(key)
            Key1 = Left(key, 8)
            ' intP was found before key was shortened, so key2 runs from position 9 to just before
            ' the marker; a marker at 15 gives 6 characters.
            key2 = Mid(key, 9, intP - Len(Key1) - 1)
            Key1 = fncInsertStr(Key1, ResourceStrings.gtr(136312602), 5, "")
            ' Position 8 counts the separator inserted above, so a one-character separator splits
            ' 8 characters 4+2+2.
            Key1 = fncInsertStr(Key1, ResourceStrings.gtr(136312602), 8, "")
            key2 = fncInsertStr(key2, ResourceStrings.gtr(136268355), 3, "")
            key2 = fncInsertStr(key2, ResourceStrings.gtr(136268355), 6, "")
            fncSplitUfrzKey = ufrz_no
        End If
    End Function
    Private Function fncPrsUfrz(ByRef ufrz_key As String) As Integer
        Dim p As Integer, kino As Integer
        Dim buf As String
        p = InStr(ufrz_key, ResourceStrings.gtr(136312602))
        If p = 0 Then
            kino = InStr(ufrz_key, ResourceStrings.gtr(136268411))
            If kino = 0 Then Exit Function          'エラー
        Else
            buf = Mid(ufrz_key, p, Len(ufrz_key))
            ufrz_key = Mid(ufrz_key, 1, p - 1)
            fncPrsUfrz = CInt(buf)
        End If
    End Function

    Private Function fncInsertStr(ByVal con As String, ByRef ins As String, ByRef cnt As Integer, ByRef sou As String) As String
        Dim start_p As Integer, n As Integer, last_p As Integer
        ' With sou empty, InStr returns its start position, so this only counts positions up to
        ' cnt, and ins lands before character cnt.
        Do While InStr(start_p + 1, con, sou) > 0
            start_p = InStr(start_p + 1, con, sou)
            n = n + 1
            If n >= cnt Then Exit Do
            last_p = start_p
        Loop
        Select Case n
            Case 1
                fncInsertStr = ins & Mid(con, start_p)
            Case Is >= cnt
                fncInsertStr = Mid(con, 1, last_p) & ins & Mid(con, start_p)
            Case Else
                fncInsertStr = con & New String(CChar(sou), cnt - 1 - n) & ins
        End Select
    End Function
End Module
