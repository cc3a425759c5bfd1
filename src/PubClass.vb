' Keeps one program-wide copy of two Short fields, starting at 0, and five String arrays, starting
' as Nothing.
Partial Public Class PubClass
    Public Shared ScreenHeight As Short
    Public Shared myPI As Short
    Public Shared myBoyGirl() As String
    Public Shared myWeek() As String
    Public Shared myWeekWeightHeight() As String
    Public Shared myArrayFoods() As String
    Public Shared myArraySports() As String
End Class
