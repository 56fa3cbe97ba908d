''' <summary>
''' Today's date in the Persian (Solar Hijri) calendar as yyyy/MM/dd, the layout of the forms' date
''' mask "13##/##/##".
''' </summary>
Module MdlDate
    Public Function DateShamsi() As String
        Dim calendar As New Globalization.PersianCalendar
        Dim today As Date = Date.Today
        Return String.Format("{0:0000}/{1:00}/{2:00}", calendar.GetYear(today), calendar.GetMonth(today), calendar.GetDayOfMonth(today))
    End Function
End Module
