Public Class cls_DateConversion

    ''' <summary>
    ''' Whole seconds from 01.01.1970 00:00:00 to a date given as dd.MM.yyyy HH:mm:ss.
    ''' </summary>
    Public Function ToUnix(ByVal sDate As String) As Long
        Return DateDiff("s", "01.01.1970 00:00:00", sDate)
    End Function

    ''' <summary>
    ''' Epoch seconds to a date as dd.MM.yyyy HH:mm:ss, shifted to local time when boolToLocalTime is set.
    ''' </summary>
    Public Function FromUnix(ByVal sValue As String, ByVal boolToLocalTime As Boolean) As String
        Dim dtDate As Date = DateAdd("s", CDbl(sValue), "01.01.1970 00:00:00")
        If boolToLocalTime Then dtDate = dtDate.ToLocalTime
        Return Format(dtDate, "dd.MM.yyyy HH:mm:ss")
    End Function
End Class
