Imports System.Globalization
Public Class Class_farsi
    ''' <summary>
    ''' Maps only an uppercase A to the letter ش; any other key comes back unchanged as a
    ''' one-character string.
    ''' </summary>
    Public Shared Function TypeFarsi(ByVal kc As System.Windows.Forms.KeyPressEventArgs) As String
        Select Case kc.KeyChar
            Case "A"c
                Return "ش"
            Case Else
                Return kc.KeyChar
        End Select
    End Function

    ''' <summary>
    ''' Swaps each ASCII digit for its Persian digit and leaves all other characters alone, so
    ''' "2024" becomes "۲۰۲۴"; each Replace touches only its own digit, so their order does not
    ''' matter.
    ''' </summary>
    Public Shared Function digit_en_farsi(ByVal en_digit As String) As String
        en_digit = en_digit.Replace("1", "۱")
        en_digit = en_digit.Replace("2", "۲")
        en_digit = en_digit.Replace("3", "۳")
        en_digit = en_digit.Replace("4", "۴")
        en_digit = en_digit.Replace("5", "۵")
        en_digit = en_digit.Replace("6", "۶")
        en_digit = en_digit.Replace("7", "۷")
        en_digit = en_digit.Replace("8", "۸")
        en_digit = en_digit.Replace("9", "۹")
        en_digit = en_digit.Replace("0", "۰")
        ' Assigning to the function's own name sets the return value, because VB names are
        ' case-insensitive.
        Digit_en_farsi = en_digit
    End Function
    Public Shared Function MiladiToShamsi(ByVal MDate As Date) As [String]
        Dim ShamsiDate As [String] = ""
        Dim Farsi As New System.Globalization.PersianCalendar()
        Dim Yeary As Integer = Farsi.GetYear(MDate)
        Dim Monthy As Integer = Farsi.GetMonth(MDate)
        Dim Dayy As Integer = Farsi.GetDayOfMonth(MDate)
        ' The fields are zero-padded to a fixed yyyy/MM/dd shape, so Persian year 1402, month 7,
        ' day 5 gives "1402/07/05".
        ShamsiDate = Format(Yeary, "0000") & "/" & Format(Monthy, "00") & "/" & Format(Dayy, "00")
        Return ShamsiDate

    End Function
    ''' <summary>
    ''' Returns the Persian day of the month, from 1 to 31.
    ''' </summary>
    Public Shared Function MiladiToShamsiDay(ByVal MDate As Date) As Integer
        Dim Farsi As New System.Globalization.PersianCalendar()
        Dim Yeary As Integer = Farsi.GetYear(MDate)
        Dim Monthy As Integer = Farsi.GetMonth(MDate)
        Dim Dayy As Integer = Farsi.GetDayOfMonth(MDate)
        Return Dayy
    End Function
    Public Shared Function MiladiToShamsiYear(ByVal MDate As Date) As Integer
        Dim Farsi As New System.Globalization.PersianCalendar()
        Dim Yeary As Integer = Farsi.GetYear(MDate)
        Dim Monthy As Integer = Farsi.GetMonth(MDate)
        Dim Dayy As Integer = Farsi.GetDayOfMonth(MDate)
        ' The year comes back offset by 1300, so Persian year 1402 returns 102.
        Yeary = Yeary - 1300
        Return Yeary
    End Function
    ''' <summary>
    ''' Returns the Persian month number, from 1 to 12.
    ''' </summary>
    Public Shared Function MiladiToShamsiMonth(ByVal MDate As Date) As Integer
        Dim Farsi As New System.Globalization.PersianCalendar()
        Dim Yeary As Integer = Farsi.GetYear(MDate)
        Dim Monthy As Integer = Farsi.GetMonth(MDate)
        Dim Dayy As Integer = Farsi.GetDayOfMonth(MDate)
        Return Monthy
    End Function
End Class
