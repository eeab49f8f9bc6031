' Runs a repair-billing form backed by a Firebase database through FireSharp. On load it fills the
' model list from a category node, reads the material prices and pulls extra model names from a
' REST API for autocomplete. Picking a model loads that model's prices into fields, and the
' calculate button turns the damage choices and part counts into a material total and a remainder.
' Saving copies the control values into snapshot fields, starts BackgroundWorker1 and posts a
' summary to a webhook. The worker then takes an NTP time stamp, advances the stored transaction
' counter and writes the record under the new ID.
Imports FireSharp.Config
Imports FireSharp.Response
Imports FireSharp.Interfaces
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports Yort.Ntp
Imports System.ComponentModel
Imports RestSharp
Imports Guna.UI2.WinForms

Public Class Main
    ''' <summary>
    ''' Prices for the chosen model (EngineC*, BodyC*, doorprice, windowprice, tyreprice) are filled in
    ''' when a model is picked. Material prices are filled in once at load.
    ''' </summary>
    Dim TransactionID As Integer = 0, rubberprice As Integer, glassprice As Integer, EngineC1 As Integer, EngineC2 As Integer, EngineC3 As Integer, EngineC4 As Integer, EngineC5 As Integer, BodyC1 As Integer, BodyC2 As Integer, BodyC3 As Integer, BodyC4 As Integer, BodyC5 As Integer
    ''' <summary>
    ''' Scrap is the per-door material price, paired with doorprice the way glassprice pairs with
    ''' windowprice and rubberprice with tyreprice.
    ''' </summary>
    Dim doorprice As Integer, windowprice As Integer, tyreprice As Integer, enginematerial1 As Integer, enginematerial2 As Integer, enginematerial3 As Integer, enginematerial4 As Integer, enginematerial5 As Integer, bodymaterial1 As Integer, bodymaterial2 As Integer, bodymaterial3 As Integer, bodymaterial4 As Integer, bodymaterial5 As Integer, Scrap As Integer
    Dim materialtotal As Integer = 0
    Dim profittotal As Integer = 0
    ''' <summary>
    ''' These are snapshots taken on the UI thread just before RunWorkerAsync. DoWork reads only
    ''' these fields and never the controls.
    ''' </summary>
    Dim vehiclename As Object, platenumber As Object, customer As Object, materialcost As Object, profit As Object, repaircost As Object, materialsused As Object, enginedamage As Object, bodydamage As Object
    ''' <summary>
    ''' Set by NtpTimeSync as 14 digits in yyyyMMddHHmmss order, from NTP time or from the local
    ''' clock if NTP fails.
    ''' </summary>
    Dim timeStamp As String
    ''' <summary>
    ''' LoadDatamaster only appends to this collection, so duplicate names across the three API
    ''' groups stay in it.
    ''' </summary>
    Dim modelnames As AutoCompleteStringCollection = New AutoCompleteStringCollection()
    ''' <summary>
    ''' The initializer runs once when the form is constructed, so later changes to Login.Uname
    ''' never reach saved records.
    ''' </summary>
    ReadOnly repairedBy As Object = Login.Uname

    ''' <summary>
    ''' The If operator uses the environment variable when it is set and falls back to the fixed
    ''' base path otherwise.
    ''' </summary>
    ReadOnly config As New FirebaseConfig With {
           .AuthSecret = "YOUR_FIREBASE_AUTH_SECRET",
           .BasePath = If(Environment.GetEnvironmentVariable("WELBEVAN_DATABASE"), "https://billing-db.example/")
       }
    ''' <summary>
    ''' Created in Main_Load. Every other handler calls it and relies on the load having run first.
    ''' </summary>
    Dim client As IFirebaseClient

    ''' <summary>
    ''' Fills the model combo first, then the material prices, then the autocomplete names, and last
    ''' puts the damage and count combos on their first entries. A Firebase failure aborts the rest
    ''' through the outer Catch.
    ''' </summary>
    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            client = New FireSharp.FirebaseClient(config)
            Dim res As FirebaseResponse
            res = client.Get("Dph3EMTaGNsVACeABMF")
            ' The node deserialises into a dictionary keyed by child key, and FetchData adds each
            ' value's Name to Guna2ComboBox1.
            Dim rec As Dictionary(Of String, GetCategory) = JsonConvert.DeserializeObject(Of Dictionary(Of String, GetCategory))(res.Body.ToString())
            FetchData(rec)
            Dim res_material As FirebaseResponse = client.Get("AJ5MkAs1wHQVLFNUkq0p")
            Dim rec_material As Dictionary(Of String, MaterialPrice) = JsonConvert.DeserializeObject(Of Dictionary(Of String, MaterialPrice))(res.Body.ToString())
            GetMaterialPrice(rec_material)
            ' The API call has its own Try, so if it fails only a dialog is shown and the combo
            ' resets below still run.
            Try
                Dim mRestClient = New RestSharp.RestClient()
                Dim mRestRequest = New RestSharp.RestRequest(Login.VehicleApi) With {.Method = Method.Get}
                Dim restResponse = mRestClient.Execute(mRestRequest)
                LoadDatamaster(restResponse)

            Catch ex As Exception
                Guna2MessageDialog1.Buttons = MessageDialogButtons.OK
                Guna2MessageDialog1.Show("WPq4LUxh6EtcBLk8QHMY")
                'Error Occured In Getting data from API
            End Try
            ' Guna2ComboBox1 is left without a selection, so no model prices are loaded until the
            ' user picks one.
            Guna2ComboBox2.SelectedIndex = 0
            Guna2ComboBox3.SelectedIndex = 0
            Guna2ComboBox6.SelectedIndex = 0
            Guna2ComboBox7.SelectedIndex = 0
            Guna2ComboBox8.SelectedIndex = 0
        Catch ex As Exception
            Guna2MessageDialog1.Buttons = MessageDialogButtons.OK
            Guna2MessageDialog1.Show(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' response is typed As Object, so .Content is late-bound. The loops read the Name of each item
    ''' in arrays A, B and M under ROOT_KEY. If any of them is missing, an exception is thrown,
    ''' names already added stay in modelnames, and the autocomplete source is not assigned.
    ''' </summary>
    Private Sub LoadDatamaster(ByVal response As Object)
        Try
            Dim root As JToken = JToken.Parse(response.Content)("ROOT_KEY")

            For Each item As JToken In root("A")
                modelnames.Add(item("Name").ToString())
            Next
            For Each item As JToken In root("B")
                modelnames.Add(item("Name").ToString())
            Next

            For Each item As JToken In root("M")
                modelnames.Add(item("Name").ToString())
            Next
            Guna2TextBox1.AutoCompleteCustomSource = modelnames
        Catch ex As Exception
            Guna2MessageDialog1.Buttons = MessageDialogButtons.OK
            Guna2MessageDialog1.Show(ex.ToString())
            'Error occured in retrieving main material API
        End Try
    End Sub

    ''' <summary>
    ''' The numeric boxes receive the Integer 0, which is converted to the text "0". If
    ''' Guna2ComboBox1 moves to index 0 from another index, its SelectedIndexChanged handler runs
    ''' and loads that first model's prices.
    ''' </summary>
    Private Sub Guna2GradientButton2_Click(sender As Object, e As EventArgs) Handles Guna2GradientButton2.Click
        TransactionID = 0
        Guna2TextBox1.Text = "" 'Model Name
        Guna2TextBox2.Text = "" 'Plate Number
        Guna2TextBox7.Text = ""
        Guna2TextBox3.Text = 0
        Guna2TextBox4.Text = 0
        Guna2TextBox5.Text = 0

        Guna2TextBox6.Text = ""

        Guna2ComboBox1.SelectedIndex = 0
        Guna2ComboBox2.SelectedIndex = 0
        Guna2ComboBox3.SelectedIndex = 0
        Guna2ComboBox6.SelectedIndex = 0
        Guna2ComboBox7.SelectedIndex = 0
        Guna2ComboBox8.SelectedIndex = 0
    End Sub

    Private Sub Guna2GradientButton1_Click(sender As Object, e As EventArgs) Handles Guna2GradientButton1.Click
        ' Guna2ComboBox2 and Guna2ComboBox3 are not checked here, only the seven text fields and
        ' the model combo.
        If String.IsNullOrWhiteSpace(Guna2TextBox1.Text) OrElse String.IsNullOrWhiteSpace(Guna2TextBox2.Text) OrElse String.IsNullOrWhiteSpace(Guna2TextBox3.Text) OrElse String.IsNullOrWhiteSpace(Guna2TextBox4.Text) OrElse String.IsNullOrWhiteSpace(Guna2TextBox5.Text) OrElse String.IsNullOrWhiteSpace(Guna2TextBox6.Text) OrElse String.IsNullOrWhiteSpace(Guna2TextBox7.Text) OrElse String.IsNullOrWhiteSpace(Guna2ComboBox1.Text) Then
            Guna2MessageDialog1.Buttons = MessageDialogButtons.OK
            Guna2MessageDialog1.Show("One Or More Field Is Empty! Please Ensure That All The Flags Are Filled Before Submitting The Record") 'one or more field is empty
        Else
            If Login.Internetstatus() Then
                Guna2MessageDialog1.Buttons = MessageDialogButtons.YesNo
                Dim messageresult As MsgBoxResult = Guna2MessageDialog1.Show("Save & Create Reciept?", "Warning")
                If messageresult = MsgBoxResult.Yes Then
                    ' Disabled for the duration of the save and re-enabled in RunWorkerCompleted.
                    Login.Guna2ControlBox1.Enabled = False
                    ' If a save is still running, a second click only requests cancellation and
                    ' returns. The control box is re-enabled when the running worker completes.
                    If BackgroundWorker1.IsBusy Then
                        BackgroundWorker1.CancelAsync()
                        Exit Sub
                    Else
                        ' The combined name keeps a trailing space after the model text.
                        vehiclename = Guna2TextBox1.Text + " " + Guna2ComboBox1.Text + " "
                        platenumber = Guna2TextBox2.Text
                        customer = Guna2TextBox7.Text
                        materialcost = Guna2TextBox3.Text
                        profit = Guna2TextBox4.Text
                        repaircost = Guna2TextBox5.Text
                        enginedamage = Guna2ComboBox2.Text
                        bodydamage = Guna2ComboBox3.Text
                        materialsused = Guna2TextBox6.Text
                        BackgroundWorker1.RunWorkerAsync()
                        Guna2WinProgressIndicator1.Visible = True
                        Guna2WinProgressIndicator1.Start()
                        ' The webhook message is built straight from the controls and is sent
                        ' right after the worker starts, whatever the worker's outcome.
                        Dim webHook As New dWebHook
                        webHook.WebHook = Login.Webhk
                        webHook.SendMessage("**Mosleys Billing Reciept for** " + Guna2TextBox1.Text + " " + Guna2ComboBox1.Text + "  **Plate Number** " + Guna2TextBox2.Text + " **Customer** " + Guna2TextBox7.Text + " **Material Cost** " + Guna2TextBox3.Text + " **Profit** " + Guna2TextBox4.Text + " **Total Paid** " + Guna2TextBox5.Text + " **Engine Damage** " + Guna2ComboBox2.Text + " **Body Damage** " + Guna2ComboBox3.Text + " **MaterialsUsed** " + Guna2TextBox6.Text + " **By** " + Login.DiscordId.ToString())
                    End If
                End If
            Else
                Guna2MessageDialog1.Buttons = MessageDialogButtons.OK
                Guna2MessageDialog1.Show("Failed To Connect To Internet! Please Check Your Internet Connection Then Try Again")
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads the category node for the chosen model by appending its name to the path prefix, then
    ''' copies that model's repair and part prices into the fields used by the calculate button. If
    ''' the read fails, the fields keep the previous model's prices.
    ''' </summary>
    Private Sub Guna2ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Guna2ComboBox1.SelectedIndexChanged
        Try
            Dim res As FirebaseResponse = client.Get("IQitmvUk03PZPNh9CoGM" & Guna2ComboBox1.Text)
            Dim result As GetCategory = res.ResultAs(Of GetCategory)()
            EngineC1 = result.Engine1
            EngineC2 = result.Engine2
            EngineC3 = result.Engine3
            EngineC4 = result.Engine4
            EngineC5 = result.Engine5
            BodyC1 = result.Body1
            BodyC2 = result.Body2
            BodyC3 = result.Body3
            BodyC4 = result.Body4
            BodyC5 = result.Body5
            doorprice = result.Door
            windowprice = result.Window
            tyreprice = result.Tyre
            Guna2ComboBox2.Enabled = True
            Guna2ComboBox3.Enabled = True
            Guna2ComboBox6.Enabled = True
            Guna2ComboBox7.Enabled = True
            Guna2ComboBox8.Enabled = True

            ' For these two models the door and window combos are set to their first entry and
            ' locked, so later calculations take no door or window count for them.
            If Guna2ComboBox1.Text = "Bentley Crew Ute" Or Guna2ComboBox1.Text = "V8 Crew Cab Ute" Then
                Guna2ComboBox6.SelectedIndex = 0
                Guna2ComboBox7.SelectedIndex = 0
                Guna2ComboBox6.Enabled = False
                Guna2ComboBox7.Enabled = False
            End If
        Catch ex As Exception
            Guna2MessageDialog1.Buttons = MessageDialogButtons.OK
            Guna2MessageDialog1.Show(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Fills the material-price fields from its own Get of the material node and ResultAs, rather
    ''' than from the records argument. Failures are shown in a dialog and leave the fields as they
    ''' were.
    ''' </summary>
    Public Sub GetMaterialPrice(records As Dictionary(Of String, MaterialPrice))
        Try
            Dim res As FirebaseResponse = client.Get("AJ5MkAs1wHQVLFNUkq0p")
            Dim result As MaterialPrice = res.ResultAs(Of MaterialPrice)
            glassprice = result.Glass
            rubberprice = result.Rubber
            Scrap = result.Scrap
            enginematerial1 = result.EMC1
            enginematerial2 = result.EMC2
            enginematerial3 = result.EMC3
            enginematerial4 = result.EMC4
            enginematerial5 = result.EMC5
            bodymaterial1 = result.BMC1
            bodymaterial2 = result.BMC2
            bodymaterial3 = result.BMC3
            bodymaterial4 = result.BMC4
            bodymaterial5 = result.BMC5
        Catch ex As Exception
            Guna2MessageDialog1.Buttons = MessageDialogButtons.OK
            Guna2MessageDialog1.Show(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Adds names in dictionary enumeration order, with no check for duplicates. A Nothing
    ''' dictionary throws, and Main_Load's outer Catch handles it.
    ''' </summary>
    Public Sub FetchData(records As Dictionary(Of String, GetCategory))
        For Each item As KeyValuePair(Of String, GetCategory) In records

            Guna2ComboBox1.Items.Add(item.Value.Name)

        Next
    End Sub

    ''' <summary>
    ''' materialtotal collects material cost (shown in Guna2TextBox3), and profittotal collects the
    ''' remainder (Guna2TextBox4). Their sum is the total.
    ''' </summary>
    Private Sub Guna2GradientButton3_Click(sender As Object, e As EventArgs) Handles Guna2GradientButton3.Click
        ' Resetting first makes repeated clicks recompute from scratch instead of accumulating.
        materialtotal = 0
        profittotal = 0
        Guna2TextBox6.Text = ""
        ' "None" adds nothing. Text that matches none of the five labels below is still added to
        ' the description but adds no cost.
        If Guna2ComboBox2.Text = "None" Then
        Else
            Guna2TextBox6.Text += Guna2ComboBox2.Text + " Engine Repaint "
            If Guna2ComboBox2.Text = "Repainted" Then
                profittotal += EngineC1
                materialtotal += enginematerial1
            ElseIf Guna2ComboBox2.Text = "Crumpled" Then
                profittotal += EngineC2
                materialtotal += enginematerial2
            ElseIf Guna2ComboBox2.Text = "Multiple Damage" Then
                profittotal += EngineC3
                materialtotal += enginematerial3
            ElseIf Guna2ComboBox2.Text = "Repainted Engine & Crumpled Body" Then
                profittotal += EngineC4
                materialtotal += enginematerial4
            ElseIf Guna2ComboBox2.Text = "Repainted Engine & Multiple Damage on Body" Then
                profittotal += EngineC5
                materialtotal += enginematerial5
            End If
        End If

        If Guna2ComboBox3.Text = "None" Then
        Else
            Guna2TextBox6.Text += Guna2ComboBox3.Text + " Body Repair "
            ' The body choice is compared against the same five labels as the engine choice, each
            ' mapped to the matching BodyC and bodymaterial pair.
            If Guna2ComboBox3.Text = "Repainted" Then
                profittotal += BodyC1
                materialtotal += bodymaterial1
            ElseIf Guna2ComboBox3.Text = "Crumpled" Then
                profittotal += BodyC2
                materialtotal += bodymaterial2
            ElseIf Guna2ComboBox3.Text = "Multiple Damage" Then
                profittotal += BodyC3
                materialtotal += bodymaterial3
            ElseIf Guna2ComboBox3.Text = "Repainted Engine & Crumpled Body" Then
                profittotal += BodyC4
                materialtotal += bodymaterial4
            ElseIf Guna2ComboBox3.Text = "Repainted Engine & Multiple Damage on Body" Then
                profittotal += BodyC5
                materialtotal += bodymaterial5
            End If
        End If

        ' The text is compared with the integer 0 by late-bound numeric conversion. A blank or
        ' non-numeric entry raises an InvalidCastException, which this handler does not catch.
        If Guna2ComboBox6.Text = 0 Then
        Else
            Guna2TextBox6.Text += Guna2ComboBox6.Text + " Doors "
            ' For counts, the total is always count × unit price, split into material and
            ' remainder. For example, 2 doors with doorprice = 500 and Scrap = 100 give material 200
            ' and remainder 1000 − 200 = 800, for a total of 1000.
            materialtotal += CInt(Guna2ComboBox6.Text) * Scrap
            profittotal += (Guna2ComboBox6.Text * doorprice) - (CInt(Guna2ComboBox6.Text) * Scrap)
        End If

        If Guna2ComboBox7.Text = 0 Then
        Else
            Guna2TextBox6.Text += Guna2ComboBox7.Text + " Windows "
            ' For example, 3 windows with windowprice = 300 and glassprice = 50 give material 150
            ' and a remainder of 900 − 150 = 750.
            materialtotal += CInt(Guna2ComboBox7.Text) * glassprice
            profittotal += (Guna2ComboBox7.Text * windowprice) - (CInt(Guna2ComboBox7.Text) * glassprice)
        End If
        If Guna2ComboBox8.Text = 0 Then
        Else
            Guna2TextBox6.Text += Guna2ComboBox8.Text + " Tyres "
            ' Tyres follow the same split, with rubberprice as the per-unit material price.
            materialtotal += CInt(Guna2ComboBox8.Text) * rubberprice
            profittotal += (Guna2ComboBox8.Text * tyreprice) - (CInt(Guna2ComboBox8.Text) * rubberprice)
        End If

        ' The Integer totals are converted to text for the three boxes, and the save handler later
        ' copies them as strings into the record.
        Guna2TextBox3.Text = materialtotal
        Guna2TextBox4.Text = profittotal
        Guna2TextBox5.Text = materialtotal + profittotal

    End Sub

    ''' <summary>
    ''' Runs on the UI thread after DoWork finishes, successfully or not, and undoes the indicator
    ''' and control-box changes made by the save handler.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Guna2WinProgressIndicator1.Stop()
        Guna2WinProgressIndicator1.Visible = False
        Login.Guna2ControlBox1.Enabled = True
    End Sub

    ''' <summary>
    ''' Asks an NTP server for the time, converts the UTC result to a configured time zone and
    ''' formats it. On any failure it uses the local clock instead and shows the error through
    ''' Invoke, since it is called from the worker thread.
    ''' </summary>
    Private Async Function NtpTimeSync() As Task
        Try
            Dim ntpClient = New NtpClient("fF1QI0tCO8iSW4Ap4mzH")
            Dim result As RequestTimeResult = Await ntpClient.RequestTimeAsync()
            Dim currentTime As DateTime = TimeZoneInfo.ConvertTimeFromUtc(result.NtpTime, TimeZoneInfo.FindSystemTimeZoneById("nfnaQB0Q9qXlTLOos1kR"))
            timeStamp = currentTime.ToString("yyyyMMddHHmmss")
        Catch ex As Exception
            timeStamp = DateTime.Now.ToString("yyyyMMddHHmmss")
            Guna2MessageDialog1.Buttons = MessageDialogButtons.OK
            Invoke(Sub() Guna2MessageDialog1.Show(ex.ToString()))
        End Try
    End Function

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Try
            ' Blocking here makes sure timeStamp is set before the record is built. NtpTimeSync
            ' catches its own exceptions, so this wait does not fail because of NTP.
            NtpTimeSync().Wait()
            ' For example, a stored counter of 41 becomes TransactionID 42, so the record gets TID
            ' "42" and the counter is stored as 42.
            Dim res As FirebaseResponse = client.Get("JPU-cNt-8IhCQ9AKi-ZO")
            Dim stored As Transaction = res.ResultAs(Of Transaction)()
            TransactionID = stored.Transaction_ID
            TransactionID = TransactionID + 1
            Dim record As InsData = New InsData()
            record.Vehicle_Name = vehiclename
            record.Vehicle_Plate_Number = platenumber
            record.Customer_Name = customer
            record.Material_Price = materialcost
            record.Profit = profit
            record.Repair_Cost = repaircost
            record.Repaired_By = repairedBy
            record.Engine_Damage = enginedamage
            record.Body_Damage = bodydamage
            record.Materials_Used = materialsused
            record.TimeStamp = timeStamp
            record.TID = TransactionID.ToString
            Dim counter As Transaction = New Transaction()
            counter.Transaction_ID = TransactionID
            ' The counter is written before the record, which is stored under the list node that
            ' AdminMain reads, keyed by the new ID.
            client.Set("JPU-cNt-8IhCQ9AKi-ZO", counter)
            client.Set("寿/" & TransactionID.ToString, record)
            ' The dialog is shown through Invoke because DoWork runs off the UI thread.
            Guna2MessageDialog1.Buttons = MessageDialogButtons.OK
            Invoke(Sub() Guna2MessageDialog1.Show("QB1SiOzFp2R6KXxe9gUO"))
        Catch ex As Exception
            Guna2MessageDialog1.Buttons = MessageDialogButtons.OK
            Invoke(Sub() Guna2MessageDialog1.Show(ex.ToString()))
        End Try
    End Sub
End Class
