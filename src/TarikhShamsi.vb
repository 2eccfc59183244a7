Imports System.Globalization

''' <summary>
''' Persian (Shamsi) dates as the program stores them: "yyyy/MM/dd" with ASCII digits, so that
''' dates compare correctly as text.
''' </summary>
Public Class TarikhShamsi
    Private ReadOnly Calendar As New PersianCalendar

    ''' <summary>Today's Persian date.</summary>
    Public Function TarikhRuz() As String
        Dim today As Date = Date.Now
        Return Calendar.GetYear(today).ToString("0000") & "/" & Calendar.GetMonth(today).ToString("00") & "/" & Calendar.GetDayOfMonth(today).ToString("00")
    End Function

    ''' <summary>True when the text is a real Persian date written "yyyy/MM/dd".</summary>
    Public Function CheckTarikh(ByVal Tarikh As String) As Boolean
        Dim parts As String() = Trim(Tarikh).Split("/"c)
        Dim year, month, day As Integer
        If parts.Length <> 3 OrElse parts(0).Length <> 4 OrElse parts(1).Length <> 2 OrElse parts(2).Length <> 2 Then Return False
        If Not (Integer.TryParse(parts(0), year) And Integer.TryParse(parts(1), month) And Integer.TryParse(parts(2), day)) Then Return False
        If year < 1 OrElse year > 9377 OrElse month < 1 OrElse month > 12 OrElse day < 1 Then Return False
        Return day <= Calendar.GetDaysInMonth(year, month)
    End Function
End Class
