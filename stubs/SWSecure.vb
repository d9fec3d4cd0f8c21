' Stand-in for the SWSecure sign-in library, which can't be had here. It is not the real sign-in
' service: Login accepts any non-empty user name and password and checks nothing else.
' The program fills Owner and Depot itself (LoginForm, through IServiceMain.CopyObject).
Namespace SWSecure

    Public Class SecurityContext
        Public Property IsAuthenticated As Boolean
        Public Property UserName As String
        Public Property Owner As LORVAFEN_OWNERS
        Public Property Depot As LORVAFEN_DEPOTS

        Public Function Login(userName As String, password As String) As Boolean
            IsAuthenticated = Not String.IsNullOrEmpty(userName) AndAlso Not String.IsNullOrEmpty(password)
            Me.UserName = If(IsAuthenticated, userName, Nothing)
            Return IsAuthenticated
        End Function

        Public Sub Logout()
            IsAuthenticated = False
            UserName = Nothing
            Owner = Nothing
            Depot = Nothing
        End Sub
    End Class

    Public Class LORVAFEN_OWNERS
        Public Property OWN_ID As Long
        Public Property OWN_UID As String
        Public Property OWN_NAME As String
    End Class

    Public Class LORVAFEN_DEPOTS
        Public Property DPT_ID As Long
        Public Property DPT_NAME As String
    End Class

End Namespace
