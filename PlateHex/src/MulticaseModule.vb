''' <summary>
''' Builds and styles a grid that compares design cases side by side, with one row per result and
''' one column per case. AddCaseToGrid shows the multi-case form, creates a fixed 53-row label
''' layout in column 0 when the grid is empty, then appends one column and fills it by row index
''' from the text currently shown on FormMain, SummaryForm and Calc1Form. FormatDataGridView sets
''' the grid's behaviour and colours, and finds section rows by matching the exact label text in
''' column 0, so both methods must use the same label strings. Call AddCaseToGrid only after
''' SummaryForm shows the case's results.
''' </summary>
Module MulticaseModule

    Public Function AddCaseToGrid(dg As DataGridView, CaseName As String) As String
        ' Raises the comparison form if it is already open, otherwise shows it, so each added case
        ' is visible straight away.
        If MultiCaseDisplayForm.Visible = True Then
            MultiCaseDisplayForm.BringToFront()
        Else
            MultiCaseDisplayForm.Visible = True
        End If

        ' The label layout is built only once, on the first call. DataGridView.Rows.Add needs at
        ' least one column, so the grid must already hold its label column before this runs.
        If dg.RowCount = 0 Then
            dg.Rows.Add("Company: ")
            dg.Rows.Add("Project Number: ")
            dg.Rows.Add("Project Description: ")
            dg.Rows.Add("Engineer: ")
            dg.Rows.Add(" ")
            dg.Rows.Add(" ")
            ' "Hot side: " and "Cold side: " are matched exactly, trailing space included, by
            ' FormatDataGridView to colour these section rows.
            dg.Rows.Add("Hot side: ")
            dg.Rows.Add(" ")
            dg.Rows.Add("From: ")
            dg.Rows.Add("To: ")
            dg.Rows.Add("Port Mass Velocity: ")
            dg.Rows.Add("Velocity through Port: ")
            dg.Rows.Add("Nusselt Number: ")
            dg.Rows.Add("Heat Transfer Coefficient: ")
            dg.Rows.Add("Port Pressure Drop: ")
            dg.Rows.Add("Channel Pressure Drop: ")
            dg.Rows.Add("Total Pressure Drop: ")
            dg.Rows.Add(" ")
            dg.Rows.Add("Cold side: ")
            dg.Rows.Add(" ")
            dg.Rows.Add("From: ")
            dg.Rows.Add("To: ")
            dg.Rows.Add("Port Mass Velocity: ")
            dg.Rows.Add("Velocity through Port: ")
            dg.Rows.Add("Nusselt Number: ")
            dg.Rows.Add("Heat Transfer Coefficient: ")
            dg.Rows.Add("Port Pressure Drop: ")
            dg.Rows.Add("Channel Pressure Drop: ")
            dg.Rows.Add("Total Pressure Drop: ")
            ' "..." is the marker FormatDataGridView uses to highlight the start of the exchanger
            ' section.
            dg.Rows.Add("...")
            dg.Rows.Add("Uo - Clean: ")
            dg.Rows.Add("Uo - Fouled: ")
            dg.Rows.Add("Clean Heat Duty (Based on Uo-Clean): ")
            dg.Rows.Add("Fouled Heat Duty (Based on Uo-Fouled): ")
            dg.Rows.Add("Duty: ")
            dg.Rows.Add("LMTD - Corrected: ")
            dg.Rows.Add("Number of Plates: ")
            dg.Rows.Add("Chevron Angle: ")
            dg.Rows.Add("No of Channels/Pass: ")
            dg.Rows.Add("Plate Pitch: ")
            dg.Rows.Add("Comp. Plate Pack Length: ")
            dg.Rows.Add("Channel Equivalent Diameter: ")
            dg.Rows.Add("Channel Flow area: ")
            dg.Rows.Add("Total Effective Area: ")
            dg.Rows.Add("Surface Area: ")
            dg.Rows.Add(" ")
            dg.Rows.Add("Lp: ")
            dg.Rows.Add("Lv: ")
            dg.Rows.Add("Dp: ")
            dg.Rows.Add("Lh: ")
            dg.Rows.Add("Lw: ")
            dg.Rows.Add("Passes:")

            ' Trailing spacer row at index 52, which is the last index written below.
            dg.Rows.Add(" ")

        End If

        Dim i As Integer
        ' Columns are zero-based, so the current count is the index the new column will get. With
        ' only the label column present, Count is 1, the case goes into column 1 and is named
        ' "Column2".
        i = dg.Columns.Count

        Dim n As Integer
        n = dg.Columns.Count + 1
        dg.Columns.Add("Column" & n, CaseName)


        ' Every value is written by fixed row index, and the order must match the Rows.Add
        ' sequence above. Inserting or removing a label row there shifts every index below, and an
        ' index past the last row throws.
        dg.Rows.Item(0).Cells(i).Value = FormMain.CompanyText.Text
        dg.Rows.Item(1).Cells(i).Value = FormMain.ProjectNoText.Text
        dg.Rows.Item(2).Cells(i).Value = FormMain.ProjectDescText.Text
        dg.Rows.Item(3).Cells(i).Value = FormMain.EngineerText.Text
        dg.Rows.Item(4).Cells(i).Value = ""

        dg.Rows.Item(5).Cells(i).Value = ""

        'hot side

        dg.Rows.Item(6).Cells(i).Value = SummaryForm.Label22.Text
        dg.Rows.Item(7).Cells(i).Value = ""
        ' Temperatures get TemperatureUnit appended, while most other rows join a value label and
        ' its unit label with a single space.
        dg.Rows.Item(8).Cells(i).Value = SummaryForm.Label23.Text & " " & TemperatureUnit
        dg.Rows.Item(9).Cells(i).Value = SummaryForm.Label24.Text & " " & TemperatureUnit
        dg.Rows.Item(10).Cells(i).Value = SummaryForm.Label27.Text & " " & SummaryForm.Label36.Text
        dg.Rows.Item(11).Cells(i).Value = SummaryForm.VelPortHLabel.Text & " " & SummaryForm.Label37.Text
        ' The Nusselt number is written alone, with no unit label.
        dg.Rows.Item(12).Cells(i).Value = SummaryForm.Label30.Text
        dg.Rows.Item(13).Cells(i).Value = SummaryForm.HtHLabel.Text & " " & SummaryForm.Label40.Text
        dg.Rows.Item(14).Cells(i).Value = SummaryForm.Label32.Text & " " & SummaryForm.Label41.Text
        dg.Rows.Item(15).Cells(i).Value = SummaryForm.Label33.Text & " " & SummaryForm.Label42.Text
        dg.Rows.Item(16).Cells(i).Value = SummaryForm.PDropHLabel.Text & " " & SummaryForm.Label43.Text
        dg.Rows.Item(17).Cells(i).Value = ""

        'cold side
        dg.Rows.Item(18).Cells(i).Value = SummaryForm.Label44.Text
        dg.Rows.Item(19).Cells(i).Value = ""
        dg.Rows.Item(20).Cells(i).Value = SummaryForm.Label46.Text & " " & TemperatureUnit
        dg.Rows.Item(21).Cells(i).Value = SummaryForm.Label48.Text & " " & TemperatureUnit
        dg.Rows.Item(22).Cells(i).Value = SummaryForm.Label53.Text & " " & SummaryForm.Label61.Text
        dg.Rows.Item(23).Cells(i).Value = SummaryForm.VelPortCLabel.Text & " " & SummaryForm.Label62.Text
        dg.Rows.Item(24).Cells(i).Value = SummaryForm.Label56.Text
        dg.Rows.Item(25).Cells(i).Value = SummaryForm.HtCLabel.Text & " " & SummaryForm.Label64.Text
        dg.Rows.Item(26).Cells(i).Value = SummaryForm.Label58.Text & " " & SummaryForm.Label65.Text
        dg.Rows.Item(27).Cells(i).Value = SummaryForm.Label59.Text & " " & SummaryForm.Label66.Text
        dg.Rows.Item(28).Cells(i).Value = SummaryForm.PDropCLabel.Text & " " & SummaryForm.Label67.Text
        dg.Rows.Item(29).Cells(i).Value = ""

        'exchanger
        dg.Rows.Item(30).Cells(i).Value = SummaryForm.UcLabel.Text & " " & SummaryForm.Label69.Text
        dg.Rows.Item(31).Cells(i).Value = SummaryForm.UdLabel.Text & " " & SummaryForm.Label71.Text
        dg.Rows.Item(32).Cells(i).Value = SummaryForm.Label72.Text & " " & SummaryForm.Label73.Text
        dg.Rows.Item(33).Cells(i).Value = SummaryForm.Label74.Text & " " & SummaryForm.Label75.Text
        dg.Rows.Item(34).Cells(i).Value = SummaryForm.HtDutyLabel.Text & " " & SummaryForm.Label77.Text
        ' The corrected LMTD is read from Calc1Form rather than SummaryForm, so that form must
        ' also hold this case's result.
        dg.Rows.Item(35).Cells(i).Value = Calc1Form.LMTDLabel.Text & " " & TemperatureUnit
        ' Plate count, channels per pass and passes are written without a unit suffix.
        dg.Rows.Item(36).Cells(i).Value = SummaryForm.NoPlatesLabel.Text
        dg.Rows.Item(37).Cells(i).Value = SummaryForm.AngleLabel.Text & " " & SummaryForm.Label83.Text
        dg.Rows.Item(38).Cells(i).Value = SummaryForm.ChPerPassLabel.Text
        dg.Rows.Item(39).Cells(i).Value = SummaryForm.PlatePtLabel.Text & " " & SummaryForm.Label85.Text
        dg.Rows.Item(40).Cells(i).Value = SummaryForm.CompPackLenLabel.Text & " " & SummaryForm.Label87.Text
        dg.Rows.Item(41).Cells(i).Value = SummaryForm.Label88.Text & " " & SummaryForm.Label92.Text
        dg.Rows.Item(42).Cells(i).Value = SummaryForm.Label89.Text & " " & SummaryForm.Label93.Text
        dg.Rows.Item(43).Cells(i).Value = SummaryForm.AreaEffLabel.Text & " " & SummaryForm.Label94.Text
        dg.Rows.Item(44).Cells(i).Value = SummaryForm.AreaSurLabel.Text & " " & SummaryForm.Label95.Text

        ' Blank spacer between the exchanger data and the pass geometry rows.
        dg.Rows.Item(45).Cells(i).Value = ""

        'Passes
        dg.Rows.Item(46).Cells(i).Value = SummaryForm.LpLabel.Text & " " & SummaryForm.Label96.Text
        dg.Rows.Item(47).Cells(i).Value = SummaryForm.LvLabel.Text & " " & SummaryForm.Label97.Text
        dg.Rows.Item(48).Cells(i).Value = SummaryForm.DpLabel.Text & " " & SummaryForm.Label98.Text
        dg.Rows.Item(49).Cells(i).Value = SummaryForm.LhLabel.Text & " " & SummaryForm.Label99.Text
        dg.Rows.Item(50).Cells(i).Value = SummaryForm.LwLabel.Text & " " & SummaryForm.Label100.Text
        dg.Rows.Item(51).Cells(i).Value = SummaryForm.PassesLabel.Text
        dg.Rows.Item(52).Cells(i).Value = ""
        ' A bad row index raises an exception; there is no message to return.
        Return Nothing

    End Function


    ''' <summary>
    ''' Styles the whole grid in place and can run again after columns are added. The return value
    ''' is always Nothing.
    ''' </summary>
    Public Function FormatDataGridView(dg As DataGridView) As String
        ' Used only to pick the alternating row colour, so each call can give the grid a new
        ' stripe colour.
        Dim gen As New hexlib.GeneralFuncs.general

        Dim i As Integer

        With dg
            ' The grid is read-only and shows no new-row placeholder, but whole rows can still be
            ' deleted. Single full-row selection keeps the user to one result line at a time.
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = True
            .AllowUserToOrderColumns = False
            .AlternatingRowsDefaultCellStyle.BackColor = gen.randomcolor()
            .ReadOnly = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False
            .RowHeadersVisible = False
            ' Visual styles must be off for the custom header font and colours below to take
            ' effect.
            .EnableHeadersVisualStyles = False
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 9, FontStyle.Bold)
            .ColumnHeadersDefaultCellStyle.ForeColor = Color.White
            .ColumnHeadersDefaultCellStyle.BackColor = Color.Brown

            ' Only columns present at call time get autosizing and no sorting, so a case added
            ' afterwards needs another call. Disabling sort keeps the fixed row order that
            ' AddCaseToGrid depends on.
            For j = 0 To .ColumnCount - 1
                .Columns(j).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
                .Columns(j).SortMode = DataGridViewColumnSortMode.NotSortable
            Next

            ' Rows are identified by the label text in column 0, so renaming a label in
            ' AddCaseToGrid silently drops its styling here.
            For i = 0 To .Rows.Count - 1
                ' The four project-information rows all get white text on black.
                If (.Rows(i).Cells(0).Value = "Company: ") Then
                    .Rows(i).DefaultCellStyle.BackColor = Color.Black
                    .Rows(i).DefaultCellStyle.ForeColor = Color.White
                End If
                If (.Rows(i).Cells(0).Value = "Project Number: ") Then
                    .Rows(i).DefaultCellStyle.BackColor = Color.Black
                    .Rows(i).DefaultCellStyle.ForeColor = Color.White
                End If

                If (.Rows(i).Cells(0).Value = "Project Description: ") Then
                    .Rows(i).DefaultCellStyle.BackColor = Color.Black
                    .Rows(i).DefaultCellStyle.ForeColor = Color.White
                End If

                If (.Rows(i).Cells(0).Value = "Engineer: ") Then
                    .Rows(i).DefaultCellStyle.BackColor = Color.Black
                    .Rows(i).DefaultCellStyle.ForeColor = Color.White
                End If

                ' The back colour is set for the whole row, but bold is applied only to the label
                ' cell, built from the grid's current font.
                If (.Rows(i).Cells(0).Value = "Hot side: ") Then
                    .Rows(i).DefaultCellStyle.BackColor = Color.LightPink
                    .Rows(i).Cells(0).Style.Font = New Font(dg.Font, FontStyle.Bold)
                End If

                If (.Rows(i).Cells(0).Value = "Cold side: ") Then
                    .Rows(i).DefaultCellStyle.BackColor = Color.LightSkyBlue
                    .Rows(i).Cells(0).Style.Font = New Font(dg.Font, FontStyle.Bold)
                End If
                ' Highlights the "..." row that starts the exchanger section.
                If (.Rows(i).Cells(0).Value = "...") Then
                    .Rows(i).DefaultCellStyle.BackColor = Color.LightYellow
                    .Rows(i).Cells(0).Style.Font = New Font(dg.Font, FontStyle.Bold)
                End If

            Next

        End With
        Return Nothing
    End Function




End Module
