Imports PlateHex

''' <summary>The fluid and plate user databases, user correlations and list.vb's list files.</summary>
Public Class DatabaseTests
    ''' <summary>
    ''' Each store keeps one line per record, and a record sits at the same line index in every
    ''' file, as DeletingAPlateKeepsTheOtherRecordAligned checks.
    ''' </summary>
    Private Shared ReadOnly StoreFiles() As String = {"usridf.txt", "usrunitf", "usrtinf", "usrtoutf", "usrcpf", "usrkf", "usrviscf", "usrdenf", "usrprf",
        "usrfoulf", "usrpmaxf", "usrwviscf", "usridp.txt", "usrunitp", "usrpmat", "usrgp", "usrcon", "usrframe", "usrarea", "usrvport", "usrhport",
        "usrpdia", "usrpthick", "usrchan", "usrtherm", "comppackedlen.txt", "manufacturer.txt", "angle.txt"}

    ''' <summary>
    ''' Every store is emptied and nudata.csv is deleted before Start, so records left by other
    ''' tests cannot shift line indexes or list entries.
    ''' </summary>
    Public Sub New()
        For Each store As String In StoreFiles
            File.WriteAllText(Path.Combine(Program.Folder, store), "")
        Next
        File.Delete(Path.Combine(Program.Folder, "nudata.csv"))
        Program.Start()
    End Sub

    ''' <summary>
    ''' An empty store reads as an empty array, which the Assert.Empty checks rely on.
    ''' </summary>
    Private Shared Function Lines(ByVal store As String) As String()
        Return File.ReadAllLines(Path.Combine(Program.Folder, store))
    End Function

    <Fact>
    Public Sub FluidFromSpecFormIsStoredListedLoadedAndDeleted()
        Ui.Run(Sub()
                   ' Opening comp from SpecForm's add-hot button presets SI units. The record is
                   ' named from the fluid and its temperature, "Water@90'C", and each value goes
                   ' to its own store.
                   Ui.Click(Forms.FormMain.Command2)
                   Ui.Click(Forms.SpecForm.AddHottoDBButton)
                   Assert.Equal("SI units", Forms.comp.Combo1.Text)
                   Ui.Click(Forms.comp.cmdAdd)
                   Assert.Equal({"Water@90'C"}, Lines("usridf.txt"))
                   Assert.Equal({"4180"}, Lines("usrcpf"))
                   Ui.Click(Forms.comp.cmdClose)
                   Forms.comp.Show()
                   Forms.comp.FluidsListBox.SelectedIndex = 0
                   ' The cold-side boxes are zeroed first so that loading the record as cold
                   ' visibly writes 90 and 0.663 into them.
                   Forms.SpecForm.TC1Text.Text = "0" : Forms.SpecForm.KCText.Text = "0"
                   Ui.Click(Forms.comp.LoadColdButton)
                   Assert.Equal("90", Forms.SpecForm.TC1Text.Text)
                   Assert.Equal("0.663", Forms.SpecForm.KCText.Text)
                   Ui.Click(Forms.comp.cmdDelete)
                   Assert.Empty(Forms.comp.FluidsListBox.Items)
                   Assert.Empty(Lines("usrcpf"))
                   ' The four messages must appear in this order, one for each user step.
                   Assert.Equal({"Click on the add button to store this information", "Water@90'C has been saved!", "Water@90'C Loaded",
                                 "Water@90'C has been deleted!"}, Ui.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub FluidWithoutANameIsNotStored()
        Ui.Run(Sub()
                   Forms.comp.Show()
                   Ui.Click(Forms.comp.cmdAdd)
                   Assert.Equal("Please Enter the fluid name", Ui.Messages.Single())
                   Assert.Empty(Lines("usridf.txt"))
               End Sub)
    End Sub

    <Fact>
    Public Sub PlateFromSpec2FormIsStoredWithItsUnitsAndLoadedBack()
        ' With the US example and US units chosen, the plate's unit name is saved in usrunitp next
        ' to its values. Loading it back by ID fills Spec2Form, and Button1 must then show
        ' MeasurementUnit.
        PickExample("Example 2 - US Units")
        Ui.Run(Sub()
                   Ui.Click(Forms.FormMain.USUnitsOption)
                   Ui.Click(Forms.FormMain.Command2)
                   Ui.Click(Forms.SpecForm.NextButton)
                   Ui.Click(Forms.Spec2Form.AddPlatetoDBButton)
                   Dim plates As plts = Forms.plts
                   Assert.Equal("English (U.S.) units", plates.UnitofMeasurementsCombo.Text)
                   plates.IDText.Text = "P-11"
                   Ui.Click(plates.cmdAdd)
                   Assert.Equal({"English (U.S.) units"}, Lines("usrunitp"))
                   Assert.Equal({"39.37"}, Lines("usrvport"))
                   Ui.Click(Forms.Spec2Form.Command1)
                   plates.Combo1.Text = "P-11"
                   Ui.Click(plates.Command1)
                   Assert.Equal("39.37", Forms.Spec2Form.LvText.Text)
                   Assert.Equal("AISI 316 SS", Forms.Spec2Form.PlateMaterialCombo.Text)
                   Assert.Equal("45", Forms.Spec2Form.AngleCombo.Text)
                   Ui.Click(plates.Button1)
                   Assert.True(Forms.MeasurementUnit.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub DeletingAPlateKeepsTheOtherRecordAligned()
        Ui.Run(Sub()
                   Dim plates As plts = Forms.plts
                   plates.Show()
                   ' Two plates are stored, then the first is deleted. P-2's line in usrvport must
                   ' stay paired with P-2 in usridp.txt.
                   For Each id As String In {"P-1", "P-2"}
                       plates.IDText.Text = id
                       plates._txtFields_6.Text = id & " Lv"
                       Ui.Click(plates.cmdAdd)
                   Next
                   plates.Combo1.Text = "P-1"
                   Ui.Click(plates.cmdDelete)
                   Assert.Equal({"P-2"}, Lines("usridp.txt"))
                   Assert.Equal({"P-2 Lv"}, Lines("usrvport"))
                   Assert.Equal({"SI units"}, Lines("usrunitp"))
                   plates.Combo1.Text = "P-2"
                   ' Typing an ID over the pick clears the selection, as a key press does.
                   plates.Combo1.SelectedIndex = -1
                   plates.Combo1.Text = "P-9"
                   ' An ID that is not selected in the list must be refused with a message,
                   ' leaving every store untouched.
                   Ui.Click(plates.cmdDelete)
                   Assert.Equal("Please select an item from the drop down box", Ui.Messages.Last())
                   Assert.Equal({"P-2 Lv"}, Lines("usrvport"))
               End Sub)
    End Sub

    <Fact>
    Public Sub ListFilesAreRewrittenNotAppended()
        Ui.Run(Sub()
                   Dim store As String = Path.Combine(Program.Folder, "usrarea")
                   Dim list As New ListBox
                   list.Items.AddRange({"4.09", "43.98"})
                   ' Save, load, add and save again must leave three lines, not five, so each save
                   ' rewrites the file.
                   SaveListToFile(store, list)
                   LoadListFromFile(store, list)
                   list.Items.Add("12.5")
                   SaveListToFile(store, list)
                   Assert.Equal({"4.09", "43.98", "12.5"}, Lines("usrarea"))
               End Sub)
    End Sub

    <Fact>
    Public Sub LoadingAMissingListFileEnds()
        Dim missing As String = Path.Combine(Program.Folder, "no such list")
        Dim list As New ListBox, combo As New ComboBox, bar As New ProgressBar
        list.Items.Add("old")
        ' The loaders run on a task with a ten-second wait, so a loader that never returns fails
        ' the test instead of hanging it. The list must also lose its "old" entry.
        Dim load As Threading.Tasks.Task = Threading.Tasks.Task.Run(
            Sub()
                LoadListFromFile(missing, list)
                Loadcombo(missing, combo)
                LoadListFromFile2(missing, list, bar)
                LoadListFromFile3(missing, list, bar)
            End Sub)
        Assert.True(load.Wait(10000))
        Assert.Empty(list.Items)
    End Sub

    <Fact>
    Public Sub AddedCorrelationShowsInSpec2FormAfterRefresh()
        Ui.Run(Sub()
                   ' The comma in "Fitted, 2026" must be dropped when the correlation is written
                   ' to nudata.csv. Clicking refreshPictureBox reloads Spec2Form's grid and combo
                   ' from the file, and Get_CSV_Values then reads the four coefficients back by
                   ' name.
                   Ui.Click(Forms.Spec2Form.UserNuLabelButton)
                   Dim correlation As AddCorrelationForm = Forms.AddCorrelationForm
                   correlation.NameTextBox.Text = "Plant data"
                   correlation.CTextBox.Text = "0.25" : correlation.nTextBox.Text = "0.7" : correlation.mTextBox.Text = "0.4" : correlation.kTextBox.Text = "0.14"
                   correlation.CommentTextBox.Text = "Fitted, 2026"
                   Ui.Click(correlation.AddButton)
                   Ui.Click(Forms.Spec2Form.refreshPictureBox)
                   Dim grid As DataGridView = Forms.Spec2Form.Corr2DataGridView
                   Assert.Equal("Plant data", grid.Rows(0).Cells(0).Value)
                   Assert.Equal("Fitted 2026", grid.Rows(0).Cells(5).Value)
                   Assert.True(Forms.Spec2Form.UserCorrCComboBox.Items.Contains("Plant data"))
                   Dim c As String = "", n As String = "", m As String = "", k As String = ""
                   Get_CSV_Values(Path.Combine(Program.Folder, "nudata.csv"), "Plant data", c, n, m, k)
                   Assert.Equal({"0.25", "0.7", "0.4", "0.14"}, {c, n, m, k})
               End Sub)
    End Sub

    <Fact>
    Public Sub CorrelationWithoutANameIsNotAdded()
        Ui.Run(Sub()
                   Forms.AddCorrelationForm.Show()
                   Ui.Click(Forms.AddCorrelationForm.AddButton)
                   Assert.Equal("Please Enter the correlation name", Ui.Messages.Single())
                   Assert.False(File.Exists(Path.Combine(Program.Folder, "nudata.csv")))
               End Sub)
    End Sub
End Class
