Option Explicit On
Option Strict On
Option Infer On

Namespace Restore_Point_Creator
''' <summary>
''' Dates before 1970 give a negative count, and CType to ULong throws OverflowException.
''' </summary>
Module DateExtensions

    ' Returns the UNIX timestamp (ulong) from the inputDate
    Public Function toUNIXTimestamp(ByVal inputDate As Date) As ULong
        ' Returns the number of seconds between 01/01/1970 and the inputDate
        Return CType(DateAndTime.DateDiff(DateInterval.Second, New Date(1970, 1, 1), inputDate), ULong)
    End Function

End Module
End Namespace
