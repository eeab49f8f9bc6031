Namespace My
    Partial Friend Class MyApplication
        ''' <summary>
        ''' The program starts on the sign-in form, which then hosts Main or AdminMain.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            MainForm = Global.WelbeVan.Login
        End Sub
    End Class
End Namespace
