Imports Guna.UI2.WinForms

Public Class UserData
    Public Property username As String
    Public Property password As String
    Public Property discordid As String
    Public Property charactername As String
    ''' <summary>
    ''' Shared by all callers: IsEqual overwrites it only when a check fails, so after a True result
    ''' ShowError still shows the previous failure's code.
    ''' </summary>
    Private Shared errorCode As String = "Error_1"

    Public Shared Sub ShowError()
        Login.Guna2MessageDialog1.Show(errorCode)
    End Sub

    ''' <summary>
    ''' Checks for Nothing, then username, then password, and stops at the first mismatch; discordid
    ''' and charactername are never compared.
    ''' </summary>
    Public Shared Function IsEqual(user1 As UserData, user2 As UserData)
        If (user1 Is Nothing Or user2 Is Nothing) Then
            errorCode = "Error_1"
            Return False
        End If
        If Not (user1.username = user2.username) Then
            errorCode = "Error_2"
            Return False
        End If
        If Not (user1.password = user2.password) Then
            errorCode = "Error_6"
            Return False
        End If

        Return True
    End Function
End Class
