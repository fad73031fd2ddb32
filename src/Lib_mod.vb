' Shared helpers for zero-padding numbers, turning second counts into hours and minutes, and
' building or adding "hh:mm:ss" strings. They also include loose numeric checks, an
' uppercase-letter test and detection of a second running copy. DiffHMS takes the seconds up to
' dtEnd and splits them with SecondToHour and SecondToMinutes, which count by repeated
' subtraction. Pad0 then formats each part. AddHMS reads each field with toNum and carries
' overflow once.
Imports Microsoft.VisualBasic.Strings

Module Lib_mod
    Private Const strCapitalChars As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
    ''' <summary>
    ''' Non-numeric input gives "-0". Otherwise the value is parsed as an Integer and padded with
    ''' the D format, so "7" with length 2 gives "07". Longer values are not cut, so 123 stays
    ''' "123".
    ''' </summary>
    Function Pad0(ByVal str As String, ByVal length As Integer) As String
        Dim Num As Integer
        If Not IsNumeric(str) Then Return "-0"
        Num = CInt(str)
        Return Num.ToString("D" & length)
    End Function
    Function DiffHMS(ByRef dtStart As Date, ByRef dtEnd As Date) As String
        Dim Hour, Minutes, Second As Integer
        Dim SecondDiff As Decimal


        SecondDiff = DateDiff(DateInterval.Second, datetimeStart, dtEnd)

        Hour = SecondToHour(SecondDiff)
        SecondDiff = SecondDiff - (Hour * 60 * 60)

        Minutes = SecondToMinutes(SecondDiff)
        SecondDiff = SecondDiff - (Minutes * 60)

        Second = SecondDiff

        DiffHMS = Pad0(Hour, 2) & ":" & Pad0(Minutes, 2) & ":" & Pad0(Second, 2)
    End Function
    Function SecondToHour(ByVal Second As Decimal) As Decimal
        Dim Hour As Decimal
        If Second < 3600 Then
            SecondToHour = 0 : Exit Function
        End If

        Hour = 0
        ' Takes away 3600 per hour counted. For example, 7384 seconds gives 2, and the caller then
        ' subtracts 7200, leaving 184.
        While Second >= 3600
            Hour = Hour + 1
            Second = Second - 3600
        End While

        SecondToHour = Hour
    End Function
    Function SecondToMinutes(ByVal Second As Decimal) As Decimal
        Dim Minute As Decimal
        If Second < 60 Then
            SecondToMinutes = 0 : Exit Function
        End If

        Minute = 0
        While Second >= 60
            Minute = Minute + 1
            Second = Second - 60
        End While

        SecondToMinutes = Minute
    End Function
    Function AddHMS(ByVal hms1 As String, ByVal hms2 As String) As String
        Dim A1, A2 As String()
        Dim Hour, Minutes, Second As Integer

        A1 = Split(hms1, ":")
        A2 = Split(hms2, ":")

        ' If the first value lacks exactly three colon-separated fields, the second value is
        ' returned unchanged, and the reverse for the second.
        If UBound(A1) <> 2 Then
            AddHMS = hms2 : Exit Function
        End If
        If UBound(A2) <> 2 Then
            AddHMS = hms1 : Exit Function
        End If

        Hour = toNum(A1(0)) + toNum(A2(0))
        Minutes = toNum(A1(1)) + toNum(A2(1))
        Second = toNum(A1(2)) + toNum(A2(2))

        ' Carries only once. For example, 00:00:50 plus 00:00:30 gives 80 seconds, which becomes
        ' 00:01:20. One carry is enough when each input field is below 60.
        If Second >= 60 Then
            Minutes = Minutes + 1
            Second = Second - 60
        End If


        If Minutes >= 60 Then
            Hour = Hour + 1
            Minutes = Minutes - 60
        End If

        AddHMS = Pad0(Hour, 2) & ":" & Pad0(Minutes, 2) & ":" & Pad0(Second, 2)
    End Function
    Function toNum(ByVal num As Object) As Decimal
        Dim err As Exception
        Try
            ' Int rounds down. Any value whose conversion throws yields 0 instead of raising.
            toNum = CDec(Int(num))
        Catch err
            toNum = 0
        End Try
    End Function
    ''' <summary>
    ''' Returns -1, the Visual Basic True value, when the value converts to an Integer, and 0 when
    ''' conversion throws.
    ''' </summary>
    Function isNum(ByVal num As Object) As Decimal
        Dim i As Integer
        Dim err As Exception
        Try
            i = CInt(Int(num))
        Catch err
            isNum = 0 : Exit Function
        End Try
        isNum = -1
    End Function

    Function isCapitalChar(ByRef Chr As Char)
        If strCapitalChars.IndexOf(Chr) < 0 Then isCapitalChar = False Else isCapitalChar = True
    End Function

    Public Function PrevInstance() As Boolean
        Dim p() As Process
        'EXE名(拡張子を除く)でプロセスを取得
        p = Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)
        '取得された数が2以上なら二重起動
        If p.Length > 1 Then
            Return True
        Else
            Return False
        End If
    End Function

End Module
