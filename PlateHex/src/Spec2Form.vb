' Collects a plate's materials, geometry and heat-transfer correlation choice across a four-tab
' form, then hands off to Calc1Form. Next and Back step TabControl1 through tabs 0 to 3. Only Next
' on the last tab closes the other forms, posts the average hot and cold temperatures read from
' SpecForm onto Calc1Form and hides this form. Shared flags such as UsingChSpacing,
' UsingCompPackLen, EnteringQ, DutyUnit, SIUnits and USUnits are read and set here. The user
' correlation list is loaded from nudata.csv in the startup folder on Load and on refresh. Three
' radio buttons choose which correlation controls are enabled.
Partial Class Spec2Form
    Inherits System.Windows.Forms.Form

    'Clear Button
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' Any failing assignment below is skipped and the rest still run, so one bad control does
        ' not stop the reset.
        On Error Resume Next
        PlateMaterialText.Text = ""
        GasketMaterialText.Text = ""
        ConnectionTypeText.Text = ""
        FrameText.Text = ""
        AreaEffText.Text = "0"
        LvText.Text = "0"
        LhText.Text = "0"
        PlateThicknessText.Text = "0"
        PlateKText.Text = "0"
        ChSpacingText.Text = "0"
        UdAssumedText.Text = "0"
        UcAssumedText.Text = "0"
        NoPlatesText.Text = "0"
        DpText.Text = "0"
        EnlargmentText.Text = "0"
        NoPassesText.Text = "1"
        ' Unchecking these boxes raises their CheckedChanged handlers, which re-enable AreaEffText
        ' and NoPlatesText once both are clear.
        AreaCheck.Checked = False
        PlatesCheck.Checked = False
        ' Nothing, not "": under Mono, "" leaves a drop-down list's selection in place.
        PlateMaterialCombo.Text = Nothing
        GasketMaterialCombo.Text = Nothing
        ConnectionTypeCombo.Text = Nothing
        FrameCombo.Text = Nothing
        AngleCombo.Text = Nothing
        ' Forces an immediate repaint so the cleared values show before control returns to the
        ' message loop.
        Me.Refresh()
    End Sub

    'Next Button
    Private Sub NextButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NextButton.Click
        ' With errors resumed, a failed Close or a non-numeric temperature does not stop
        ' navigation.
        On Error Resume Next
        'Close all other forms before opening Calculations
        Calc1Form.Close()
        Calc2Form.Close()
        Calc3Form.Close()
        comp.Close()
        dbpath.Close()
        PlateDimensionsForm.Close()
        exportxls.Close()
        frmAbout.Close()
        import_export.Close()
        importxls.Close()
        MaterialThermalConductivity.Close()
        MeasurementUnit.Close()
        plts.Close()
        FormSave.Close()
        SummaryForm.Close()
        UdDatabase.Close()
        xml_importer.Close()
        datasheet.Close()
        printablesummary.Close()

        Dim TAver As Double
        Dim TcAver As Double
        Dim TH1 As Double
        Dim Th2 As Double
        Dim TC1 As Double
        Dim Tc2 As Double
        'Calculate the average temperatures
        '-----------------------------------
        TH1 = CDbl(SpecForm.TH1Text.Text)
        Th2 = CDbl(SpecForm.TH2Text.Text)
        TC1 = CDbl(SpecForm.TC1Text.Text)
        Tc2 = CDbl(SpecForm.TC2Text.Text)
        ' Arithmetic mean of inlet and outlet. For example, TH1 = 80 and Th2 = 40 give TAver = 60,
        ' and TC1 = 20 and Tc2 = 30 give TcAver = 25.
        TAver = (TH1 + Th2) / 2
        TcAver = (TC1 + Tc2) / 2

        'Go to Calculations
        '-------------------
        If TabControl1.SelectedIndex = 0 Then
            TabControl1.SelectedIndex = 1
        ElseIf TabControl1.SelectedIndex = 1 Then
            TabControl1.SelectedIndex = 2
        ElseIf TabControl1.SelectedIndex = 2 Then
            TabControl1.SelectedIndex = 3
        Else
            'Show average temperatures in Calculations
            '------------------------------------------
            Calc1Form.ThotAverLabel.Text = Format(TAver, "Standard")
            Calc1Form.TcoldAverLabel.Text = Format(TcAver, "Standard")

            ' The button colours mark the next step: this form's Next button is greyed, and
            ' Calc1Button on Calc1Form turns blue.
            Calc1Form.Visible = True
            NextButton.BackColor = Color.WhiteSmoke
            NextButton.ForeColor = Color.Black
            Calc1Form.Calc1Button.BackColor = Color.Blue
            Calc1Form.Calc1Button.ForeColor = Color.White
            'If q is given
            '-------------
            If EnteringQ = True Then
                ' Only a number counts as a given duty; a blank or other text leaves step 1 to run.
                If SpecForm.EnterQTextBox.Text <> Nothing And IsNumeric(SpecForm.EnterQTextBox.Text) Then
                    ' The duty text is copied exactly as typed, and its unit label comes from the
                    ' shared DutyUnit value.
                    Calc1Form.DutyLabel.Text = SpecForm.EnterQTextBox.Text
                    Calc1Form.DutyUnitLabel.Text = DutyUnit
                    Calc1Form.Calc1Button.Visible = False
                    Calc1Form.Calc2Button.BackColor = Color.Blue
                    Calc1Form.Calc2Button.ForeColor = Color.White
                    Calc1Form.Calc1Button.BackColor = Color.WhiteSmoke
                    Calc1Form.Calc1Button.ForeColor = Color.Black
                    SpecForm.NextButton.BackColor = Color.WhiteSmoke
                    SpecForm.NextButton.ForeColor = Color.Black
                End If
            End If

            Me.Visible = False
        End If

        ' A blank limitation defaults to "30". This runs on every Next click, including plain tab
        ' moves.
        If limitationTextBox.Text = "" Then
            limitationTextBox.Text = "30"
        End If

        'Baseline checks
        CheckForErrors()
    End Sub

    'Back Button
    Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
        On Error Resume Next
        ' Back mirrors Next. Tabs 1 to 3 step back one tab, while tab 0 or any other index hides
        ' this form and shows SpecForm again.
        If TabControl1.SelectedIndex = 0 Then
            Me.Visible = False
            SpecForm.Visible = True
        ElseIf TabControl1.SelectedIndex = 1 Then
            TabControl1.SelectedIndex = 0
        ElseIf TabControl1.SelectedIndex = 2 Then
            TabControl1.SelectedIndex = 1
        ElseIf TabControl1.SelectedIndex = 3 Then
            TabControl1.SelectedIndex = 2
        Else : Me.Visible = False : SpecForm.Visible = True
        End If

    End Sub

    Private Sub AreaCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AreaCheck.CheckedChanged
        On Error Resume Next
        If AreaCheck.Checked Then
            ' AreaCheck and PlatesCheck are never left both checked. Setting the other box's
            ' Checked here raises that box's own handler, so both handlers run on one click.
            ' Unticking leaves the other box alone, so that a tick handed over stays.
            PlatesCheck.Checked = False
            AreaEffText.Enabled = False
        Else
            AreaEffText.Enabled = True
        End If

        ' Final guard shared with PlatesCheck_CheckedChanged. For example, ticking AreaCheck while
        ' PlatesCheck is ticked clears PlatesCheck, whose handler re-enables NoPlatesText, and
        ' AreaEffText then ends disabled.
        If AreaCheck.Checked = False And PlatesCheck.Checked = False Then
            AreaEffText.Enabled = True
            NoPlatesText.Enabled = True
        End If
    End Sub
    Private Sub PlatesCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlatesCheck.CheckedChanged
        On Error Resume Next
        ' Mirror of AreaCheck: a ticked PlatesCheck clears AreaCheck and locks NoPlatesText.
        If PlatesCheck.Checked Then
            AreaCheck.Checked = False
            NoPlatesText.Enabled = False
        Else
            NoPlatesText.Enabled = True
        End If

        If AreaCheck.Checked = False And PlatesCheck.Checked = False Then
            AreaEffText.Enabled = True
            NoPlatesText.Enabled = True
        End If
    End Sub

    Private Sub PlateMaterialCombo_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlateMaterialCombo.SelectedValueChanged
        On Error Resume Next
        ' Only the exact, case-sensitive text "Other" reveals the free-text box. Any other value,
        ' including a cleared combo, hides it.
        If PlateMaterialCombo.Text = "Other" Then
            PlateMaterialText.Visible = True
        Else
            PlateMaterialText.Visible = False
        End If
    End Sub

    Private Sub GasketMaterialCombo_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GasketMaterialCombo.SelectedValueChanged
        On Error Resume Next
        If GasketMaterialCombo.Text = "Other" Then
            GasketMaterialText.Visible = True
        Else
            GasketMaterialText.Visible = False
        End If
    End Sub

    Private Sub ConnectionTypeCombo_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConnectionTypeCombo.SelectedValueChanged
        On Error Resume Next
        ' Same "Other" rule for the connection type. AddColdtoDBButton_Click relies on this
        ' pairing when choosing which text to copy.
        If ConnectionTypeCombo.Text = "Other" Then
            ConnectionTypeText.Visible = True
        Else
            ConnectionTypeText.Visible = False
        End If
    End Sub

    Private Sub FrameCombo_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrameCombo.SelectedValueChanged
        On Error Resume Next
        ' Same "Other" rule for the frame.
        If FrameCombo.Text = "Other" Then
            FrameText.Visible = True
        Else
            FrameText.Visible = False
        End If
    End Sub

    Private Sub hFoulingButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hFoulingButton.Click
        ' Shows the shared default instance and raises it above other MDI children.
        MaterialThermalConductivity.Visible = True
        MaterialThermalConductivity.BringToFront()
    End Sub

    Private Sub UdButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UdButton.Click
        UdDatabase.Visible = True
        UdDatabase.BringToFront()
    End Sub

    Private Sub UseChSpacingRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UseChSpacingRadioButton.CheckedChanged
        ' Neither handler here tests Checked, and moving the selection raises CheckedChanged on
        ' both buttons, so the flags end as set by whichever handler runs last.
        UsingChSpacing = True
        UsingCompPackLen = False
    End Sub

    Private Sub UseCompPackLenRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UseCompPackLenRadioButton.CheckedChanged
        UsingChSpacing = False
        UsingCompPackLen = True
    End Sub

    Private Sub Spec2Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        'Set child form of mainform
        '------------------------
        Me.MdiParent = SoftwareMainForm

        'Use chevron spacing or completed plate pack length
        '---------------------------------------------------
        If UsingChSpacing = False And UsingCompPackLen = False Then
            UsingChSpacing = True
            UsingCompPackLen = False
            UseCompPackLenRadioButton.Checked = False
            UseChSpacingRadioButton.Checked = True

        End If
        'Add correlations from database to comboboxes
        '--------------------------------------------
        Dim linesArray As String()
        Dim currentLine As String
        Dim RowCount As Integer
        Dim i As Integer

        ' If the file is missing, the grid and combo boxes keep their existing contents, and only
        ' the styling below is applied.
        If System.IO.File.Exists(Application.StartupPath & "\nudata.csv") = True Then
            Corr2DataGridView.Rows.Clear()
            linesArray = System.IO.File.ReadAllLines(Application.StartupPath & "\nudata.csv")

            ' Each line becomes one grid row, with its comma-separated fields filling the cells in
            ' order. Both combo boxes then list column 0 of every row.
            For Each currentLine In linesArray
                Corr2DataGridView.Rows.Add(currentLine.Split(","))

            Next
            ' Both combo boxes are emptied before refilling, so a reload does not duplicate
            ' entries.
            UserCorrHComboBox.Items.Clear()
            UserCorrCComboBox.Items.Clear()
            If Corr2DataGridView.RowCount > 0 Then
                RowCount = Corr2DataGridView.Rows.Count
                For i = 0 To RowCount - 1
                    UserCorrCComboBox.Items.Add(Corr2DataGridView.Rows(i).Cells(0).Value)
                    UserCorrHComboBox.Items.Add(Corr2DataGridView.Rows(i).Cells(0).Value)
                Next
            End If
        End If

        ' Only columns 0 and 5 stay visible, with column 5 taking the remaining width. If the grid
        ' has fewer columns, the failing index lines are skipped under Resume Next.
        With Me.Corr2DataGridView
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToOrderColumns = False
            .AlternatingRowsDefaultCellStyle.BackColor = Color.Lavender
            .ReadOnly = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False
            .RowHeadersVisible = False
            .EnableHeadersVisualStyles = False
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 9, FontStyle.Bold)
            .ColumnHeadersDefaultCellStyle.ForeColor = Color.White
            .ColumnHeadersDefaultCellStyle.BackColor = Color.Purple
            .Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            .Columns(5).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .Columns(1).Visible = False
            .Columns(2).Visible = False
            .Columns(3).Visible = False
            .Columns(4).Visible = False
            ' Preselects the first row so a selection exists as soon as the grid has data.
            If .RowCount > 0 Then
                .Rows(0).Selected = True
            End If
        End With

        ' CheckedChanged fires only on a change, so a radio button already checked when the form
        ' loads gets its control state applied here instead. These blocks repeat the three radio
        ' handlers.
        If Corr1RadioButton.Checked = True Then
            Corr1DataGridView.Enabled = True
            Corr2DataGridView.Enabled = False
            HotCorrComboBox.Enabled = True
            ColdCorrComboBox.Enabled = True
            UserCorrCComboBox.Enabled = False
            UserCorrHComboBox.Enabled = False
            NuTextBox.Enabled = False
            Nu_cTextBox.Enabled = False
            UseDefaultCorrCheckBox.Visible = True
            TabControl2.SelectedIndex = 0

        End If

        If Corr2RadioButton.Checked = True Then
            Corr2DataGridView.Enabled = True
            Corr1DataGridView.Enabled = False
            HotCorrComboBox.Enabled = False
            ColdCorrComboBox.Enabled = False
            UserCorrCComboBox.Enabled = True
            UserCorrHComboBox.Enabled = True
            NuTextBox.Enabled = False
            Nu_cTextBox.Enabled = False
            UseDefaultCorrCheckBox.Visible = True
            TabControl2.SelectedIndex = 1

        End If

        If Corr3RadioButton.Checked = True Then
            Corr1DataGridView.Enabled = False
            Corr2DataGridView.Enabled = False
            UserCorrCComboBox.Enabled = False
            UserCorrHComboBox.Enabled = False
            HotCorrComboBox.Enabled = False
            ColdCorrComboBox.Enabled = False
            NuTextBox.Enabled = True
            Nu_cTextBox.Enabled = True
            UseDefaultCorrCheckBox.Visible = False
            TabControl2.SelectedIndex = 2
        End If

        ' CreateNewCase runs when the active unit flag disagrees with the example picked on
        ' FormMain: US units with the SI example, or SI units with the US example.
        If USUnits = True And FormMain.ExamplesComboBox.Text = "Example 1 - SI Units" Then
            CreateNewCase()
        End If

        If SIUnits = True And FormMain.ExamplesComboBox.Text = "Example 2 - US Units" Then
            CreateNewCase()
        End If
    End Sub

    Private Sub AddColdtoDBButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddPlatetoDBButton.Click
        On Error Resume Next
        plts.Visible = True
        ' If neither unit flag is set, the unit combo on plts keeps whatever it already shows.
        If SIUnits = True Then
            plts.UnitofMeasurementsCombo.Text = "SI units"
        End If
        If USUnits = True Then
            plts.UnitofMeasurementsCombo.Text = "English (U.S.) units"
        End If

        ' For each material field, "Other" sends the free-text entry to the plts field, and any
        ' other choice sends the combo text itself.
        plts.PlateMaterialCombo.Text = PlateMaterialCombo.Text
        If PlateMaterialCombo.Text = "Other" Then
            plts._txtFields_1.Text = PlateMaterialText.Text
        Else
            plts._txtFields_1.Text = PlateMaterialCombo.Text
        End If

        plts.GasketMaterialCombo.Text = GasketMaterialCombo.Text
        If GasketMaterialCombo.Text = "Other" Then
            plts._txtFields_2.Text = GasketMaterialText.Text
        Else
            plts._txtFields_2.Text = GasketMaterialCombo.Text
        End If

        plts.ConnectionTypeCombo.Text = ConnectionTypeCombo.Text
        If ConnectionTypeCombo.Text = "Other" Then
            plts._txtFields_3.Text = ConnectionTypeText.Text
        Else
            plts._txtFields_3.Text = ConnectionTypeCombo.Text
        End If

        plts.FrameCombo.Text = FrameCombo.Text
        If FrameCombo.Text = "Other" Then
            plts._txtFields_4.Text = FrameText.Text
        Else
            plts._txtFields_4.Text = FrameCombo.Text
        End If


        ' Geometry values are copied as raw text, with no conversion or validation.
        plts._txtFields_5.Text = AreaEffText.Text
        plts._txtFields_6.Text = LvText.Text
        plts._txtFields_7.Text = LhText.Text
        plts._txtFields_8.Text = DpText.Text
        plts._txtFields_9.Text = PlateThicknessText.Text
        plts._txtFields_10.Text = ChSpacingText.Text
        plts._txtFields_11.Text = PlateKText.Text
        plts._txtFields_12.Text = CompPackLenTextBox.Text
        plts.ChevronAngleCombo.Text = AngleCombo.Text

        ' Nothing is stored here. The user must press Add on plts to save the copied values.
        MsgBox("Click on the add button to store this information", vbInformation, "Add plate information")

    End Sub

    Private Sub AngleCombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AngleCombo.SelectedIndexChanged
        On Error Resume Next
        ' Choosing "Other" unlocks the box for a typed angle. Any listed angle is copied into the
        ' box and locks it, so the box always holds the angle in use.
        If AngleCombo.Text = "Other" Then
            EnterAngleTextBox.Enabled = True
        Else
            EnterAngleTextBox.Enabled = False
            EnterAngleTextBox.Text = AngleCombo.Text
        End If

    End Sub

    Private Sub Corr1RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Corr1RadioButton.CheckedChanged
        ' Built-in correlations: only the fixed list and the hot and cold correlation combos are
        ' enabled.
        If Corr1RadioButton.Checked = True Then
            Corr1DataGridView.Enabled = True
            Corr2DataGridView.Enabled = False
            HotCorrComboBox.Enabled = True
            ColdCorrComboBox.Enabled = True

            UserCorrCComboBox.Enabled = False
            UserCorrHComboBox.Enabled = False

            NuTextBox.Enabled = False
            Nu_cTextBox.Enabled = False
            UseDefaultCorrCheckBox.Visible = True
            TabControl2.SelectedIndex = 0

        End If
    End Sub

    Private Sub Corr2RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Corr2RadioButton.CheckedChanged
        ' User correlations from nudata.csv: only that grid and the two user combo boxes are
        ' enabled.
        If Corr2RadioButton.Checked = True Then
            Corr2DataGridView.Enabled = True
            Corr1DataGridView.Enabled = False
            HotCorrComboBox.Enabled = False
            ColdCorrComboBox.Enabled = False

            UserCorrCComboBox.Enabled = True
            UserCorrHComboBox.Enabled = True

            NuTextBox.Enabled = False
            Nu_cTextBox.Enabled = False
            UseDefaultCorrCheckBox.Visible = True
            TabControl2.SelectedIndex = 1

        End If
    End Sub

    Private Sub Corr3RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Corr3RadioButton.CheckedChanged
        ' Direct entry: both correlation lists are disabled, and only the two Nusselt text boxes
        ' are enabled. The default-correlation checkbox is hidden only in this mode.
        If Corr3RadioButton.Checked = True Then
            Corr1DataGridView.Enabled = False
            Corr2DataGridView.Enabled = False

            UserCorrCComboBox.Enabled = False
            UserCorrHComboBox.Enabled = False

            HotCorrComboBox.Enabled = False
            ColdCorrComboBox.Enabled = False

            NuTextBox.Enabled = True
            Nu_cTextBox.Enabled = True
            UseDefaultCorrCheckBox.Visible = False
            TabControl2.SelectedIndex = 2
        End If
    End Sub

    Private Sub UserNuLabelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserNuLabelButton.Click
        On Error Resume Next
        ' Correlations added in that form reach this form only after refreshPictureBox_Click
        ' reloads nudata.csv.
        AddCorrelationForm.Visible = True
        AddCorrelationForm.BringToFront()

    End Sub

    Private Sub refreshPictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles refreshPictureBox.Click
        On Error Resume Next
        Dim linesArray As String()
        Dim currentLine As String
        Dim RowCount As Integer
        Dim i As Integer

        ' Same load and styling as Spec2Form_Load, so a refresh picks up rows added since the form
        ' opened.
        If System.IO.File.Exists(Application.StartupPath & "\nudata.csv") = True Then

            Corr2DataGridView.Rows.Clear()
            linesArray = System.IO.File.ReadAllLines(Application.StartupPath & "\nudata.csv")

            For Each currentLine In linesArray
                Corr2DataGridView.Rows.Add(currentLine.Split(","))

            Next
            UserCorrHComboBox.Items.Clear()
            UserCorrCComboBox.Items.Clear()
            If Corr2DataGridView.RowCount > 0 Then
                RowCount = Corr2DataGridView.Rows.Count
                For i = 0 To RowCount - 1
                    UserCorrCComboBox.Items.Add(Corr2DataGridView.Rows(i).Cells(0).Value)
                    UserCorrHComboBox.Items.Add(Corr2DataGridView.Rows(i).Cells(0).Value)
                Next
            End If

        End If


        With Me.Corr2DataGridView
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToOrderColumns = False
            .AlternatingRowsDefaultCellStyle.BackColor = Color.Lavender
            .ReadOnly = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False
            .RowHeadersVisible = False
            .EnableHeadersVisualStyles = False
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 9, FontStyle.Bold)
            .ColumnHeadersDefaultCellStyle.ForeColor = Color.White
            .ColumnHeadersDefaultCellStyle.BackColor = Color.Purple
            .Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            .Columns(5).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            .Columns(1).Visible = False
            .Columns(2).Visible = False
            .Columns(3).Visible = False
            .Columns(4).Visible = False
            If .RowCount > 0 Then
                .Rows(0).Selected = True
            End If
        End With

    End Sub

    Private Sub Corr1DataGridView_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Corr1DataGridView.SelectedIndexChanged
        On Error Resume Next
        ' The box is cleared first, so text that matches no entry below leaves it empty.
        Corr1Label.Clear()

        ' Each entry's exact text selects a lookup key. The three "Muley and Manglik" entries are
        ' told apart only by their number prefix and map to keys 1, 2 and 3.
        If Corr1DataGridView.Text = "1. Kumar" Then
            Corr1Label.Text = Get_Correlation_info("Kumar")
        End If

        If Corr1DataGridView.Text = "2. Muley and Manglik" Then
            Corr1Label.Text = Get_Correlation_info("Muley and Manglik 1")
        End If

        If Corr1DataGridView.Text = "3. Muley and Manglik" Then
            Corr1Label.Text = Get_Correlation_info("Muley and Manglik 2")
        End If

        If Corr1DataGridView.Text = "4. Muley and Manglik" Then
            Corr1Label.Text = Get_Correlation_info("Muley and Manglik 3")
        End If

        If Corr1DataGridView.Text = "5. Talik et al" Then
            Corr1Label.Text = Get_Correlation_info("Talik")
        End If

        If Corr1DataGridView.Text = "6. Chrisholm and Wanniarachchi" Then
            Corr1Label.Text = Get_Correlation_info("Chrisholm and Wanniarachchi")
        End If

        If Corr1DataGridView.Text = "7. Maslov and Kovalenko" Then
            Corr1Label.Text = Get_Correlation_info("Maslov and Kovalenko")
        End If

        If Corr1DataGridView.Text = "8. Okada" Then
            Corr1Label.Text = Get_Correlation_info("Okada")
        End If

        If Corr1DataGridView.Text = "9. Thonon" Then
            Corr1Label.Text = Get_Correlation_info("Thonon")
        End If

        If Corr1DataGridView.Text = "10. Focke" Then
            Corr1Label.Text = Get_Correlation_info("Focke")
        End If

        If Corr1DataGridView.Text = "11. Sparrow" Then
            Corr1Label.Text = Get_Correlation_info("Sparrow")
        End If

        If Corr1DataGridView.Text = "12. Wang and Sunden" Then
            Corr1Label.Text = Get_Correlation_info("Wang and Sunden")
        End If

        If HotSideDataLabel.Text = "-" Or ColdSideDataLabel.Text = "-" Then

        Else
        End If

    End Sub

    Private Sub ManufacturerDBButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManufacturerDBButton.Click
        On Error Resume Next
        ' Show, rather than Visible, for the same raise-to-front effect on the default instance.
        ManufacturerPlates.Show()
        ManufacturerPlates.BringToFront()

    End Sub

    Private Sub HotCorrComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HotCorrComboBox.SelectedIndexChanged
        If HotSideDataLabel.Text = "-" Or ColdSideDataLabel.Text = "-" Then

        Else
        End If
    End Sub

    Private Sub ColdCorrComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColdCorrComboBox.SelectedIndexChanged
        If HotSideDataLabel.Text = "-" Or ColdSideDataLabel.Text = "-" Then

        Else
        End If
    End Sub

    Private Sub UnitConverterLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnitConverterLabel.Click
        On Error Resume Next
        ' Opens the unit converter and raises it above other windows.
        UnitConverter.Show()
        UnitConverter.BringToFront()

    End Sub

    Private Sub ReButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReButton.Click
        On Error Resume Next
    End Sub

End Class
