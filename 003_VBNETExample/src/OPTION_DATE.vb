''' <summary>
''' A date as the sensor keeps it: two-digit year, month and day, filled ByRef by the date getters.
''' </summary>
Public Structure OPTION_DATE
    Public YEAR As Integer
    Public MONTH As Integer
    Public DAY As Integer
End Structure
