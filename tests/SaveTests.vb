Imports Newtonsoft.Json.Linq

''' <summary>
''' Drives a mechanic's receipt save end to end on the UI thread, then checks the dialogs shown, the
''' stored record, the transaction counter and the posted message. The counter starts so that the
''' first save takes id 42.
''' </summary>
Public Class SaveTests
    Inherits ProgramTest

    Private Const Question As String = "Save & Create Reciept?"

    ''' <summary>Signs in a mechanic and fills in a receipt for 2 doors on a Falcon Sedan.</summary>
    Private Shared Function FilledMain(plate As String) As Global.WelbeVan.Main
        SignIn("mechanic", "mechanic123")
        Dim main = Forms.Main
        main.Guna2TextBox1.Text = "Astra"
        main.Guna2TextBox2.Text = plate
        main.Guna2TextBox7.Text = "Jo Driver"
        main.Guna2ComboBox1.SelectedIndex = 2
        main.Guna2ComboBox6.SelectedIndex = 2
        main.Guna2GradientButton3.PerformClick()
        Return main
    End Function

    ''' <summary>
    ''' Clicks save and waits until the progress indicator hides, so the checks after it see a
    ''' finished save instead of racing it.
    ''' </summary>
    Private Shared Sub Save(main As Global.WelbeVan.Main)
        main.Guna2GradientButton1.PerformClick()
        WaitFor(Function() Not main.Guna2WinProgressIndicator1.Visible)
    End Sub

    <Fact>
    Public Sub SaveWritesTheRecordAndRaisedCounterAndPostsTheChatMessage()
        Dim duringSave As Boolean
        ' The hook runs as each message is shown. When this message appears, it records whether
        ' the login control box is disabled and the progress indicator is still visible.
        WhileShown = Sub(text) If text = "QB1SiOzFp2R6KXxe9gUO" Then duringSave = Not Forms.Login.Guna2ControlBox1.Enabled AndAlso Forms.Main.Guna2WinProgressIndicator1.Visible
        OnUiThread(
            Sub()
                Dim main = FilledMain("WBV 100")
                Save(main)
                Assert.True(Forms.Login.Guna2ControlBox1.Enabled)
            End Sub)
        Assert.True(duringSave)
        ' The confirmation question must be the first dialog of a save.
        Assert.Equal(Question, Shown.First())
        Assert.Contains(Global.App.Strings.StringPool.겑걱(), Shown)
        Assert.Contains("QB1SiOzFp2R6KXxe9gUO", Shown)
        Assert.Empty(ShownOffThread)
        ' One save moves the counter to 42, and the record is stored under a key ending in that
        ' id.
        Assert.Equal(42, CInt(Read("JPU-cNt-8IhCQ9AKi-ZO")("Transaction_ID")))
        Dim record = Read("寿/42")
        ' Profit is the repair cost minus the material price: 1000 - 200 = 800.
        Assert.Equal({"Astra Falcon Sedan ", "WBV 100", "Jo Driver", "mechanic", "2 Doors ", "200", "800", "1000", "None", "None", "42"},
                     {"Vehicle_Name", "Vehicle_Plate_Number", "Customer_Name", "Repaired_By", "Materials_Used", "Material_Price", "Profit", "Repair_Cost", "Engine_Damage", "Body_Damage", "TID"}.Select(Function(field) CStr(record(field))))
        Assert.Matches("^\d{14}$", CStr(record("TimeStamp")))
        ' Single fails unless exactly one message was posted.
        Dim posted = CType(Read("08GKkXrA4e74STGegg1A"), JObject).Properties().Single().Value
        ' The message ends with the mechanic's Discord id, 100200300, the same value the sign-in
        ' test expects to be loaded for this user.
        Assert.Equal("**Mosleys Billing Reciept for** Astra Falcon Sedan  **Plate Number** WBV 100 **Customer** Jo Driver **Material Cost** 200 **Profit** 800 **Total Paid** 1000 **Engine Damage** None **Body Damage** None **MaterialsUsed** 2 Doors  **By** 100200300", CStr(posted(Global.App.Strings.StringPool.겑겓())))
    End Sub

    <Fact>
    Public Sub TwoSavesGetTheNextIdsAndAdminListsAndDeletesThem()
        OnUiThread(
            Sub()
                Dim main = FilledMain("WBV 100")
                Save(main)
                main.Guna2TextBox2.Text = "WBV 200"
                Save(main)
                Forms.Login = Nothing
                Forms.Main = Nothing
                SignIn("admin", "admin123")
                Dim grid = Forms.AdminMain.Guna2DataGridView1
                ' Id 41 is already present before the test, and the two saves add 42 and 43.
                Assert.Equal({"41", "42", "43"}, Listed(grid))
                grid.ClearSelection()
                ' Row 1 holds id 42, the first save.
                grid.Rows(1).Selected = True
                Forms.AdminMain.Guna2GradientButton3.PerformClick()
                Assert.Equal({"41", "43"}, Listed(grid))
                Assert.Equal("WBV 200", grid.Rows(1).Cells(2).Value)
            End Sub)
        ' The counter stays at 43 after the delete.
        Assert.Equal(43, CInt(Read("JPU-cNt-8IhCQ9AKi-ZO")("Transaction_ID")))
    End Sub

    <Fact>
    Public Sub SaveIsStoppedByAnEmptyFieldAQuietDatabaseOrANo()
        OnUiThread(
            Sub()
                Dim main = FilledMain("")
                main.Guna2GradientButton1.PerformClick()
                Assert.StartsWith("One Or More Field Is Empty!", Shown.Last())
                main.Guna2TextBox2.Text = "WBV 100"
                Reply = DialogResult.No
                main.Guna2GradientButton1.PerformClick()
                Assert.Equal(Question, Shown.Last())
                StopDatabase()
                main.Guna2GradientButton1.PerformClick()
                Assert.StartsWith("Failed To Connect To Internet!", Shown.Last())
                ' There are three messages in all: the empty-field warning, the one question and
                ' the connection failure. With the database stopped, the question is not shown
                ' again, so the connection check runs before it.
                Assert.Equal(3, Shown.Count)
                Assert.True(Forms.Login.Guna2ControlBox1.Enabled)
            End Sub)
    End Sub
End Class
