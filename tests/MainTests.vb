''' <summary>
''' Signs in the mechanic account and drives Main's model list, damage lists and buttons. It checks
''' the four boxes that Totals reads: the picks' description, the material part, the remainder and
''' their sum. Index 2 of the model list is Falcon Sedan, on which every damage list stays enabled;
''' indices 0 and 1 are the utes. Each pick's price splits into a material share and a remainder.
''' Guna2GradientButton3 sums each part over all picks, for example two doors give 200 and 800,
''' totalling 1000.
''' </summary>
Public Class MainTests
    Inherits ProgramTest

    ''' <summary>Signs in a mechanic and picks the model at the given index of the model list.</summary>
    Private Shared Function MainWithModel(model As Integer) As Global.WelbeVan.Main
        SignIn("mechanic", "mechanic123")
        Dim main = Forms.Main
        ' Setting SelectedIndex raises the model change, which loads that model's prices and
        ' enables the damage lists.
        main.Guna2ComboBox1.SelectedIndex = model
        Return main
    End Function

    Private Shared Function Totals(main As Global.WelbeVan.Main) As String()
        Return {main.Guna2TextBox6.Text, main.Guna2TextBox3.Text, main.Guna2TextBox4.Text, main.Guna2TextBox5.Text}
    End Function

    <Fact>
    Public Sub LoadFillsTheModelsSuggestionsAndDamageLists()
        OnUiThread(
            Sub()
                SignIn("mechanic", "mechanic123")
                Dim main = Forms.Main
                Assert.Equal({"Bentley Crew Ute", "V8 Crew Cab Ute", "Falcon Sedan", "Hilux Van"}, main.Guna2ComboBox1.Items.Cast(Of String)())
                Assert.Equal({"Astra", "Accord", "Bravo", "Boxer", "Mustang", "Megane"}, main.Guna2TextBox1.AutoCompleteCustomSource.Cast(Of String)())
                ' Until a model is picked, every damage list sits on entry 0 and is disabled, so
                ' no price can be added without a model.
                For Each damageList In {main.Guna2ComboBox2, main.Guna2ComboBox3, main.Guna2ComboBox6, main.Guna2ComboBox7, main.Guna2ComboBox8}
                    Assert.Equal(0, damageList.SelectedIndex)
                    Assert.False(damageList.Enabled)
                Next
                Assert.Empty(Shown)
            End Sub)
    End Sub

    <Fact>
    Public Sub PickingAModelReadsItsPricesAndEnablesTheDamageLists()
        OnUiThread(
            Sub()
                Dim main = MainWithModel(2)
                Assert.All({main.Guna2ComboBox2, main.Guna2ComboBox3, main.Guna2ComboBox6, main.Guna2ComboBox7, main.Guna2ComboBox8}, Sub(list) Assert.True(list.Enabled))
                main.Guna2ComboBox8.SelectedIndex = 1
                main.Guna2GradientButton3.PerformClick()
                ' Falcon Sedan's tyre costs 150, of which the rubber is 50.
                Assert.Equal({"1 Tyres ", "50", "100", "150"}, Totals(main))
            End Sub)
    End Sub

    <Fact>
    Public Sub UteModelsResetAndDisableTheDoorAndWindowCounts()
        OnUiThread(
            Sub()
                Dim main = MainWithModel(2)
                ' Door and window counts are set first, so the test shows that switching to a ute
                ' clears counts already chosen and disables those two lists. Going back to index 2
                ' must enable them again.
                For Each ute In {0, 1}
                    main.Guna2ComboBox6.SelectedIndex = 2
                    main.Guna2ComboBox7.SelectedIndex = 3
                    main.Guna2ComboBox1.SelectedIndex = ute
                    Assert.Equal({0, 0}, {main.Guna2ComboBox6.SelectedIndex, main.Guna2ComboBox7.SelectedIndex})
                    Assert.Equal({False, False, True, True, True}, {main.Guna2ComboBox6.Enabled, main.Guna2ComboBox7.Enabled, main.Guna2ComboBox2.Enabled, main.Guna2ComboBox3.Enabled, main.Guna2ComboBox8.Enabled})
                    main.Guna2ComboBox1.SelectedIndex = 2
                    Assert.True(main.Guna2ComboBox6.Enabled)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub AddMaterialSplitsEveryPickIntoMaterialAndRemainder()
        OnUiThread(
            Sub()
                Dim main = MainWithModel(2)
                main.Guna2ComboBox2.SelectedIndex = 2 ' Crumpled: 1500, of which material 300
                main.Guna2ComboBox3.SelectedIndex = 3 ' Multiple Damage: 1600, of which material 350
                main.Guna2ComboBox6.SelectedIndex = 2 ' doors at 500, scrap 100
                main.Guna2ComboBox7.SelectedIndex = 1 ' windows at 300, glass 80
                main.Guna2ComboBox8.SelectedIndex = 4 ' tyres at 150, rubber 50
                main.Guna2GradientButton3.PerformClick()
                ' Material is 300 + 350 + 2×100 + 80 + 4×50 = 1130. The remainder is 1500 + 1600 +
                ' 2×400 + 220 + 4×100 = 4520, where the engine and body figures noted above are
                ' remainders, as the per-choice test shows. The sum is 5650. Each label is
                ' followed by a space, in the order engine, body, doors, windows, tyres.
                Assert.Equal({"Crumpled Engine Repaint Multiple Damage Body Repair 2 Doors 1 Windows 4 Tyres ", "1130", "4520", "5650"}, Totals(main))
            End Sub)
    End Sub

    <Fact>
    Public Sub AddMaterialPricesEachDamageChoiceOnItsOwn()
        OnUiThread(
            Sub()
                Dim main = MainWithModel(2)
                For choice = 1 To 5
                    ' The other list goes back to 0 so that each click prices one choice alone.
                    ' Choice c of the engine list gives material 100+100c and remainder 500+500c;
                    ' for example, 2 gives 300 and 1500. Choice c of the body list gives 50+100c
                    ' and 400+400c; for example, 3 gives 350 and 1600.
                    main.Guna2ComboBox3.SelectedIndex = 0
                    main.Guna2ComboBox2.SelectedIndex = choice
                    main.Guna2GradientButton3.PerformClick()
                    Assert.Equal({CStr(100 + 100 * choice), CStr(500 + 500 * choice)}, Totals(main).Skip(1).Take(2))
                    main.Guna2ComboBox2.SelectedIndex = 0
                    main.Guna2ComboBox3.SelectedIndex = choice
                    main.Guna2GradientButton3.PerformClick()
                    Assert.Equal({CStr(50 + 100 * choice), CStr(400 + 400 * choice)}, Totals(main).Skip(1).Take(2))
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub AddMaterialAgainRebuildsTheDoorExample()
        OnUiThread(
            Sub()
                Dim main = MainWithModel(2)
                main.Guna2ComboBox6.SelectedIndex = 2
                main.Guna2GradientButton3.PerformClick()
                ' Two clicks give the same totals as one, so the button rebuilds the totals from
                ' the current picks. Adding onto the last result would give 400, 1600 and 2000.
                main.Guna2GradientButton3.PerformClick()
                Assert.Equal({"2 Doors ", "200", "800", "1000"}, Totals(main))
            End Sub)
    End Sub

    <Fact>
    Public Sub ResetFormPutsTheFieldsBack()
        OnUiThread(
            Sub()
                Dim main = MainWithModel(2)
                main.Guna2TextBox1.Text = "Astra"
                main.Guna2TextBox2.Text = "WBV 100"
                main.Guna2TextBox7.Text = "Jo Driver"
                main.Guna2ComboBox2.SelectedIndex = 1
                main.Guna2ComboBox8.SelectedIndex = 2
                main.Guna2GradientButton3.PerformClick()
                main.Guna2GradientButton2.PerformClick()
                ' Reset empties the text fields and the description and sets each amount to 0. It
                ' puts every list back on entry 0, the model list included.
                Assert.Equal({"", "", ""}, {main.Guna2TextBox1.Text, main.Guna2TextBox2.Text, main.Guna2TextBox7.Text})
                Assert.Equal({"", "0", "0", "0"}, Totals(main))
                Assert.All({main.Guna2ComboBox1, main.Guna2ComboBox2, main.Guna2ComboBox3, main.Guna2ComboBox6, main.Guna2ComboBox7, main.Guna2ComboBox8}, Sub(list) Assert.Equal(0, list.SelectedIndex))
            End Sub)
    End Sub
End Class
