''' <summary>
''' 曜日 (MySizableDate.DayOfWeek と同じく 0 が日曜日)
''' </summary>
Public Enum CommonHoliday
    日曜日 = 0
End Enum
