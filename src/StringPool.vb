Namespace Global.App.Strings
    ''' <summary>
    ''' Strings that the program keeps hidden; each value stays opaque.
    ''' </summary>
    Public NotInheritable Class StringPool
        Public Shared Function 겑겓() As String
            Return "0qi8NgmQ5lieUxpRdE6A"
        End Function

        Public Shared Function 겑걱() As String
            Return "2AQWVP3zr1pCydksT9SG"
        End Function

        Public Shared Function 겑걞() As String
            Return "SxY0FHFODy93ShbfbnJd"
        End Function
    End Class
End Namespace
