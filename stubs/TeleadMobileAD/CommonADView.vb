' Stand-in for the ad service's banner control (TeleadMobileAD.CommonADView). It fetches and shows
' no ad: it is an empty banner that only keeps the two settings the forms give it.
Namespace TeleadMobileAD
    Public Class CommonADView
        Inherits System.Windows.Forms.Control

        Public Property AppID As String
        Public Property RefreshInterval As Integer
    End Class
End Namespace
