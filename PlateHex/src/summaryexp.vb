''' <summary>
''' Writes the finished heat exchanger design to four outputs: a new Excel workbook saved to a
''' chosen path, the datasheet.xltx Excel template, lines in a list box, and parameters for the
''' local report in the datasheet form. Every routine reads its values straight from controls on
''' FormMain, SpecForm, Spec2Form, SummaryForm, Calc1Form and Calc2Form, and from shared unit
''' strings and flow variables, so those forms must already hold computed results before any routine
''' here runs. The module has no fields of its own, but ExporttoDatasheet overwrites the shared TH1,
''' TH2, TC1 and TC2 variables. The Excel and report routines run under On Error Resume Next, so a
''' failing statement is skipped and the rest continue, and only export tells the user about an
''' error.
''' </summary>
Module summaryexp

    ''' <summary>
    ''' Builds a plain summary workbook. It starts Excel, adds a blank workbook, and writes one
    ''' labelled text line per cell. The hot side goes down column B and the cold side down column
    ''' E, followed by overall results, geometry and notes in column B. It then saves the workbook
    ''' to the path in exportxls.Text25, closes it and quits Excel.
    ''' </summary>
    Public Function export()
        ' With this in force, if Excel cannot be started then xlApp stays Nothing, and every later
        ' call on it fails silently in turn. Nothing reaches the user until the Err check after
        ' SaveAs.
        On Error Resume Next

        ' New Application starts a separate Excel process for this call. It does not attach to an
        ' Excel window the user already has open.
        Dim xlApp As Microsoft.Office.Interop.Excel.Application = New Microsoft.Office.Interop.Excel.Application
        ' Excel is shown while the cells are filled, so the user sees the sheet being built before
        ' it is saved and closed below.
        xlApp.Visible = True

        Dim xlBook As Microsoft.Office.Interop.Excel.Workbook
        ' Add with no argument gives a blank workbook with Excel's default sheets. The cell writes
        ' below go into one of those sheets.
        xlBook = xlApp.Workbooks.Add

        Dim xlSheet As Microsoft.Office.Interop.Excel.Worksheet
        ' The sheet is looked up by the name "Sheet1", the default first-sheet name in an
        ' English-language Excel. If no sheet has that name, xlSheet stays Nothing and every cell
        ' write below is skipped without a message.
        xlSheet = xlBook.Worksheets("Sheet1")


        ' There is one Range per output cell. Each holds a single cell, is assigned an address
        ' below, and is written exactly once.
        Dim MyRange1 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange2 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange3 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange4 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange5 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange6 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange7 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange8 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange9 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange10 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange11 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange12 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange13 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange14 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange15 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange16 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange17 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange18 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange19 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange20 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange21 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange22 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange23 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange24 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange25 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange26 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange27 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange28 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange29 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange30 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange31 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange32 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange33 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange34 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange35 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange36 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange37 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange38 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange39 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange40 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange41 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange42 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange43 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange44 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange45 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange46 As Microsoft.Office.Interop.Excel.Range
        Dim MyRange47 As Microsoft.Office.Interop.Excel.Range


        ' Rows 3 to 8 take the project header: company, number, description and engineer from
        ' FormMain, then the two SummaryForm text boxes Text1 and Text2. Row 9 is left empty as a
        ' spacer.
        MyRange1 = xlSheet.Range("B3")
        MyRange2 = xlSheet.Range("B4")
        MyRange3 = xlSheet.Range("B5")
        MyRange4 = xlSheet.Range("B6")
        MyRange5 = xlSheet.Range("B7")
        MyRange6 = xlSheet.Range("B8")


        ' Rows 10 to 19 of column B take the hot side. The same rows of column E take the cold
        ' side, so the two sides sit next to each other with matching captions row for row.
        MyRange7 = xlSheet.Range("B10")
        MyRange8 = xlSheet.Range("B11")
        MyRange9 = xlSheet.Range("B12")
        MyRange10 = xlSheet.Range("B13")
        MyRange11 = xlSheet.Range("B14")
        MyRange12 = xlSheet.Range("B15")
        MyRange13 = xlSheet.Range("B16")
        MyRange14 = xlSheet.Range("B17")
        MyRange15 = xlSheet.Range("B18")
        MyRange16 = xlSheet.Range("B19")

        MyRange17 = xlSheet.Range("E10")
        MyRange18 = xlSheet.Range("E11")
        MyRange19 = xlSheet.Range("E12")
        MyRange20 = xlSheet.Range("E13")
        MyRange21 = xlSheet.Range("E14")
        MyRange22 = xlSheet.Range("E15")
        MyRange23 = xlSheet.Range("E16")
        MyRange24 = xlSheet.Range("E17")
        MyRange25 = xlSheet.Range("E18")
        MyRange26 = xlSheet.Range("E19")

        ' Rows 21 to 25 take overall coefficients and duties, rows 27 to 35 the plate and channel
        ' geometry, and rows 38 to 44 the short-named dimensions, passes and notes. Rows 26, 36
        ' and 37 stay empty.
        MyRange27 = xlSheet.Range("B21")
        MyRange28 = xlSheet.Range("B22")
        MyRange29 = xlSheet.Range("B23")
        MyRange30 = xlSheet.Range("B24")
        MyRange31 = xlSheet.Range("B25")
        MyRange32 = xlSheet.Range("B27")
        MyRange33 = xlSheet.Range("B28")
        MyRange34 = xlSheet.Range("B29")
        MyRange35 = xlSheet.Range("B30")
        MyRange36 = xlSheet.Range("B31")
        MyRange37 = xlSheet.Range("B32")
        MyRange38 = xlSheet.Range("B33")
        MyRange39 = xlSheet.Range("B34")
        MyRange40 = xlSheet.Range("B35")
        MyRange41 = xlSheet.Range("B38")
        MyRange42 = xlSheet.Range("B39")
        MyRange43 = xlSheet.Range("B40")
        MyRange44 = xlSheet.Range("B41")
        MyRange45 = xlSheet.Range("B42")
        MyRange46 = xlSheet.Range("B43")
        MyRange47 = xlSheet.Range("B44")

        ' Each cell gets one string built from a caption, the value on a form control and, where
        ' there is one, the unit label shown beside it on SummaryForm, joined by a space. Because
        ' the text starts with a caption, Excel stores it as text, not as a number usable in
        ' formulas. For example, with VelPortHLabel showing 1.25 and Label37 showing m/s, cell B14
        ' becomes "Velocity through Port: 1.25 m/s".
        MyRange1.Value = "Company: " & FormMain.CompanyText.Text
        MyRange2.Value = "Project Number: " & FormMain.ProjectNoText.Text
        MyRange3.Value = "Project Description: " & FormMain.ProjectDescText.Text
        MyRange4.Value = "Engineer: " & FormMain.EngineerText.Text
        ' Text1 and Text2 are copied into B7 and B8 with no caption.
        MyRange5.Value = SummaryForm.Text1.Text
        MyRange6.Value = SummaryForm.Text2.Text
        ' The From and To temperatures are written here without any unit. PrintableSummarylist
        ' appends TemperatureUnit to the same two labels.
        MyRange7.Value = "Hot side: " & SummaryForm.Label22.Text
        MyRange8.Value = "From: " & SummaryForm.Label23.Text
        MyRange9.Value = "To: " & SummaryForm.Label24.Text
        MyRange10.Value = "Port Mass Velocity: " & SummaryForm.Label27.Text & " " & SummaryForm.Label36.Text
        MyRange11.Value = "Velocity through Port: " & SummaryForm.VelPortHLabel.Text & " " & SummaryForm.Label37.Text
        MyRange12.Value = "Nusselt Number: " & SummaryForm.Label30.Text

        MyRange13.Value = "Heat Transfer Coefficient: " & SummaryForm.HtHLabel.Text & " " & SummaryForm.Label40.Text
        MyRange14.Value = "Port Pressure Drop: " & SummaryForm.Label32.Text & " " & SummaryForm.Label41.Text
        MyRange15.Value = "Channel Pressure Drop: " & SummaryForm.Label33.Text & " " & SummaryForm.Label42.Text
        MyRange16.Value = "Total Pressure Drop: " & SummaryForm.PDropHLabel.Text & " " & SummaryForm.Label43.Text
        ' The cold-side lines repeat the hot-side captions in the same order. They read the
        ' matching cold-side controls: Label44 to Label67, VelPortCLabel, HtCLabel and
        ' PDropCLabel.
        MyRange17.Value = "Cold side: " & SummaryForm.Label44.Text
        MyRange18.Value = "From: " & SummaryForm.Label46.Text
        MyRange19.Value = "To: " & SummaryForm.Label48.Text
        MyRange20.Value = "Port Mass Velocity: " & SummaryForm.Label53.Text & " " & SummaryForm.Label61.Text
        MyRange21.Value = "Velocity through Port: " & SummaryForm.VelPortCLabel.Text & " " & SummaryForm.Label62.Text
        MyRange22.Value = "Nusselt Number: " & SummaryForm.Label56.Text
        MyRange23.Value = "Heat Transfer Coefficient: " & SummaryForm.HtCLabel.Text & " " & SummaryForm.Label64.Text
        MyRange24.Value = "Port Pressure Drop: " & SummaryForm.Label58.Text & " " & SummaryForm.Label65.Text
        MyRange25.Value = "Channel Pressure Drop: " & SummaryForm.Label59.Text & " " & SummaryForm.Label66.Text
        MyRange26.Value = "Total Pressure Drop: " & SummaryForm.PDropCLabel.Text & " " & SummaryForm.Label67.Text
        ' Each overall line pairs a value label with the unit label next to it on SummaryForm. Uo
        ' clean and fouled come from UcLabel and UdLabel, and the heat load comes from
        ' HtDutyLabel.
        MyRange27.Value = "Uo - Clean: " & SummaryForm.UcLabel.Text & " " & SummaryForm.Label69.Text
        MyRange28.Value = "Uo - Fouled: " & SummaryForm.UdLabel.Text & " " & SummaryForm.Label71.Text
        MyRange29.Value = "Clean Heat Duty: " & SummaryForm.Label72.Text & " " & SummaryForm.Label73.Text
        MyRange30.Value = "Fouled Heat Duty: " & SummaryForm.Label74.Text & " " & SummaryForm.Label75.Text
        MyRange31.Value = "Heat load: " & SummaryForm.HtDutyLabel.Text & " " & SummaryForm.Label77.Text
        ' Plate count and channels per pass carry no unit label, so only the caption and value are
        ' written.
        MyRange32.Value = "Number of Plates: " & SummaryForm.NoPlatesLabel.Text
        MyRange33.Value = "Chevron Angle: " & SummaryForm.AngleLabel.Text & " " & SummaryForm.Label83.Text
        MyRange34.Value = "No of Channels/Pass: " & SummaryForm.ChPerPassLabel.Text
        MyRange35.Value = "Plate Pitch: " & SummaryForm.PlatePtLabel.Text & " " & SummaryForm.Label85.Text
        MyRange36.Value = "Comp. Plate Pack Length: " & SummaryForm.CompPackLenLabel.Text & " " & SummaryForm.Label87.Text
        MyRange37.Value = "Channel Equivalent Diameter: " & SummaryForm.Label88.Text & " " & SummaryForm.Label92.Text
        MyRange38.Value = "Channel Flow area: " & SummaryForm.Label89.Text & " " & SummaryForm.Label93.Text
        MyRange39.Value = "Total Effective Area: " & SummaryForm.AreaEffLabel.Text & " " & SummaryForm.Label94.Text
        MyRange40.Value = "Surface Area: " & SummaryForm.AreaSurLabel.Text & " " & SummaryForm.Label95.Text
        ' Lp, Lv, Dp, Lh and Lw keep their short captions exactly as SummaryForm shows them, each
        ' followed by its own unit label, Label96 to Label100.
        MyRange41.Value = "Lp: " & SummaryForm.LpLabel.Text & " " & SummaryForm.Label96.Text
        MyRange42.Value = "Lv: " & SummaryForm.LvLabel.Text & " " & SummaryForm.Label97.Text
        MyRange43.Value = "Dp: " & SummaryForm.DpLabel.Text & " " & SummaryForm.Label98.Text
        MyRange44.Value = "Lh: " & SummaryForm.LhLabel.Text & " " & SummaryForm.Label99.Text
        MyRange45.Value = "Lw: " & SummaryForm.LwLabel.Text & " " & SummaryForm.Label100.Text
        ' The Passes caption has no space after the colon, so 2 passes appear as "Passes:2".
        MyRange46.Value = "Passes:" & SummaryForm.PassesLabel.Text
        ' The notes go last, in B44, with no caption.
        MyRange47.Value = SummaryForm.NotesText.Text



        ' The path is taken as it is from exportxls.Text25. A failed save (or an earlier failed
        ' step) is reported, and the close and quit below still run.
        xlBook.SaveAs(exportxls.Text25.Text)
        If Err.Number <> 0 Then MsgBox("The workbook could not be written: " & Err.Description, MsgBoxStyle.Critical)

        xlSheet = Nothing

        ' This check skips Close when Workbooks.Add never produced a workbook. Close is called
        ' without a save argument, so if SaveAs failed and the workbook still has unsaved changes,
        ' the visible Excel asks the user whether to save it.
        If Not (xlBook Is Nothing) Then
            xlBook.Close()
        End If
        xlBook = Nothing


        ' Quit ends the Excel process started at the top of this method. Clearing the variables
        ' drops the .NET references to its COM objects.
        xlApp.Quit()
        xlApp = Nothing


    End Function

    ''' <summary>
    ''' Fills the Excel template datasheet.xltx with project data, both fluids' properties,
    ''' calculated results and plate specifications, each in a fixed cell of its "datasheet"
    ''' worksheet. Values are written as text with the current unit strings appended. Excel is then
    ''' made visible.
    ''' </summary>
    Public Function ExporttoDatasheet() As String()
        '' Export results to a new Datasheet in Excel using template

        On Error Resume Next

        ' Like export, this starts its own Excel process. Here it stays hidden until every cell
        ' has been written and Visible is set near the end.
        Dim xlApp As Microsoft.Office.Interop.Excel.Application = New Microsoft.Office.Interop.Excel.Application
        Dim xlBook As New Microsoft.Office.Interop.Excel.Workbook

        Dim xlSheet As Microsoft.Office.Interop.Excel.Worksheet


        ' Each Range starts as Nothing. myrange through myrange54 are assigned, in order, to the
        ' cell addresses listed below.
        Dim myrange As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange1 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange2 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange3 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange4 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange5 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange6 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange7 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange8 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange9 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange10 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange11 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange12 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange13 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange14 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange15 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange16 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange17 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange18 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange19 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange20 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange21 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange22 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange23 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange24 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange25 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange26 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange27 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange28 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange29 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange30 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange31 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange32 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange33 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange34 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange35 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange36 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange37 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange38 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange39 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange40 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange41 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange42 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange43 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange44 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange45 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange46 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange47 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange48 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange49 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange50 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange51 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange52 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange53 As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim myrange54 As Microsoft.Office.Interop.Excel.Range = Nothing

        ' The four temperature inputs are copied into the shared TH1, TH2, TC1 and TC2 variables.
        ' The datasheet then shows SpecForm as it stands at this call, and any other code reading
        ' those variables sees the same values afterwards.
        TH1 = SpecForm.TH1Text.Text
        TH2 = SpecForm.TH2Text.Text
        TC1 = SpecForm.TC1Text.Text
        TC2 = SpecForm.TC2Text.Text


        ' The path is built from Application.StartupPath, so datasheet.xltx has to sit in the same
        ' folder as the running executable.
        xlBook = xlApp.Workbooks.Open(Application.StartupPath & "\datasheet.xltx")

        ' The template must contain a worksheet named "datasheet", and every address below assumes
        ' its fixed layout. Moving a cell in the template means changing the matching address
        ' here.
        xlSheet = xlBook.Worksheets("datasheet")

        ' C3 to C8 take company, project description, project number, engineer, item tag and
        ' revision. The description comes before the number here, the reverse of export.
        myrange = xlSheet.Range("C3")
        myrange1 = xlSheet.Range("C4")
        myrange2 = xlSheet.Range("C5")
        myrange3 = xlSheet.Range("C6")
        myrange4 = xlSheet.Range("C7")
        myrange5 = xlSheet.Range("C8")

        ' Rows 11 to 20 each hold a hot/cold pair, with the hot value in column D and the cold
        ' value in column F. Row 13 is the exception: it holds hot inlet, hot outlet, cold inlet
        ' and cold outlet temperatures in D, E, F and G.
        myrange6 = xlSheet.Range("D11")
        myrange7 = xlSheet.Range("F11")

        myrange8 = xlSheet.Range("D12")
        myrange9 = xlSheet.Range("F12")

        myrange10 = xlSheet.Range("D13")
        myrange11 = xlSheet.Range("E13")
        myrange12 = xlSheet.Range("F13")
        myrange13 = xlSheet.Range("G13")

        myrange14 = xlSheet.Range("D14")
        myrange15 = xlSheet.Range("F14")

        myrange16 = xlSheet.Range("D15")
        myrange17 = xlSheet.Range("F15")

        myrange18 = xlSheet.Range("D16")
        myrange19 = xlSheet.Range("F16")

        myrange20 = xlSheet.Range("D17")
        myrange21 = xlSheet.Range("F17")

        myrange22 = xlSheet.Range("D18")
        myrange23 = xlSheet.Range("F18")

        myrange24 = xlSheet.Range("D19")
        myrange25 = xlSheet.Range("F19")

        myrange26 = xlSheet.Range("D20")
        myrange27 = xlSheet.Range("F20")

        ' Row 22 holds the SpecForm maximum pressure and the calculated pressure drop: hot side in
        ' D and E, cold side in F and G. Row 23 has effective area in D and surface area in G. D24
        ' has the duty, D25 the LMTD, and row 27 fouled U in D and clean U in F.
        myrange28 = xlSheet.Range("D22")
        myrange29 = xlSheet.Range("E22")
        myrange30 = xlSheet.Range("F22")
        myrange31 = xlSheet.Range("G22")

        myrange32 = xlSheet.Range("D23")
        myrange33 = xlSheet.Range("G23")

        myrange34 = xlSheet.Range("D24")
        myrange35 = xlSheet.Range("D25")

        myrange36 = xlSheet.Range("D27")
        myrange37 = xlSheet.Range("F27")

        ' C29 to C41 take plate material, gasket material, connection type, frame, plate
        ' conductivity and the plate dimensions. G39 to G41 take plate count, passes and channels
        ' per pass, and C42 takes the notes.
        myrange38 = xlSheet.Range("C29")
        myrange39 = xlSheet.Range("C30")
        myrange40 = xlSheet.Range("C31")
        myrange41 = xlSheet.Range("C32")
        myrange42 = xlSheet.Range("C33")
        myrange43 = xlSheet.Range("C34")
        myrange44 = xlSheet.Range("C35")
        myrange45 = xlSheet.Range("C36")
        myrange46 = xlSheet.Range("C37")
        myrange47 = xlSheet.Range("C38")
        myrange48 = xlSheet.Range("C39")
        myrange49 = xlSheet.Range("C40")
        myrange50 = xlSheet.Range("C41")

        myrange51 = xlSheet.Range("G39")
        myrange52 = xlSheet.Range("G40")
        myrange53 = xlSheet.Range("G41")
        myrange54 = xlSheet.Range("C42")

        myrange.Value = FormMain.CompanyText.Text
        myrange1.Value = FormMain.ProjectDescText.Text
        myrange2.Value = FormMain.ProjectNoText.Text
        myrange3.Value = FormMain.EngineerText.Text
        myrange4.Value = FormMain.ItemTagTextBox.Text
        myrange5.Value = FormMain.RevTextBox.Text

        myrange6.Value = SpecForm.ComponentHText.Text
        myrange7.Value = SpecForm.ComponentCText.Text

        ' Mass flows come from the shared MassFlowH and MassFlowC values, not from form text, and
        ' are written without rounding. NewEngineeringDatasheet rounds the same values to two
        ' decimals.
        myrange8.Value = MassFlowH & " " & MassFlowUnit
        myrange9.Value = MassFlowC & " " & MassFlowUnit

        ' All four temperatures share TemperatureUnit. A hot inlet of 80 is written as "80"
        ' followed by a space and that unit string.
        myrange10.Value = TH1 & " " & TemperatureUnit
        myrange11.Value = TH2 & " " & TemperatureUnit
        myrange12.Value = TC1 & " " & TemperatureUnit
        myrange13.Value = TC2 & " " & TemperatureUnit


        myrange14.Value = SpecForm.DenHText.Text & " " & DenUnit
        myrange15.Value = SpecForm.DenCText.Text & " " & DenUnit

        myrange16.Value = SpecForm.CpHText.Text & " " & CpUnit
        myrange17.Value = SpecForm.CpCText.Text & " " & CpUnit

        myrange18.Value = SpecForm.ViscHText.Text & " " & ViscUnit
        myrange19.Value = SpecForm.ViscCText.Text & " " & ViscUnit

        myrange20.Value = SpecForm.KHText.Text & " " & KUnit
        myrange21.Value = SpecForm.KCText.Text & " " & KUnit

        myrange22.Value = SpecForm.FoulHText.Text & " " & FoulingUnit
        myrange23.Value = SpecForm.FoulCText.Text & " " & FoulingUnit

        ' Row 19 holds the per-side coefficients HtHLabel and HtCLabel. They carry UUnit, the same
        ' unit string used for the overall coefficients in row 27.
        myrange24.Value = SummaryForm.HtHLabel.Text & " " & UUnit
        myrange25.Value = SummaryForm.HtCLabel.Text & " " & UUnit

        myrange26.Value = SummaryForm.VelPortHLabel.Text & " " & VelocityUnit
        myrange27.Value = SummaryForm.VelPortCLabel.Text & " " & VelocityUnit

        myrange28.Value = SpecForm.PHMaxText.Text & " " & PressureUnit
        myrange29.Value = SummaryForm.PDropHLabel.Text & " " & PressureUnit

        myrange30.Value = SpecForm.PCMaxText.Text & " " & PressureUnit
        myrange31.Value = SummaryForm.PDropCLabel.Text & " " & PressureUnit

        myrange32.Value = SummaryForm.AreaEffLabel.Text & " " & AreaUnit
        myrange33.Value = SummaryForm.AreaSurLabel.Text & " " & AreaUnit

        myrange34.Value = SummaryForm.HtDutyLabel.Text & " " & DutyUnit

        ' The LMTD is read from Calc1Form, not SummaryForm, so Calc1Form must still hold its last
        ' calculated result when this runs.
        myrange35.Value = Calc1Form.LMTDLabel.Text & " " & TemperatureUnit
        myrange36.Value = SummaryForm.UdLabel.Text & " " & UUnit
        myrange37.Value = SummaryForm.UcLabel.Text & " " & UUnit

        ' The same rule applies to plate material, gasket material, connection type and frame.
        ' When the combo text equals "Other", the matching free-text box supplies the value; any
        ' other selection is written as the combo text. For example, with FrameCombo set to Other
        ' and FrameText holding a custom frame name, C32 receives that custom name.
        If Spec2Form.PlateMaterialCombo.Text = "Other" Then
            myrange38.Value = Spec2Form.PlateMaterialText.Text
        Else
            myrange38.Value = Spec2Form.PlateMaterialCombo.Text
        End If

        If Spec2Form.GasketMaterialCombo.Text = "Other" Then
            myrange39.Value = Spec2Form.GasketMaterialText.Text
        Else
            myrange39.Value = Spec2Form.GasketMaterialCombo.Text
        End If


        If Spec2Form.ConnectionTypeCombo.Text = "Other" Then
            myrange40.Value = Spec2Form.ConnectionTypeText.Text
        Else
            myrange40.Value = Spec2Form.ConnectionTypeCombo.Text
        End If

        If Spec2Form.FrameCombo.Text = "Other" Then
            myrange41.Value = Spec2Form.FrameText.Text
        Else
            myrange41.Value = Spec2Form.FrameCombo.Text
        End If

        ' Plate conductivity reuses KUnit, the unit already applied to the two fluid
        ' conductivities in row 17.
        myrange42.Value = Spec2Form.PlateKText.Text & " " & KUnit

        ' Pack length, plate thickness, port diameter, pitch and channel spacing all carry
        ' DiameterUnit, while Lh and Lv carry LengthUnit. The chevron angle always gets the
        ' literal suffix " Degrees", whatever units are in use.
        myrange43.Value = SummaryForm.CompPackLenLabel.Text & " " & DiameterUnit
        myrange44.Value = SummaryForm.AngleLabel.Text & " Degrees"
        myrange45.Value = SummaryForm.LhLabel.Text & " " & LengthUnit
        myrange46.Value = SummaryForm.LvLabel.Text & " " & LengthUnit
        myrange47.Value = Spec2Form.PlateThicknessText.Text & " " & DiameterUnit
        myrange48.Value = SummaryForm.DpLabel.Text & " " & DiameterUnit
        myrange49.Value = SummaryForm.PlatePtLabel.Text & " " & DiameterUnit
        ' Channel spacing is taken from the Spec2Form input box here. The report routine reads
        ' Calc2Form.ChSpacingLabel instead.
        myrange50.Value = Spec2Form.ChSpacingText.Text & " " & DiameterUnit

        ' Plate count, passes and channels per pass are written as bare values with no unit
        ' suffix.
        myrange51.Value = SummaryForm.NoPlatesLabel.Text

        myrange52.Value = SummaryForm.PassesLabel.Text

        myrange53.Value = SummaryForm.ChPerPassLabel.Text

        myrange54.Value = SummaryForm.NotesText.Text


        xlApp.Visible = True

        xlApp = Nothing
        xlSheet = Nothing

        If Not (xlBook Is Nothing) Then
            xlBook.Close()
        End If
        xlBook = Nothing

        xlApp.Quit()
        xlApp = Nothing

    End Function


    ''' <summary>
    ''' Appends a plain-text version of the summary to the given list box, one line per item, with
    ''' rows of equals signs as separators between the header, hot side, cold side, overall results
    ''' and dimensions. Items are only added, never cleared, so calling it twice on the same box
    ''' lists everything twice. There is no error trap here, so passing Nothing raises
    ''' NullReferenceException at the first Add.
    ''' </summary>
    Function PrintableSummarylist(ByVal mylistbox As ListBox)

        ' SummaryForm.Text2 is listed first, before the company lines. Text1 is not listed at all.
        mylistbox.Items.Add(SummaryForm.Text2.Text)
        mylistbox.Items.Add("Company: " & FormMain.CompanyText.Text)
        mylistbox.Items.Add("Project Number: " & FormMain.ProjectNoText.Text)
        mylistbox.Items.Add("Project Description: " & FormMain.ProjectDescText.Text)
        mylistbox.Items.Add("Engineer: " & FormMain.EngineerText.Text)
        mylistbox.Items.Add("===========================================")
        mylistbox.Items.Add("===========================================")
        mylistbox.Items.Add("Hot side: " & SummaryForm.Label22.Text)
        mylistbox.Items.Add("===========================================")
        ' Unlike export, the From and To temperatures here carry TemperatureUnit.
        mylistbox.Items.Add("From: " & SummaryForm.Label23.Text & " " & TemperatureUnit)
        mylistbox.Items.Add("To: " & SummaryForm.Label24.Text & " " & TemperatureUnit)
        mylistbox.Items.Add("Port Mass Velocity: " & SummaryForm.Label27.Text & " " & SummaryForm.Label36.Text)
        mylistbox.Items.Add("Velocity through Port: " & SummaryForm.VelPortHLabel.Text & " " & SummaryForm.Label37.Text)
        mylistbox.Items.Add("Nusselt Number: " & SummaryForm.Label30.Text)
        mylistbox.Items.Add("Heat Transfer Coefficient: " & SummaryForm.HtHLabel.Text & " " & SummaryForm.Label40.Text)
        mylistbox.Items.Add("Port Pressure Drop: " & SummaryForm.Label32.Text & " " & SummaryForm.Label41.Text)
        mylistbox.Items.Add("Channel Pressure Drop: " & SummaryForm.Label33.Text & " " & SummaryForm.Label42.Text)
        mylistbox.Items.Add("Total Pressure Drop: " & SummaryForm.PDropHLabel.Text & " " & SummaryForm.Label43.Text)
        mylistbox.Items.Add("===========================================")
        mylistbox.Items.Add("Cold side: " & SummaryForm.Label44.Text)
        mylistbox.Items.Add("===========================================")
        mylistbox.Items.Add("From: " & SummaryForm.Label46.Text & " " & TemperatureUnit)
        mylistbox.Items.Add("To: " & SummaryForm.Label48.Text & " " & TemperatureUnit)
        mylistbox.Items.Add("Port Mass Velocity: " & SummaryForm.Label53.Text & " " & SummaryForm.Label61.Text)
        mylistbox.Items.Add("Velocity through Port: " & SummaryForm.VelPortCLabel.Text & " " & SummaryForm.Label62.Text)
        mylistbox.Items.Add("Nusselt Number: " & SummaryForm.Label56.Text)
        mylistbox.Items.Add("Heat Transfer Coefficient: " & SummaryForm.HtCLabel.Text & " " & SummaryForm.Label64.Text)
        mylistbox.Items.Add("Port Pressure Drop: " & SummaryForm.Label58.Text & " " & SummaryForm.Label65.Text)
        mylistbox.Items.Add("Channel Pressure Drop: " & SummaryForm.Label59.Text & " " & SummaryForm.Label66.Text)
        mylistbox.Items.Add("Total Pressure Drop: " & SummaryForm.PDropCLabel.Text & " " & SummaryForm.Label67.Text)
        mylistbox.Items.Add("===========================================")
        mylistbox.Items.Add("Uo - Clean: " & SummaryForm.UcLabel.Text & " " & SummaryForm.Label69.Text)
        mylistbox.Items.Add("Uo - Fouled: " & SummaryForm.UdLabel.Text & " " & SummaryForm.Label71.Text)
        ' These captions say which overall coefficient each heat duty is based on. export uses
        ' shorter captions for the same two labels.
        mylistbox.Items.Add("Clean Heat Duty (Based on Uo-Clean): " & SummaryForm.Label72.Text & " " & SummaryForm.Label73.Text)
        mylistbox.Items.Add("Fouled Heat Duty (Based on Uo-Fouled): " & SummaryForm.Label74.Text & " " & SummaryForm.Label75.Text)
        mylistbox.Items.Add("Duty: " & SummaryForm.HtDutyLabel.Text & " " & SummaryForm.Label77.Text)
        ' The corrected LMTD comes from Calc1Form and has no line in export, so Calc1Form must
        ' hold a result for this line to be filled.
        mylistbox.Items.Add("LMTD - Corrected: " & Calc1Form.LMTDLabel.Text & " " & TemperatureUnit)
        mylistbox.Items.Add("Number of Plates: " & SummaryForm.NoPlatesLabel.Text)
        mylistbox.Items.Add("Chevron Angle: " & SummaryForm.AngleLabel.Text & " " & SummaryForm.Label83.Text)
        mylistbox.Items.Add("No of Channels/Pass: " & SummaryForm.ChPerPassLabel.Text)
        mylistbox.Items.Add("Plate Pitch: " & SummaryForm.PlatePtLabel.Text & " " & SummaryForm.Label85.Text)
        mylistbox.Items.Add("Comp. Plate Pack Length: " & SummaryForm.CompPackLenLabel.Text & " " & SummaryForm.Label87.Text)
        mylistbox.Items.Add("Channel Equivalent Diameter: " & SummaryForm.Label88.Text & " " & SummaryForm.Label92.Text)
        mylistbox.Items.Add("Channel Flow area: " & SummaryForm.Label89.Text & " " & SummaryForm.Label93.Text)
        mylistbox.Items.Add("Total Effective Area: " & SummaryForm.AreaEffLabel.Text & " " & SummaryForm.Label94.Text)
        mylistbox.Items.Add("Surface Area: " & SummaryForm.AreaSurLabel.Text & " " & SummaryForm.Label95.Text)
        mylistbox.Items.Add("===========================================")
        mylistbox.Items.Add("Lp: " & SummaryForm.LpLabel.Text & " " & SummaryForm.Label96.Text)
        mylistbox.Items.Add("Lv: " & SummaryForm.LvLabel.Text & " " & SummaryForm.Label97.Text)
        mylistbox.Items.Add("Dp: " & SummaryForm.DpLabel.Text & " " & SummaryForm.Label98.Text)
        mylistbox.Items.Add("Lh: " & SummaryForm.LhLabel.Text & " " & SummaryForm.Label99.Text)
        mylistbox.Items.Add("Lw: " & SummaryForm.LwLabel.Text & " " & SummaryForm.Label100.Text)


        ' As in export, there is no space after "Passes:". SummaryForm.NotesText is not listed
        ' here, although both Excel routines write it.
        mylistbox.Items.Add("Passes:" & SummaryForm.PassesLabel.Text)
        mylistbox.Items.Add("===========================================")

        ' Always returns Nothing; the result of this routine is the filled list box.
        Return Nothing

    End Function

    ''' <summary>
    ''' Fills the local report in datasheet.ReportViewer1 with 56 named parameters built from the
    ''' same form controls as the Excel datasheet, then switches the viewer to print layout. The
    ''' string names are the keys the report definition looks parameters up by, so renaming one here
    ''' breaks the link unless the report changes too.
    ''' </summary>
    Function NewEngineeringDatasheet()

        ' A FormatNumber call on text that is not a number throws, for example on a temperature
        ' box or plate count. Under this setting that skips the line that creates that parameter,
        ' leaving it as Nothing, and the routine carries on with the rest.
        On Error Resume Next

        ' The viewer is shown and refreshed once before any parameter is built. It is refreshed
        ' again below, just before the parameters are set.
        datasheet.ReportViewer1.Show()
        datasheet.ReportViewer1.RefreshReport()


        Dim myparameter1 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("mycompany", FormMain.CompanyText.Text)
        Dim myparameter2 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("myproject", FormMain.ProjectDescText.Text)
        Dim myparameter3 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("myprojectno", FormMain.ProjectNoText.Text)
        Dim myparameter4 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("myengineer", FormMain.EngineerText.Text)
        Dim myparameter5 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("myitemtag", FormMain.ItemTagTextBox.Text)
        Dim myparameter6 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("myrevision", FormMain.RevTextBox.Text)
        ' The date is passed as the picker's display text, so its format follows the
        ' DateTimePicker's own Format setting.
        Dim myparameter7 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("mydate", FormMain.DateTimePicker1.Text)
        Dim myparameter8 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("hfluidname", SpecForm.ComponentHText.Text)
        Dim myparameter9 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("cfluidname", SpecForm.ComponentCText.Text)
        ' Mass flows are rounded to two decimals before the unit is appended, so a hot flow of
        ' 3.14159 becomes "3.14" followed by MassFlowUnit. FormatNumber also adds digit grouping
        ' according to the regional settings.
        Dim myparameter10 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("hmassflow", FormatNumber(MassFlowH, 2) & " " & MassFlowUnit)
        Dim myparameter11 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("cmassflow", FormatNumber(MassFlowC, 2) & " " & MassFlowUnit)
        ' The temperature text boxes are converted and rounded to two decimals, so a hot inlet
        ' typed as "80" becomes "80.00" followed by TemperatureUnit. Fluid properties below are
        ' passed as typed, without rounding.
        Dim myparameter12 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("htempin", FormatNumber(SpecForm.TH1Text.Text, 2) & " " & TemperatureUnit)
        Dim myparameter13 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("htempout", FormatNumber(SpecForm.TH2Text.Text, 2) & " " & TemperatureUnit)
        Dim myparameter14 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("ctempin", FormatNumber(SpecForm.TC1Text.Text, 2) & " " & TemperatureUnit)
        Dim myparameter15 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("ctempout", FormatNumber(SpecForm.TC2Text.Text, 2) & " " & TemperatureUnit)
        Dim myparameter16 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("hdensity", SpecForm.DenHText.Text & " " & DenUnit)
        Dim myparameter17 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("cdensity", SpecForm.DenCText.Text & " " & DenUnit)
        Dim myparameter18 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("hcp", SpecForm.CpHText.Text & " " & CpUnit)
        Dim myparameter19 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("ccp", SpecForm.CpCText.Text & " " & CpUnit)
        Dim myparameter20 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("hvisc", SpecForm.ViscHText.Text & " " & ViscUnit)
        Dim myparameter21 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("cvisc", SpecForm.ViscCText.Text & " " & ViscUnit)
        Dim myparameter22 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("hthermalcond", SpecForm.KHText.Text & " " & KUnit)
        Dim myparameter23 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("cthermalcond", SpecForm.KCText.Text & " " & KUnit)
        Dim myparameter24 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("hfouling", SpecForm.FoulHText.Text & " " & FoulingUnit)
        Dim myparameter25 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("cfouling", SpecForm.FoulCText.Text & " " & FoulingUnit)
        Dim myparameter26 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("hcoefficient", SummaryForm.HtHLabel.Text & " " & UUnit)
        Dim myparameter27 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("ccoefficient", SummaryForm.HtCLabel.Text & " " & UUnit)
        Dim myparameter28 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("hvel", SummaryForm.VelPortHLabel.Text & " " & VelocityUnit)
        Dim myparameter29 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("cvel", SummaryForm.VelPortCLabel.Text & " " & VelocityUnit)
        Dim myparameter30 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("hpressureallow", SpecForm.PHMaxText.Text & " " & PressureUnit)
        Dim myparameter31 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("hpressurecalc", SummaryForm.PDropHLabel.Text & " " & PressureUnit)
        Dim myparameter32 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("cpressureallow", SpecForm.PCMaxText.Text & " " & PressureUnit)
        Dim myparameter33 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("cpressurecalc", SummaryForm.PDropCLabel.Text & " " & PressureUnit)
        Dim myparameter34 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("area_eff", SummaryForm.AreaEffLabel.Text & " " & AreaUnit)
        Dim myparameter35 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("area_sur", SummaryForm.AreaSurLabel.Text & " " & AreaUnit)
        ' LMTD is read from SummaryForm.LMTDLabel and duty from Calc1Form.DutyLabel, so both
        ' controls must hold current results when this runs.
        Dim myparameter36 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("lmtd", SummaryForm.LMTDLabel.Text & " " & TemperatureUnit)
        Dim myparameter37 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("duty", Calc1Form.DutyLabel.Text & " " & DutyUnit)
        Dim myparameter38 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("udesign", SummaryForm.UdLabel.Text & " " & UUnit)
        Dim myparameter39 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("uclean", SummaryForm.UcLabel.Text & " " & UUnit)

        ' The same "Other" rule as the Excel datasheet applies here. The free-text box is used
        ' only when the combo text equals "Other", otherwise the combo text itself.
        Dim myparameter40 As Microsoft.Reporting.WinForms.ReportParameter
        If Spec2Form.PlateMaterialCombo.Text = "Other" Then
            myparameter40 = New Microsoft.Reporting.WinForms.ReportParameter("platematerial", Spec2Form.PlateMaterialText.Text)
        Else
            myparameter40 = New Microsoft.Reporting.WinForms.ReportParameter("platematerial", Spec2Form.PlateMaterialCombo.Text)
        End If

        Dim myparameter41 As Microsoft.Reporting.WinForms.ReportParameter
        If Spec2Form.GasketMaterialCombo.Text = "Other" Then
            myparameter41 = New Microsoft.Reporting.WinForms.ReportParameter("gasketmaterial", Spec2Form.GasketMaterialText.Text)
        Else
            myparameter41 = New Microsoft.Reporting.WinForms.ReportParameter("gasketmaterial", Spec2Form.GasketMaterialCombo.Text)
        End If

        Dim myparameter42 As Microsoft.Reporting.WinForms.ReportParameter
        If Spec2Form.ConnectionTypeCombo.Text = "Other" Then
            myparameter42 = New Microsoft.Reporting.WinForms.ReportParameter("connectiontype", Spec2Form.ConnectionTypeText.Text)
        Else
            myparameter42 = New Microsoft.Reporting.WinForms.ReportParameter("connectiontype", Spec2Form.ConnectionTypeCombo.Text)
        End If

        Dim myparameter43 As Microsoft.Reporting.WinForms.ReportParameter
        If Spec2Form.FrameCombo.Text = "Other" Then
            myparameter43 = New Microsoft.Reporting.WinForms.ReportParameter("frame", Spec2Form.FrameText.Text)
        Else
            myparameter43 = New Microsoft.Reporting.WinForms.ReportParameter("frame", Spec2Form.FrameCombo.Text)
        End If

        ' Plate conductivity uses KUnit and the plate dimensions use DiameterUnit or LengthUnit,
        ' matching the suffixes written to the Excel datasheet.
        Dim myparameter44 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("materialthermalcond", Spec2Form.PlateKText.Text & " " & KUnit)
        Dim myparameter45 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("packlength", SummaryForm.CompPackLenLabel.Text & " " & DiameterUnit)
        Dim myparameter46 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("chevron", SummaryForm.AngleLabel.Text & " Degrees")
        Dim myparameter47 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("width", SummaryForm.LhLabel.Text & " " & LengthUnit)
        Dim myparameter48 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("portlength", SummaryForm.LvLabel.Text & " " & LengthUnit)
        Dim myparameter49 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("thickness", Spec2Form.PlateThicknessText.Text & " " & DiameterUnit)
        Dim myparameter50 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("diameter", SummaryForm.DpLabel.Text & " " & DiameterUnit)
        Dim myparameter51 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("pitch", SummaryForm.PlatePtLabel.Text & " " & DiameterUnit)

        ' Spacing comes from Calc2Form.ChSpacingLabel, so Calc2Form must hold its computed spacing
        ' when this runs.
        Dim myparameter52 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("spacing", Calc2Form.ChSpacingLabel.Text & " " & DiameterUnit)
        ' Plate count is formatted to one decimal and passes to two, so 41 plates and 2 passes
        ' appear as "41.0" and "2.00". Channels per pass go in as text, unchanged.
        Dim myparameter53 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("noofplates", FormatNumber(SummaryForm.NoPlatesLabel.Text, 1))
        Dim myparameter54 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("noofpasses", FormatNumber(SummaryForm.PassesLabel.Text, 2))
        Dim myparameter55 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("noofcha", SummaryForm.ChPerPassLabel.Text)

        ' The notes go in as typed, with no unit or formatting.
        Dim myparameter56 As Microsoft.Reporting.WinForms.ReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("comments", SummaryForm.NotesText.Text)



        ' The second refresh comes before the SetParameters calls. Each call passes a single
        ' parameter, so the report receives them one at a time in the order they were built.
        datasheet.ReportViewer1.RefreshReport()

        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter1)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter2)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter3)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter4)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter5)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter6)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter7)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter8)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter9)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter10)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter11)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter12)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter13)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter14)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter15)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter16)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter17)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter18)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter19)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter20)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter21)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter22)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter23)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter24)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter25)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter26)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter27)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter28)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter29)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter30)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter31)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter32)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter33)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter34)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter35)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter36)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter37)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter38)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter39)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter40)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter41)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter42)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter43)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter44)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter45)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter46)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter47)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter48)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter49)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter50)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter51)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter52)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter53)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter54)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter55)
        datasheet.ReportViewer1.LocalReport.SetParameters(myparameter56)

        ' DoEvents lets the form process pending window messages, such as repaints after the
        ' refresh and parameter changes, before the display mode is switched.
        Application.DoEvents()

        ' PrintLayout shows the report paginated as it would print, rather than in the viewer's
        ' normal on-screen layout.
        datasheet.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)


    End Function

End Module
