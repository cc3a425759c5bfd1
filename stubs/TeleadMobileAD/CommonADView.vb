' Stand-in for the ad service's banner control (TeleadMobileAD.CommonADView). It fetches and shows
' no ad: it is an empty banner that only keeps the two settings the forms give it.
Namespace TeleadMobileAD
    Public Class CommonADView
        Inherits System.Windows.Forms.Control

        Public Property AppID As String
        Public Property RefreshInterval As Integer

        Public Property Interval As Integer
            Get
                Return RefreshInterval
            End Get
            Set(ByVal value As Integer)
                RefreshInterval = value
            End Set
        End Property

        Public Sub s(ByVal appId As String)
            Me.AppID = appId
        End Sub

        Public Sub w(ByVal interval As Integer)
            RefreshInterval = interval
        End Sub
    End Class
End Namespace
