''' <summary>
''' Fills the plate-selection controls. Get_Manufacturers loads four maker names into a combo box,
''' and Get_Plates takes the chosen name and hands the grid to the matching per-maker routine. That
''' routine rebuilds the grid's nine columns, with headers whose unit labels come from the unit
''' combo boxes on ManufacturerPlates, so those choices should be made before the grid is built. The
''' module also holds shared unit-factor fields, each starting at 1.0, and unit-name fields.
''' </summary>
Module ManufacturersDb
    Public DBDiameterUnitFactor As Double = 1.0R
    Public DBAreaUnitFactor As Double = 1.0R
    Public DBLengthUnitFactor As Double = 1.0R
    Public DBChannelUnitFactor As Double = 1.0R
    Public DBPlateThicknessFactor As Double = 1.0R
    Public PDB_Diameter_Unit As String
    Public PDB_Length_Unit As String
    Public PDB_Area_Unit As String
    Public PDB_Channel_spacing_Unit As String
    Public PDB_Plate_Thickness_Unit As String
    Public Function Set_PDB_UnitsFactor(ByVal myAreaunit As String, _
                                        ByVal mylengthunit As String, _
                                        ByVal mydiameterunit As String, _
                                        ByVal mychannelspunit As String, _
                                        ByVal myplatethicknessunit As String) As String

    End Function
    ''' <summary>
    ''' The list is cleared first, so calling this again does not duplicate entries. The names added
    ''' here are the exact strings Get_Plates compares against, so renaming one here needs the same
    ''' change there.
    ''' </summary>
    Public Function Get_Manufacturers(ByVal cbox As ComboBox) As String
        cbox.Items.Clear()
        cbox.Items.Add("Alfa Laval")
        cbox.Items.Add("APV")
        cbox.Items.Add("Tranter")
        cbox.Items.Add("Hisaka Works Ltd")
    End Function
    ''' <summary>
    ''' Each If is tested in turn against the exact maker text. A name that matches none, including
    ''' an empty one, leaves the grid as it was.
    ''' </summary>
    Public Function Get_Plates(ByVal dgrid As DataGridView, ByVal Manufacturer As String) As String
        If Manufacturer = "Alfa Laval" Then
            Call Get_AlfaLaval_Plates(dgrid)
        End If
        If Manufacturer = "APV" Then
            Call Get_APV_Plates(dgrid)
        End If
        If Manufacturer = "Tranter" Then
            Call Get_Tranter_Plates(dgrid)
        End If
        If Manufacturer = "Hisaka Works Ltd" Then
            Call Get_HisakaWorks_Plates(dgrid)
        End If

    End Function
    ''' <summary>
    ''' Existing columns and rows are wiped so a repeated call rebuilds the grid rather than
    ''' appending to it. The nine headers then embed the units chosen on ManufacturerPlates; for
    ''' example, with mm in its channel spacing box the fourth header reads Channel Spacing (mm).
    ''' </summary>
    Public Function Get_AlfaLaval_Plates(ByVal dgrid As DataGridView) As String
        dgrid.Columns.Clear()
        dgrid.Rows.Clear()
        dgrid.Columns.Add("col1", "Plate Type")
        dgrid.Columns.Add("col2", "Chevron Angle (Degrees)")
        dgrid.Columns.Add("col3", "Enlargement Factor")
        ' The header captures the combo box text at call time, so a unit changed afterwards shows
        ' only once the grid is rebuilt.
        dgrid.Columns.Add("col4", "Channel Spacing (" & ManufacturerPlates.ChannelSpUnitComboBox.Text & ")")
        dgrid.Columns.Add("col5", "Area per plate (" & ManufacturerPlates.AreaUnitComboBox.Text & ")")
        dgrid.Columns.Add("col6", "Dp (" & ManufacturerPlates.DpUnitComboBox.Text & ")")
        dgrid.Columns.Add("col7", "Lv (" & ManufacturerPlates.LengthUnitComboBox.Text & ")")
        ' Lv and Lh both take the length unit box, so the two lengths always share one unit.
        dgrid.Columns.Add("col8", "Lh (" & ManufacturerPlates.LengthUnitComboBox.Text & ")")
        dgrid.Columns.Add("col9", "Plate Thickness (" & ManufacturerPlates.PlateThicknessUnitComboBox.Text & ")")
    End Function
    ''' <summary>
    ''' Same nine-column layout as Get_AlfaLaval_Plates; a column change must be made in all four
    ''' per-maker routines to keep the grids alike.
    ''' </summary>
    Public Function Get_APV_Plates(ByVal dgrid As DataGridView) As String
        dgrid.Columns.Clear()
        dgrid.Rows.Clear()
        dgrid.Columns.Add("col1", "Plate Type")
        dgrid.Columns.Add("col2", "Chevron Angle (Degrees)")
        dgrid.Columns.Add("col3", "Enlargement Factor")
        dgrid.Columns.Add("col4", "Channel Spacing (" & ManufacturerPlates.ChannelSpUnitComboBox.Text & ")")
        dgrid.Columns.Add("col5", "Area per plate (" & ManufacturerPlates.AreaUnitComboBox.Text & ")")
        dgrid.Columns.Add("col6", "Dp (" & ManufacturerPlates.DpUnitComboBox.Text & ")")
        dgrid.Columns.Add("col7", "Lv (" & ManufacturerPlates.LengthUnitComboBox.Text & ")")
        dgrid.Columns.Add("col8", "Lh (" & ManufacturerPlates.LengthUnitComboBox.Text & ")")
        dgrid.Columns.Add("col9", "Plate Thickness (" & ManufacturerPlates.PlateThicknessUnitComboBox.Text & ")")
    End Function
    ''' <summary>
    ''' Same layout as the other per-maker routines.
    ''' </summary>
    Public Function Get_Tranter_Plates(ByVal dgrid As DataGridView) As String
        dgrid.Columns.Clear()
        dgrid.Rows.Clear()
        dgrid.Columns.Add("col1", "Plate Type")
        dgrid.Columns.Add("col2", "Chevron Angle (Degrees)")
        dgrid.Columns.Add("col3", "Enlargement Factor")
        dgrid.Columns.Add("col4", "Channel Spacing (" & ManufacturerPlates.ChannelSpUnitComboBox.Text & ")")
        dgrid.Columns.Add("col5", "Area per plate (" & ManufacturerPlates.AreaUnitComboBox.Text & ")")
        dgrid.Columns.Add("col6", "Dp (" & ManufacturerPlates.DpUnitComboBox.Text & ")")
        dgrid.Columns.Add("col7", "Lv (" & ManufacturerPlates.LengthUnitComboBox.Text & ")")
        dgrid.Columns.Add("col8", "Lh (" & ManufacturerPlates.LengthUnitComboBox.Text & ")")
        dgrid.Columns.Add("col9", "Plate Thickness (" & ManufacturerPlates.PlateThicknessUnitComboBox.Text & ")")
    End Function
    ''' <summary>
    ''' Same layout as the other per-maker routines.
    ''' </summary>
    Public Function Get_HisakaWorks_Plates(ByVal dgrid As DataGridView) As String
        dgrid.Columns.Clear()
        dgrid.Rows.Clear()
        dgrid.Columns.Add("col1", "Plate Type")
        dgrid.Columns.Add("col2", "Chevron Angle (Degrees)")
        dgrid.Columns.Add("col3", "Enlargement Factor")
        dgrid.Columns.Add("col4", "Channel Spacing (" & ManufacturerPlates.ChannelSpUnitComboBox.Text & ")")
        dgrid.Columns.Add("col5", "Area per plate (" & ManufacturerPlates.AreaUnitComboBox.Text & ")")
        dgrid.Columns.Add("col6", "Dp (" & ManufacturerPlates.DpUnitComboBox.Text & ")")
        dgrid.Columns.Add("col7", "Lv (" & ManufacturerPlates.LengthUnitComboBox.Text & ")")
        dgrid.Columns.Add("col8", "Lh (" & ManufacturerPlates.LengthUnitComboBox.Text & ")")
        dgrid.Columns.Add("col9", "Plate Thickness (" & ManufacturerPlates.PlateThicknessUnitComboBox.Text & ")")
    End Function
End Module
