Imports System.IO
Imports System.Net
Imports System.Text
Imports iTextSharp.text.pdf
Imports Newtonsoft.Json.Linq

''' <summary>
''' Signs in with the admin account from the data file and drives AdminMain's records grid and its
''' Refresh, Export and Delete buttons. Results are checked both on the grid and in the test
''' database.
''' </summary>
Public Class AdminTests
    Inherits ProgramTest

    ''' <summary>
    ''' PUTs raw JSON straight into the test database, past the program. A test can therefore add a
    ''' record the open form has not loaded yet. The node at that path is replaced whole.
    ''' </summary>
    Private Shared Sub Write(node As String, json As String)
        Using web As New WebClient With {.Encoding = Encoding.UTF8}
            web.UploadString(Database & node & ".json", "PUT", json)
        End Using
    End Sub

    <Fact>
    Public Sub GridListsTheRecordsWithTheTidLastAndRefreshReplacesThem()
        OnUiThread(
            Sub()
                SignIn("admin", "admin123")
                Dim grid = Forms.AdminMain.Guna2DataGridView1
                ' The first row comes from the data file's record with TID 41. Its twelve cells
                ' follow the grid's column order, with the TID in the last cell, which is the one
                ' Listed reads.
                Assert.Equal({"mechanic", "Mustang Falcon Sedan ", "WBV 041", "Jo Driver", "2 Doors ", "200", "800", "1000", "None", "None", "20261201093000", "41"},
                             grid.Rows(0).Cells.Cast(Of DataGridViewCell)().Select(Function(cell) CStr(cell.Value)))
                ' This record is added behind the form's back, so the grid can only show it after
                ' Guna2GradientButton2 reloads.
                Write("寿/50", "{""TID"":""50"",""Vehicle_Plate_Number"":""WBV 050""}")
                Forms.AdminMain.Guna2GradientButton2.PerformClick()
                ' Exactly 41 and 50 are listed, so the reload replaced the old rows instead of
                ' appending to them, which would give 41, 41, 50.
                Assert.Equal({"41", "50"}, Listed(grid))
                ' No dialog was shown during sign-in, the first load or the reload.
                Assert.Empty(Shown)
            End Sub)
    End Sub

    <Fact>
    Public Sub ExportWritesTheGridAsAPdfTableIntoThePickedFolder()
        ' A fresh, empty folder that the dialog answerer hands to the folder picker that Export
        ' opens.
        PickedFolder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(PickedFolder)
        OnUiThread(
            Sub()
                SignIn("admin", "admin123")
                Forms.AdminMain.Guna2GradientButton1.PerformClick()
            End Sub)
        Assert.Equal({"屮"}, Shown)
        ' Reads the raw content stream of the PDF's first page. PDF text operators keep strings in
        ' parentheses, so each cell value is searched for as (value).
        Dim page = Encoding.ASCII.GetString(New PdfReader(PickedFolder & "下").GetPageContent(1))
        Assert.Contains("(WBV 041)", page)
        Assert.Contains("(20261201093000)", page)
    End Sub

    <Fact>
    Public Sub DeleteRemovesOnlyTheSelectedRecordAfterAYes()
        ' A second record lets the test tell deleting the selected row apart from deleting every
        ' row.
        Write("寿/50", "{""TID"":""50""}")
        OnUiThread(
            Sub()
                SignIn("admin", "admin123")
                Dim grid = Forms.AdminMain.Guna2DataGridView1
                ' With no row selected, Delete shows exactly one dialog and removes nothing.
                grid.ClearSelection()
                Forms.AdminMain.Guna2GradientButton3.PerformClick()
                Assert.Equal({"每"}, Shown)
                grid.Rows(1).Selected = True
                ' Answering No to the confirmation must leave both rows in place.
                Reply = DialogResult.No
                Forms.AdminMain.Guna2GradientButton3.PerformClick()
                Assert.Equal({"41", "50"}, Listed(grid))
                Reply = DialogResult.Yes
                grid.Rows(1).Selected = True
                Forms.AdminMain.Guna2GradientButton3.PerformClick()
                Assert.Equal({"41"}, Listed(grid))
            End Sub)
        ' Checked in the database itself: a GET of the removed node answers null, while the other
        ' record is still an object.
        Assert.Equal(JTokenType.Null, Read("寿/50").Type)
        Assert.Equal(JTokenType.Object, Read("寿/41").Type)
    End Sub
End Class
