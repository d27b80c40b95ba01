' Draws the temperature profiles of two fluid sides as two straight lines on a chart form and
' warns when those lines cross. PlotTemperatureCross checks the inputs and asks
' Detect_Hot_Cold_Sides which side is hot and which is cold. It then places each side's two
' temperatures at x = 10 and x = 90 and passes the same endpoints to SegmentsIntersect to look for
' a crossing. Messages go to the top of an optional log list box, or to a message box when no log
' box is given. Max and Min give both Y axes the same range.
Imports System.Windows.Forms.DataVisualization.Charting

Namespace TemperatureCross
''' <summary>
''' Holds no fields: each call builds its own ChartForm, so calls do not affect each other.
''' </summary>
Public Class TemperatureCrossPlotter


    ''' <summary>
    ''' Declares no return type and sets no value, so it returns Nothing. Its results are the shown
    ''' chart and the log or message-box text. Any exception raised inside is caught and discarded,
    ''' so a failure simply ends the call.
    ''' </summary>
    Public Function PlotTemperatureCross(ByVal CoCurrentFlow As Boolean, ByVal CounterCurrentFlow As Boolean,
                                         ByVal SideA_T1 As Double, ByVal SideA_T2 As Double,
                                         ByVal SideB_T1 As Double, ByVal SideB_T2 As Double,
                                         ByVal SideA_Name As String, ByVal SideB_Name As String,
                                         ByVal TemperatureUnit As String,
                                         Optional ByVal LogListBox As ListBox = Nothing)


        Try

            Dim PlotForm As New ChartForm
            ' This exact string decides later which points are plotted and which crossing test
            ' runs, so its two values must match the comparisons below.
            Dim FlowArrangement As String = ""

            PlotForm.CoCurrentPictureBox.Visible = False
            PlotForm.CounterCurrPictureBox.Visible = False

            If CoCurrentFlow Then
                FlowArrangement = "Co-Current Flow"
                PlotForm.CoCurrentPictureBox.Visible = True
                PlotForm.CounterCurrPictureBox.Visible = False
            End If

            ' Runs after the co-current block, so if both flags are True, counter-current wins.
            If CounterCurrentFlow Then
                FlowArrangement = "Counter Current Flow"
                PlotForm.CoCurrentPictureBox.Visible = False
                PlotForm.CounterCurrPictureBox.Visible = True
            End If

            'ERROR Handling
            'Check if flow configuration is selected
            If CounterCurrentFlow = False And CoCurrentFlow = False And LogListBox IsNot Nothing Then
                ' All input checks run only when a log box is supplied. Without one, a missing
                ' flow choice leaves FlowArrangement empty, so no points are added and no crossing
                ' test runs, but the form is still shown.
                LogListBox.Items.Insert(0, "INPUT ERROR - Please define flow arrangment before plotting a temperature profile")
                Exit Function
            End If

            'Check if all temperatures have been defined on each side
            If LogListBox IsNot Nothing Then
                'Check if Temperatures are defined
                If SideA_T1 = 0.0 Then
                    ' A temperature of exactly 0.0 counts as not entered, so a real reading of 0
                    ' is rejected too. Each check exits at the first missing value, and the
                    ' created form is never shown.
                    LogListBox.Items.Insert(0, "INPUT ERROR - " & SideA_Name & " inlet Temperature must be identified before plotting a temperature profile")
                    Exit Function
                End If

                If SideA_T2 = 0.0 Then
                    LogListBox.Items.Insert(0, "INPUT ERROR - " & SideA_Name & " exit Temperature must be identified before plotting a temperature profile")
                    Exit Function
                End If

                If SideB_T1 = 0.0 Then
                    LogListBox.Items.Insert(0, "INPUT ERROR - " & SideB_Name & " inlet Temperature must be identified before plotting a temperature profile")
                    Exit Function
                End If

                If SideB_T2 = 0.0 Then
                    LogListBox.Items.Insert(0, "INPUT ERROR - " & SideB_Name & " exit Temperature must be identified before plotting a temperature profile")
                    Exit Function
                End If

            End If


            'Detect Hot and Cold sides and load Temp values
            Dim HotSideName As String = ""
            Dim ColdSideName As String = ""
            ' HotSideName and ColdSideName are filled through ByRef. Both become "-" when the
            ' direction of change does not identify the sides.
            Detect_Hot_Cold_Sides(SideA_T1, SideA_T2, SideB_T1, SideB_T2, SideA_Name,
                                  SideB_Name, HotSideName, ColdSideName)

            ' The form is shown without blocking before the chart is filled, and the code after
            ' this line updates it in place.
            If Not PlotForm.Visible Then PlotForm.Visible = True
            PlotForm.Chart1.Series.Clear()
            PlotForm.Chart1.Titles.Clear()
            PlotForm.Chart1.Titles.Add(FlowArrangement)
            PlotForm.Chart1.Titles(0).Font = New Font("Microsoft Sans Serif", 12, FontStyle.Bold)
            PlotForm.Chart1.Titles(0).ForeColor = Drawing.Color.Purple
            Dim SideASeries As New Series
            Dim SideBSeries As New Series
            ' These default names suit a hot side B. For example, with A going 150→90 and B going
            ' 30→70, side A is hot and the If below swaps the labels.
            SideASeries.Name = ColdSideName & " (Cold Side Profile)"
            SideBSeries.Name = HotSideName & " (Hot Side Profile)"
            ' Each series carries its own side's temperatures (see below), so a hot side A names them
            ' the other way round.
            If HotSideName = SideA_Name And HotSideName <> SideB_Name Then
                SideASeries.Name = HotSideName & " (Hot Side Profile)"
                SideBSeries.Name = ColdSideName & " (Cold Side Profile)"
            End If


            SideASeries.ChartType = SeriesChartType.Line
            SideBSeries.ChartType = SeriesChartType.Line
            ' Fresh Axis objects replace the chart area's Y axes and drop any settings they had.
            ' With margins off, each axis ends exactly at the lowest and highest of the four
            ' temperatures.
            PlotForm.Chart1.ChartAreas("ChartArea1").AxisY = New Axis
            PlotForm.Chart1.ChartAreas("ChartArea1").AxisY.IsMarginVisible = False
            PlotForm.Chart1.ChartAreas("ChartArea1").AxisY2 = New Axis
            PlotForm.Chart1.ChartAreas("ChartArea1").AxisY2.IsMarginVisible = False
            ' The temperature range goes on the fresh axes above, which would otherwise drop it.
            PlotForm.Chart1.ChartAreas(0).AxisY.Maximum = Max(SideB_T1, SideB_T2, SideA_T1, SideA_T2)
            PlotForm.Chart1.ChartAreas(0).AxisY.Minimum = Min(SideB_T1, SideB_T2, SideA_T1, SideA_T2)
            PlotForm.Chart1.ChartAreas(0).AxisY2.Maximum = Max(SideB_T1, SideB_T2, SideA_T1, SideA_T2)
            PlotForm.Chart1.ChartAreas(0).AxisY2.Minimum = Min(SideB_T1, SideB_T2, SideA_T1, SideA_T2)
            ' The X axis has no physical meaning. Points sit at 10 and 90, which leaves 10 units
            ' of room at each end.
            PlotForm.Chart1.ChartAreas(0).AxisX.Minimum = 0
            PlotForm.Chart1.ChartAreas(0).AxisX.Maximum = 100


            ' X labels are hidden because 10 and 90 are only positions, so the temperature unit
            ' goes in the X axis title.
            PlotForm.Chart1.ChartAreas(0).AxisX.Title = "Temperature Profile (" & TemperatureUnit & ")"
            PlotForm.Chart1.ChartAreas("ChartArea1").AxisX.LabelStyle.Enabled = False
            PlotForm.Chart1.ChartAreas("ChartArea1").AxisY.LabelStyle.Enabled = True

            ' Y2 repeats the Y range, so temperature labels appear on both sides of the plot.
            PlotForm.Chart1.ChartAreas("ChartArea1").AxisY2.Enabled = AxisEnabled.True
            PlotForm.Chart1.ChartAreas("ChartArea1").AxisY2.LabelStyle.Enabled = True

            ' SideBSeries is added first, so it becomes Series(0) and SideASeries becomes Series(1).
            ' Every index-based call below depends on this order.
            PlotForm.Chart1.Series.Add(SideBSeries)
            PlotForm.Chart1.Series.Add(SideASeries)

            ' Each point shows its temperature as a label, and the thick lines make the two
            ' profiles easy to tell apart.
            PlotForm.Chart1.Series(0).IsValueShownAsLabel = True
            PlotForm.Chart1.Series(0).BorderWidth = 3
            PlotForm.Chart1.Series(1).IsValueShownAsLabel = True
            PlotForm.Chart1.Series(1).BorderWidth = 3

            If FlowArrangement = "Counter Current Flow" Then
                ' In counter-current flow, side A is drawn reversed (T2 on the left, T1 on the
                ' right), so the two streams enter at opposite ends.
                PlotForm.Chart1.Series(0).Points.AddXY(10, SideB_T1)
                PlotForm.Chart1.Series(0).Points.AddXY(90, SideB_T2)
                PlotForm.Chart1.Series(1).Points.AddXY(10, SideA_T2)
                PlotForm.Chart1.Series(1).Points.AddXY(90, SideA_T1)
            End If

            If FlowArrangement = "Co-Current Flow" Then
                ' In co-current flow, both inlets (T1) sit at x = 10 and both outlets (T2) sit at
                ' x = 90.
                PlotForm.Chart1.Series(0).Points.AddXY(10, SideB_T1)
                PlotForm.Chart1.Series(0).Points.AddXY(90, SideB_T2)
                PlotForm.Chart1.Series(1).Points.AddXY(10, SideA_T1)
                PlotForm.Chart1.Series(1).Points.AddXY(90, SideA_T2)

            End If


            PlotForm.Chart1.Legends(0).Enabled = True
            PlotForm.Chart1.ChartAreas(0).AxisX.MinorGrid.Enabled = False
            PlotForm.Chart1.ChartAreas(0).AxisX.MajorGrid.Enabled = False
            PlotForm.Chart1.ChartAreas(0).AxisY2.MinorGrid.Enabled = False
            PlotForm.Chart1.ChartAreas(0).AxisY2.MajorGrid.Enabled = False
            PlotForm.Chart1.ChartAreas(0).AxisY.MinorGrid.Enabled = False
            PlotForm.Chart1.ChartAreas(0).AxisY.MajorGrid.Enabled = False


            'COLOR SideBSeries and SideASeries
            If (HotSideName = SideA_Name And ColdSideName = SideB_Name) Then

                'Set Labels and colors for Hot and Cold Sides
                PlotForm.Chart1.Series(1).Color = Drawing.Color.Red
                ' Side A is hot and sits in Series(1), so Series(1) is red and Series(0) is blue.
                ' Each label takes its line's colour as background, with white text. When the
                ' sides were not detected ("-"), neither colour block runs and the chart's default
                ' colours stay.
                PlotForm.Chart1.Series(0).Color = Drawing.Color.Blue
                PlotForm.Chart1.Series(1).SmartLabelStyle.Enabled = True
                PlotForm.Chart1.Series(1).SmartLabelStyle.AllowOutsidePlotArea = LabelOutsidePlotAreaStyle.Yes
                PlotForm.Chart1.Series(1).SmartLabelStyle.IsMarkerOverlappingAllowed = False
                PlotForm.Chart1.Series(1).SmartLabelStyle.MovingDirection = LabelAlignmentStyles.Bottom
                PlotForm.Chart1.Series(1).LabelBackColor = Drawing.Color.Red
                PlotForm.Chart1.Series(1).LabelForeColor = Drawing.Color.White
                PlotForm.Chart1.Series(1).LabelBorderWidth = 1
                PlotForm.Chart1.Series(1).LabelBorderColor = Drawing.Color.Black
                PlotForm.Chart1.Series(0).SmartLabelStyle.Enabled = True
                PlotForm.Chart1.Series(0).SmartLabelStyle.AllowOutsidePlotArea = LabelOutsidePlotAreaStyle.Yes
                PlotForm.Chart1.Series(0).SmartLabelStyle.IsMarkerOverlappingAllowed = False
                PlotForm.Chart1.Series(0).SmartLabelStyle.MovingDirection = LabelAlignmentStyles.Bottom
                PlotForm.Chart1.Series(0).LabelBackColor = Drawing.Color.Blue
                PlotForm.Chart1.Series(0).LabelForeColor = Drawing.Color.White
                PlotForm.Chart1.Series(0).LabelBorderWidth = 1
                PlotForm.Chart1.Series(0).LabelBorderColor = Drawing.Color.Black

            End If

            ' Mirror case: side B is hot and sits in Series(0), so Series(0) is red.
            If (ColdSideName = SideA_Name And HotSideName = SideB_Name) Then

                'Set Labels and colors for Hot and Cold Sides
                PlotForm.Chart1.Series(0).Color = Drawing.Color.Red
                PlotForm.Chart1.Series(1).Color = Drawing.Color.Blue
                PlotForm.Chart1.Series(1).SmartLabelStyle.Enabled = True
                PlotForm.Chart1.Series(1).SmartLabelStyle.AllowOutsidePlotArea = LabelOutsidePlotAreaStyle.Yes
                PlotForm.Chart1.Series(1).SmartLabelStyle.IsMarkerOverlappingAllowed = False
                PlotForm.Chart1.Series(1).SmartLabelStyle.MovingDirection = LabelAlignmentStyles.Bottom
                PlotForm.Chart1.Series(1).LabelBackColor = Drawing.Color.Blue
                PlotForm.Chart1.Series(1).LabelForeColor = Drawing.Color.White
                PlotForm.Chart1.Series(1).LabelBorderWidth = 1
                PlotForm.Chart1.Series(1).LabelBorderColor = Drawing.Color.Black
                PlotForm.Chart1.Series(0).SmartLabelStyle.Enabled = True
                PlotForm.Chart1.Series(0).SmartLabelStyle.AllowOutsidePlotArea = LabelOutsidePlotAreaStyle.Yes
                PlotForm.Chart1.Series(0).SmartLabelStyle.IsMarkerOverlappingAllowed = False
                PlotForm.Chart1.Series(0).SmartLabelStyle.MovingDirection = LabelAlignmentStyles.Bottom
                PlotForm.Chart1.Series(0).LabelBackColor = Drawing.Color.Red
                PlotForm.Chart1.Series(0).LabelForeColor = Drawing.Color.White
                PlotForm.Chart1.Series(0).LabelBorderWidth = 1
                PlotForm.Chart1.Series(0).LabelBorderColor = Drawing.Color.Black

            End If


            'CHECK FOR TEMPERATURE CROSSING
            'Note, we are returning a warning message if temperatures cross.

            Dim IntersectionPoint As String = Nothing
            ' IntersectionPoint stays Nothing unless SegmentsIntersect finds a crossing.
            Dim TemperatureCrossed As Boolean = False

            If FlowArrangement = "Co-Current Flow" Then
                ' These endpoints match the plotted points exactly. For example, A 100→40 and B
                ' 30→70 cross at about (66, 58).
                TemperatureCrossed = SegmentsIntersect(10, SideA_T1, 90, SideA_T2, 10, SideB_T1, 90, SideB_T2, IntersectionPoint)
            End If

            If FlowArrangement = "Counter Current Flow" Then
                ' Side A's endpoints are swapped here, just as in the counter-current plot.
                TemperatureCrossed = SegmentsIntersect(10, SideA_T2, 90, SideA_T1, 10, SideB_T1, 90, SideB_T2, IntersectionPoint)
            End If

            If TemperatureCrossed And LogListBox IsNot Nothing Then
                ' The warning goes to the top of the log, so the newest messages appear first.
                LogListBox.Items.Insert(0, "WARNING: Possible Temperature cross detected. Lines will intersect at " & IntersectionPoint)
            ElseIf LogListBox IsNot Nothing Then
                ' With no crossing, earlier crossing warnings are removed so the log reflects only
                ' the current inputs.
                Dim ListCount = LogListBox.Items.Count
                If ListCount > 0 Then
                    Dim TextToLookFor = "WARNING: Possible Temperature cross detected. Lines will intersect at "

                    ' The loop walks backwards so removing an item does not shift the indices
                    ' still to be visited.
                    For i As Integer = ListCount - 1 To 0 Step -1
                        Dim Item As String = LogListBox.Items.Item(i).ToString
                        If Item.Contains(TextToLookFor) Then LogListBox.Items.Remove(Item)

                    Next

                End If

            ElseIf TemperatureCrossed And LogListBox Is Nothing Then
                ' With no log box, a crossing is reported in a message box. This is the only
                ' output when no crossing occurs without a log.
                MsgBox("WARNING: Possible Temperature cross detected. Lines will intersect at " & IntersectionPoint, MsgBoxStyle.Information, "Temperature Cross Warning")
            End If

        Catch ex As Exception

        End Try

    End Function

    ''' <summary>
    ''' Decides hot and cold from the direction of change alone, not from absolute levels. The side
    ''' whose temperature falls from T1 to T2, or stays flat while the other rises, is hot. Results
    ''' come back only through the ByRef names.
    ''' </summary>
    Public Function Detect_Hot_Cold_Sides(ByVal SideA_T1 As Double, ByVal SideA_T2 As Double, ByVal SideB_T1 As Double, ByVal SideB_T2 As Double,
                                      ByVal SideA_Name As String, ByVal SideB_Name As String, ByRef HotSideName As String, ByRef ColdSideName As String)


        ' Example: A 150→90 (falling) and B 30→70 (rising) makes A hot.
        If SideA_T1 > SideA_T2 And SideB_T1 < SideB_T2 Then
            HotSideName = SideA_Name
            ColdSideName = SideB_Name

        ElseIf SideA_T1 < SideA_T2 And SideB_T1 > SideB_T2 Then
            HotSideName = SideB_Name
            ColdSideName = SideA_Name

        ElseIf SideA_T1 = SideA_T2 And SideB_T1 < SideB_T2 Then
            HotSideName = SideA_Name
            ColdSideName = SideB_Name

        ElseIf SideA_T1 = SideA_T2 And SideB_T1 > SideB_T2 Then
            HotSideName = SideB_Name
            ColdSideName = SideA_Name

        ElseIf SideB_T1 = SideB_T2 And SideA_T1 < SideA_T2 Then
            HotSideName = SideB_Name
            ColdSideName = SideA_Name

        ElseIf SideB_T1 = SideB_T2 And SideA_T1 > SideA_T2 Then
            HotSideName = SideA_Name
            ColdSideName = SideB_Name

        Else
            ' Both sides rising, both falling or both flat gives "-" for both. No later name
            ' comparison then matches, so the series keep their default names and colours.
            HotSideName = "-"
            ColdSideName = "-"
        End If

    End Function

    ''' <summary>
    ''' Takes a ParamArray so all four temperatures can be passed directly. An empty call throws
    ''' instead of returning a meaningless value.
    ''' </summary>
    Private Function Max(ByVal ParamArray items() As Double) As Double
        If items.Length = 0 Then Throw New ArgumentException("need at least 1 number")
        Return items.Max()
    End Function

    ''' <summary>
    ''' Same contract as Max: returns the smallest value and throws on an empty call.
    ''' </summary>
    Private Function Min(ByVal ParamArray items() As Double) As Double
        If items.Length = 0 Then Throw New ArgumentException("need at least 1 number")
        Return items.Min()
    End Function

    ''' <summary>
    ''' Treats the first segment as P1 + t·(P2 − P1) and the second as Q1 + u·(Q2 − Q1), and solves
    ''' for t and u. Arguments are Single, so Double temperatures lose precision when passed in. The
    ''' crossing point is returned as text through the ByRef argument.
    ''' </summary>
    Private Function SegmentsIntersect(ByVal X1 As Single, ByVal Y1 As Single, ByVal X2 As Single,
                                       ByVal Y2 As Single, ByVal A1 As Single, ByVal B1 As Single, ByVal A2 As Single,
                                       ByVal B2 As Single, Optional ByRef InterSectionPoint As String = "") As Boolean

        Dim denominator As Single
        Dim t As Single
        Dim u As Single
        ' Get the segments' parameters.
        Dim dx12 As Single = X2 - X1
        Dim dy12 As Single = Y2 - Y1
        Dim dx34 As Single = A2 - A1
        Dim dy34 As Single = B2 - B1
        ' Solve for t and u.
        denominator = (dy12 * dx34 - dx12 * dy34)

        ' Parallel lines are reported as not crossing, even when they lie on top of each other.
        If denominator = 0.0 Then
            ' The lines are parallel (or close enough to it).
            Return False
        End If

        ' For A (10,100)→(90,40) and B (10,30)→(90,70): the denominator is −60·80 − 80·40 = −8000,
        ' t = (−70·80)/−8000 = 0.7, and u is also 0.7.
        t = ((X1 - A1) * dy34 + (B1 - Y1) * dx34) / denominator
        u = ((X1 - A1) * dy12 + (B1 - Y1) * dx12) / denominator
        ' The segments intersect if 0 <= t <= 1 and 0 <= u <= 1.
        SegmentsIntersect = ((u >= 0) And (u <= 1) And (t >= 0) And (t <= 1))
        ' The point is found from t on the first segment. With t = 0.7, x = 10 + 0.7·80 = 66 and y
        ' = 100 + 0.7·(−60) = 58.
        If SegmentsIntersect Then
            Dim Xt As Single = X1 + t * dx12
            Dim Yt As Single = Y1 + t * dy12
            InterSectionPoint = "Point (" & Xt & ", " & Yt & ")"
        End If

    End Function


End Class
End Namespace
