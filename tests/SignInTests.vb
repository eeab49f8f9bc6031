''' <summary>
''' Checks sign-in through the login form. A mechanic gets the Main form embedded in the login
''' window, an admin gets AdminMain with its grid, and bad credentials show an error code and open
''' nothing. Each case runs on the UI thread and checks the messages collected in Shown.
''' UserData.IsEqual and ShowError are also driven directly: ShowError is called right after each
''' IsEqual, and the code it shows depends on that comparison.
''' </summary>
Public Class SignInTests
    Inherits ProgramTest

    <Fact>
    Public Sub MechanicOpensMainWithItsModelList()
        OnUiThread(
            Sub()
                Dim login = SignIn("mechanic", "mechanic123")
                Assert.Contains(Forms.Main, login.Controls.Cast(Of Control)())
                Assert.True(Forms.Main.Visible)
                Assert.False(login.Guna2ShadowPanel1.Visible)
                Assert.Equal(4, Forms.Main.Guna2ComboBox1.Items.Count)
                ' The webhook and vehicle list point to files under the test database. The webhook
                ' file is the one the save tests read the posted message from.
                Assert.Equal({"mechanic", "100200300", Database & "08GKkXrA4e74STGegg1A.json", Database & "ezmodAGqEUeH7aGEt8il.json"},
                             {login.Uname, login.DiscordId, login.Webhk, login.VehicleApi})
                Assert.Empty(Shown)
            End Sub)
    End Sub

    <Fact>
    Public Sub AdminOpensAdminMainWithItsGrid()
        OnUiThread(
            Sub()
                Dim login = SignIn("admin", "admin123")
                Assert.Contains(Forms.AdminMain, login.Controls.Cast(Of Control)())
                Assert.DoesNotContain(login.Controls.Cast(Of Control)(), Function(c) TypeOf c Is Global.WelbeVan.Main)
                ' One row is present before any save.
                Assert.Equal(1, Forms.AdminMain.Guna2DataGridView1.Rows.Count)
                Assert.Empty(Shown)
            End Sub)
    End Sub

    <Fact>
    Public Sub WrongSignInsShowTheirErrorAndOpenNothing()
        OnUiThread(
            Sub()
                Dim login = SignIn("mechanic", "wrong")
                For Each attempt In {({"nobody", "mechanic123"}), ({"", ""}), ({"admin", ""})}
                    login.Guna2TextBox1.Text = attempt(0)
                    login.Guna2TextBox2.Text = attempt(1)
                    login.Guna2GradientButton1.PerformClick()
                Next
                ' The first wrong password gives Error_6, the unknown user and the empty pair each
                ' give Error_1, and admin with no password gives Error_6.
                Assert.Equal({"Error_6", "Error_1", "Error_1", "Error_6"}, Shown)
                Assert.True(login.Guna2ShadowPanel1.Visible)
                Assert.DoesNotContain(login.Controls.Cast(Of Control)(), Function(c) TypeOf c Is Form)
            End Sub)
    End Sub

    <Fact>
    Public Sub IsEqualNamesEachMismatchForShowError()
        OnUiThread(
            Sub()
                Dim stored As New Global.WelbeVan.UserData With {.username = "mechanic", .password = "mechanic123"}
                ' Nothing gives Error_1, a username that differs only in case gives Error_2, and a
                ' wrong password gives Error_6.
                Dim cases = {
                    (Nothing, "Error_1"),
                    (New Global.WelbeVan.UserData With {.username = "Mechanic", .password = "mechanic123"}, "Error_2"),
                    (New Global.WelbeVan.UserData With {.username = "mechanic", .password = "mechanic"}, "Error_6")}
                For Each c In cases
                    Assert.False(Global.WelbeVan.UserData.IsEqual(stored, c.Item1))
                    Global.WelbeVan.UserData.ShowError()
                    Assert.Equal(c.Item2, Shown.Last())
                Next
                Assert.True(Global.WelbeVan.UserData.IsEqual(stored, New Global.WelbeVan.UserData With {.username = "mechanic", .password = "mechanic123"}))
            End Sub)
    End Sub

    <Fact>
    Public Sub ControlBoxClosesTheProgram()
        OnUiThread(
            Sub()
                Dim login = SignIn("mechanic", "mechanic123")
                login.Guna2ControlBox1.PerformClick()
                Assert.True(login.IsDisposed)
            End Sub)
    End Sub
End Class
