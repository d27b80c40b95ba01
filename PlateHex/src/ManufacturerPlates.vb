''' <summary>
''' Shows one manufacturer's plate catalogue in a grid inside the main MDI window and copies a
''' chosen plate's geometry into Spec2Form. A change of manufacturer, a change in any of the five
''' unit combo boxes, or the refresh button calls Set_PDB_UnitsFactor with all five unit texts and
''' then Get_Plates to refill DataGridView1 for the selected manufacturer. Entering a grid row
''' copies its cells into labels, and those labels are the state the load button reads. The load
''' button converts each dimension from the unit picked here into the unit system set by the global
''' SIUnits and USUnits flags, and writes the results into Spec2Form's text boxes, which must be
''' visible.
''' </summary>
Public Class ManufacturerPlates
    Private Sub ManufacturerPlates_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.MdiParent = SoftwareMainForm
            Call Get_Manufacturers(ManufacturerComboBox)
            ' Setting the text to a listed manufacturer can raise SelectedIndexChanged, whose
            ' handler already fills the grid before the row selection below runs.
            ManufacturerComboBox.Text = "APV"

            ' With an empty grid, Rows(0) throws, and the empty Catch then skips the unit factor
            ' setup and grid load that follow.
            DataGridView1.Rows(0).Selected = True

            ' Every handler in this form sets the factors from all five unit boxes before calling
            ' Get_Plates, so the grid reload runs after the current unit choices are in place.
            Call Set_PDB_UnitsFactor(AreaUnitComboBox.Text, LengthUnitComboBox.Text, DpUnitComboBox.Text, ChannelSpUnitComboBox.Text, PlateThicknessUnitComboBox.Text)

            Call Get_Plates(DataGridView1, ManufacturerComboBox.Text)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The Try swallows any exception, so a failing Set_PDB_UnitsFactor also skips the grid reload.
    ''' </summary>
    Private Sub ManufacturerComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ManufacturerComboBox.SelectedIndexChanged
        Try
            Call Set_PDB_UnitsFactor(AreaUnitComboBox.Text, LengthUnitComboBox.Text, DpUnitComboBox.Text, ChannelSpUnitComboBox.Text, PlateThicknessUnitComboBox.Text)
            Call Get_Plates(DataGridView1, ManufacturerComboBox.Text)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Grid columns map to labels as follows: 0 plate type, 1 chevron angle, 2 enlargement, 3
    ''' channel spacing, 4 area, 5 Dp, 6 Lv, 7 Lh, 8 plate thickness. The labels keep the raw cell
    ''' values because LoadtoPlateButton_Click converts from them. An exception part way through,
    ''' such as an empty cell passed to FormatNumber, leaves the later labels showing the previous
    ''' row.
    ''' </summary>
    Private Sub DataGridView1_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.RowEnter
        Try
            PlateTypeLabel.Text = DataGridView1.Rows(e.RowIndex).Cells(0).Value

            EnlargementLabel.Text = DataGridView1.Rows(e.RowIndex).Cells(2).Value
            ChannelSpacingLabel.Text = DataGridView1.Rows(e.RowIndex).Cells(3).Value

            LvLabel.Text = DataGridView1.Rows(e.RowIndex).Cells(6).Value
            ' The display copy is rounded to two decimals and followed by PDB_Length_Unit, so a
            ' cell value of 1.5 shows as "1.50" plus the unit. LvLabel keeps the unrounded value.
            Lv.Text = FormatNumber((DataGridView1.Rows(e.RowIndex).Cells(6).Value), 2) & " " & PDB_Length_Unit

            LhLabel.Text = DataGridView1.Rows(e.RowIndex).Cells(7).Value
            Lh.Text = FormatNumber((DataGridView1.Rows(e.RowIndex).Cells(7).Value), 2) & " " & PDB_Length_Unit

            DpLabel.Text = DataGridView1.Rows(e.RowIndex).Cells(5).Value
            ' Dp is tagged with PDB_Diameter_Unit rather than the length unit.
            Dp.Text = FormatNumber((DataGridView1.Rows(e.RowIndex).Cells(5).Value), 2) & " " & PDB_Diameter_Unit

            ChevronAngleLabel.Text = DataGridView1.Rows(e.RowIndex).Cells(1).Value
            ' The chevron angle is shown unrounded with the word "Degrees" appended.
            B.Text = DataGridView1.Rows(e.RowIndex).Cells(1).Value & " Degrees"

            AreaLabel.Text = DataGridView1.Rows(e.RowIndex).Cells(4).Value

            PlateThicknessLabel.Text = DataGridView1.Rows(e.RowIndex).Cells(8).Value
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' On Error Resume Next, unlike the Try blocks above, lets Get_Plates still run when
    ''' Set_PDB_UnitsFactor raises an error. The other unit handlers and the refresh button make the
    ''' same two calls in the same way.
    ''' </summary>
    Private Sub LengthUnitComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LengthUnitComboBox.SelectedIndexChanged
        On Error Resume Next
        Call Set_PDB_UnitsFactor(AreaUnitComboBox.Text, LengthUnitComboBox.Text, DpUnitComboBox.Text, ChannelSpUnitComboBox.Text, PlateThicknessUnitComboBox.Text)
        Call Get_Plates(DataGridView1, ManufacturerComboBox.Text)
    End Sub
    Private Sub ChannelSpUnitComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ChannelSpUnitComboBox.SelectedIndexChanged
        On Error Resume Next
        Call Set_PDB_UnitsFactor(AreaUnitComboBox.Text, LengthUnitComboBox.Text, DpUnitComboBox.Text, ChannelSpUnitComboBox.Text, PlateThicknessUnitComboBox.Text)
        Call Get_Plates(DataGridView1, ManufacturerComboBox.Text)
    End Sub
    Private Sub DpUnitComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DpUnitComboBox.SelectedIndexChanged
        On Error Resume Next
        Call Set_PDB_UnitsFactor(AreaUnitComboBox.Text, LengthUnitComboBox.Text, DpUnitComboBox.Text, ChannelSpUnitComboBox.Text, PlateThicknessUnitComboBox.Text)
        Call Get_Plates(DataGridView1, ManufacturerComboBox.Text)
    End Sub
    Private Sub AreaUnitComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AreaUnitComboBox.SelectedIndexChanged
        On Error Resume Next
        Call Set_PDB_UnitsFactor(AreaUnitComboBox.Text, LengthUnitComboBox.Text, DpUnitComboBox.Text, ChannelSpUnitComboBox.Text, PlateThicknessUnitComboBox.Text)
        Call Get_Plates(DataGridView1, ManufacturerComboBox.Text)
    End Sub
    Private Sub PlateThicknessUnitComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PlateThicknessUnitComboBox.SelectedIndexChanged
        On Error Resume Next
        Call Set_PDB_UnitsFactor(AreaUnitComboBox.Text, LengthUnitComboBox.Text, DpUnitComboBox.Text, ChannelSpUnitComboBox.Text, PlateThicknessUnitComboBox.Text)
        Call Get_Plates(DataGridView1, ManufacturerComboBox.Text)
    End Sub
    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click
        On Error Resume Next
        Call Set_PDB_UnitsFactor(AreaUnitComboBox.Text, LengthUnitComboBox.Text, DpUnitComboBox.Text, ChannelSpUnitComboBox.Text, PlateThicknessUnitComboBox.Text)
        Call Get_Plates(DataGridView1, ManufacturerComboBox.Text)
    End Sub
    Private Sub LoadtoPlateButton_Click(sender As Object, e As EventArgs) Handles LoadtoPlateButton.Click
        ' A dimension label that is not a number (still "-" while no plate is picked) stops the
        ' load, so that Spec2Form does not mix the old plate's values with the new one's.
        On Error Resume Next
        ' The unit system is checked first, so with neither flag set the message appears even when
        ' no plate is picked.
        If SIUnits = False And USUnits = False Then
            MsgBox("Please Specify Unit of measurements before using this feature", MsgBoxStyle.Critical, "Error")
            Exit Sub

        ElseIf Not (IsNumeric(LvLabel.Text) And IsNumeric(LhLabel.Text) And IsNumeric(DpLabel.Text) And IsNumeric(PlateThicknessLabel.Text) And IsNumeric(ChannelSpacingLabel.Text)) Then
            MsgBox("Please select a plate from the list", MsgBoxStyle.Critical, "Error")
            Exit Sub

        ElseIf SIUnits = True Then


            ' In SI mode Lv and Lh are sent in metres, while Dp, plate thickness and channel
            ' spacing are sent in millimetres.
            If Spec2Form.Visible = True Then 'checks if the plate specification is open else warns the user to open it first
                If Me.LengthUnitComboBox.Text = "mm" Then
                    ' Millimetres are divided by 1000, so 1250 mm gives 1.2500.
                    Spec2Form.LvText.Text = FormatNumber(Me.LvLabel.Text / 1000, 4)                             'Loads Lv
                    Spec2Form.LhText.Text = FormatNumber(Me.LhLabel.Text / 1000, 4)                             'Loads Lh

                ElseIf Me.LengthUnitComboBox.Text = "m" Then
                    ' When the value is already in metres, the label text passes through
                    ' unrounded.
                    Spec2Form.LvText.Text = Me.LvLabel.Text                                     'Loads Lv
                    Spec2Form.LhText.Text = Me.LhLabel.Text                                      'Loads Lh

                ElseIf Me.LengthUnitComboBox.Text = "ft" Then
                    ' Feet are multiplied by 0.3048, so 2 ft gives 0.6096.
                    Spec2Form.LvText.Text = FormatNumber(Me.LvLabel.Text * 0.3048, 4)                             'Loads Lv
                    Spec2Form.LhText.Text = FormatNumber(Me.LhLabel.Text * 0.3048, 4)                             'Loads Lh

                ElseIf Me.LengthUnitComboBox.Text = "inch" Then
                    Spec2Form.LvText.Text = FormatNumber(Me.LvLabel.Text * 0.0254, 4)                             'Loads Lv
                    Spec2Form.LhText.Text = FormatNumber(Me.LhLabel.Text * 0.0254, 4)                             'Loads Lh
                End If


                ' Metres are multiplied by 1000, so 0.005 m gives 5.0000. A unit text outside
                ' these four leaves Spec2Form's field holding its old value.
                If Me.DpUnitComboBox.Text = "m" Then
                    Spec2Form.DpText.Text = FormatNumber(Me.DpLabel.Text * 1000, 4)
                ElseIf Me.DpUnitComboBox.Text = "mm" Then
                    Spec2Form.DpText.Text = Me.DpLabel.Text

                ElseIf Me.DpUnitComboBox.Text = "ft" Then
                    ' 0.01 ft times 304.8 gives 3.048, shown as 3.0480.
                    Spec2Form.DpText.Text = FormatNumber(Me.DpLabel.Text * (304.8), 4)


                ElseIf Me.DpUnitComboBox.Text = "inch" Then
                    Spec2Form.DpText.Text = FormatNumber(Me.DpLabel.Text * (25.4), 4)
                End If


                If Me.PlateThicknessUnitComboBox.Text = "m" Then
                    Spec2Form.PlateThicknessText.Text = FormatNumber(Me.PlateThicknessLabel.Text * 1000, 4)
                ElseIf Me.PlateThicknessUnitComboBox.Text = "ft" Then
                    Spec2Form.PlateThicknessText.Text = FormatNumber(Me.PlateThicknessLabel.Text * 304.8, 4)
                ElseIf Me.PlateThicknessUnitComboBox.Text = "inch" Then
                    Spec2Form.PlateThicknessText.Text = FormatNumber(Me.PlateThicknessLabel.Text * 25.4, 4)
                ElseIf Me.PlateThicknessUnitComboBox.Text = "mm" Then
                    Spec2Form.PlateThicknessText.Text = Me.PlateThicknessLabel.Text
                End If

                If Me.ChannelSpUnitComboBox.Text = "m" Then
                    Spec2Form.ChSpacingText.Text = FormatNumber(Me.ChannelSpacingLabel.Text * 1000, 4)
                ElseIf Me.ChannelSpUnitComboBox.Text = "ft" Then
                    Spec2Form.ChSpacingText.Text = FormatNumber(Me.ChannelSpacingLabel.Text * (304.8), 4)
                ElseIf Me.ChannelSpUnitComboBox.Text = "inch" Then
                    Spec2Form.ChSpacingText.Text = FormatNumber(Me.ChannelSpacingLabel.Text * (25.4), 4)
                ElseIf Me.ChannelSpUnitComboBox.Text = "mm" Then
                    Spec2Form.ChSpacingText.Text = Me.ChannelSpacingLabel.Text
                End If

                ' Enlargement and chevron angle are copied as text without conversion, and the
                ' numeric check above does not cover them.
                Spec2Form.EnlargmentText.Text = Me.EnlargementLabel.Text

                ' The angle is written to the free-entry box, and the combo is set to "Other" just
                ' before.
                Spec2Form.AngleCombo.Text = "Other"
                Spec2Form.EnterAngleTextBox.Text = Me.ChevronAngleLabel.Text
                Spec2Form.PlateTypeTextBox.Text = PlateTypeLabel.Text
                Spec2Form.ManufacturerTextBox.Text = ManufacturerComboBox.Text
            Else
                ' Exit Sub here keeps the US block below from running.
                MsgBox("Plates Specification Window is closed or not in project mode", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
        End If

        ' The SI branch above falls through instead of exiting, so when SIUnits and USUnits are
        ' both true this block also runs and overwrites the SI values with inch values.
        If USUnits = True Then
            If Spec2Form.Visible = True Then ' checks if the plate specification is open else warns the user to open it first
                ' In US units, every length goes to Spec2Form in inches: millimetres are divided by
                ' 25.4, so 100 mm gives 3.937.
                If LengthUnitComboBox.Text = "mm" Then
                    Spec2Form.LvText.Text = FormatNumber(LvLabel.Text / 25.4, 4)                             'Loads Lv
                    Spec2Form.LhText.Text = FormatNumber(LhLabel.Text / 25.4, 4)                             'Loads Lh
                ElseIf LengthUnitComboBox.Text = "m" Then
                    ' Metres are multiplied by 39.3701, so 0.1 m gives 3.93701, shown as 3.9370.
                    Spec2Form.LvText.Text = FormatNumber(LvLabel.Text * (39.3701), 4)                             'Loads Lv
                    Spec2Form.LhText.Text = FormatNumber(LhLabel.Text * (39.3701), 4)                             'Loads Lh
                ElseIf LengthUnitComboBox.Text = "ft" Then
                    ' Feet are multiplied by 12, so 2 ft gives 24.0000.
                    Spec2Form.LvText.Text = FormatNumber(LvLabel.Text * 12, 4)                             'Loads Lv
                    Spec2Form.LhText.Text = FormatNumber(LhLabel.Text * 12, 4)                             'Loads Lh
                ElseIf LengthUnitComboBox.Text = "inch" Then
                    Spec2Form.LvText.Text = LvLabel.Text                                     'Loads Lv
                    Spec2Form.LhText.Text = LhLabel.Text                                      'Loads Lh
                End If

                If DpUnitComboBox.Text = "m" Then
                    Spec2Form.DpText.Text = FormatNumber(DpLabel.Text * (39.3701), 4)
                ElseIf DpUnitComboBox.Text = "mm" Then
                    ' 0.5 mm divided by 25.4 gives 0.019685, which FormatNumber rounds to 0.0197.
                    Spec2Form.DpText.Text = FormatNumber(DpLabel.Text / 25.4, 4)
                ElseIf DpUnitComboBox.Text = "ft" Then
                    Spec2Form.DpText.Text = FormatNumber(DpLabel.Text * 12, 4)
                ElseIf DpUnitComboBox.Text = "inch" Then
                    ' A value already in inches is copied without rounding.
                    Spec2Form.DpText.Text = DpLabel.Text
                End If

                If PlateThicknessUnitComboBox.Text = "m" Then
                    Spec2Form.PlateThicknessText.Text = FormatNumber(PlateThicknessLabel.Text * 39.3701, 4)
                ElseIf PlateThicknessUnitComboBox.Text = "ft" Then
                    Spec2Form.PlateThicknessText.Text = FormatNumber(PlateThicknessLabel.Text * 12, 4)
                ElseIf PlateThicknessUnitComboBox.Text = "inch" Then
                    Spec2Form.PlateThicknessText.Text = PlateThicknessLabel.Text
                ElseIf PlateThicknessUnitComboBox.Text = "mm" Then
                    Spec2Form.PlateThicknessText.Text = FormatNumber(PlateThicknessLabel.Text / 25.4, 4)
                End If

                If ChannelSpUnitComboBox.Text = "m" Then
                    Spec2Form.ChSpacingText.Text = FormatNumber(ChannelSpacingLabel.Text * (39.3701), 4)
                ElseIf ChannelSpUnitComboBox.Text = "ft" Then
                    Spec2Form.ChSpacingText.Text = FormatNumber(ChannelSpacingLabel.Text * 12, 4)
                ElseIf ChannelSpUnitComboBox.Text = "inch" Then
                    Spec2Form.ChSpacingText.Text = ChannelSpacingLabel.Text
                ElseIf ChannelSpUnitComboBox.Text = "mm" Then
                    Spec2Form.ChSpacingText.Text = FormatNumber(ChannelSpacingLabel.Text / 25.4, 4)
                End If


                ' The same non-dimension fields as in the SI branch are filled, again without
                ' conversion.
                Spec2Form.EnlargmentText.Text = EnlargementLabel.Text
                Spec2Form.AngleCombo.Text = "Other"
                Spec2Form.EnterAngleTextBox.Text = ChevronAngleLabel.Text
                Spec2Form.PlateTypeTextBox.Text = PlateTypeLabel.Text
                Spec2Form.ManufacturerTextBox.Text = ManufacturerComboBox.Text
            Else
                ' No Exit Sub is needed here because the method ends right after this block.
                MsgBox("Plates Specification Window is closed or not in project mode", MsgBoxStyle.Critical, "Error")
            End If
        End If
    End Sub

End Class
