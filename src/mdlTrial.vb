' Enforces a trial period using a first-run date (FRD) and last-run date (LRD) saved in the user
' settings store under the executable's file name. DateGood seeds both dates on first use and
' fails on a future first date, an expired period or a rolled-back clock. Otherwise it sets
' DaysUsed, counting the first day as 1.
Imports System.IO
Module mdlTrial
    'This function determines if the trial period is acceptable.
    Function DateGood(ByVal NumDays As Integer, ByRef DaysUsed As Integer) As Boolean
        Dim Now_Date As Date, Last_Date As Date, First_Date As Date
        Dim DateString As String, DiffDateSpan As TimeSpan

        'Create the application key name for the registry
        DateString = System.IO.Path.GetFileName(Application.ExecutablePath)

        Now_Date = CDate(Format(Now(), "Short Date"))
        Last_Date = CDate(GetSetting(DateString, "Param", "LRD", "01/01/2000"))
        First_Date = CDate(GetSetting(DateString, "Param", "FRD", "01/01/2000"))
        DateGood = False
        ' The fallback date stands for a missing setting, so the first call stores today as both
        ' dates.
        If CDate(Last_Date) = CDate("01/01/2000") Then
            SaveSetting(DateString, "Param", "LRD", CStr(Now_Date))
            SaveSetting(DateString, "Param", "FRD", CStr(Now_Date))
        End If
        Last_Date = CDate(GetSetting(DateString, "Param", "LRD", "01/01/2000"))
        First_Date = CDate(GetSetting(DateString, "Param", "FRD", "01/01/2000"))
        If First_Date > Now_Date Then
            DateGood = False
            Exit Function
        End If
        ' Now() keeps the time of day, so with NumDays 30 this fails from just after midnight
        ' starting day 31.
        If Now() > (DateAdd("d", CDbl(NumDays), First_Date)) Then
            DateGood = False
            Exit Function
        End If
        If Now_Date > Last_Date Then
            DiffDateSpan = CDate(Now_Date) - First_Date
            DaysUsed = DiffDateSpan.Days + 1
            SaveSetting(DateString, "Param", "LRD", CStr(Now_Date))
            DateGood = True
            Exit Function
        End If
        If Now_Date = CDate(Format(Last_Date, "Short Date")) Then
            DiffDateSpan = Last_Date - First_Date
            DaysUsed = DiffDateSpan.Days + 1
            DateGood = True
            Exit Function
        End If
        ' Reached only when today is earlier than the last recorded run date.
        DateGood = False
    End Function
End Module
