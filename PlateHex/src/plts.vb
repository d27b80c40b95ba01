' Keeps a user library of plate records as parallel lists, in which the ID combo and each value
' list share an index, so row n of every list belongs to the nth ID. Loading fills each list from
' its own file in the application folder. Add appends one entry to every list, Delete removes one
' row from every list, and both then write all lists back. Picking an ID moves each list's
' selection to that row, and that selection is what Delete removes and what the load button copies
' into Spec2Form.
Option Strict Off
Option Explicit On
Friend Class plts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds one record from the form's fields and appends it to the end of every list, so the new
    ''' record takes the same last index everywhere. Only the ID is required, and existing IDs are
    ''' not searched, so a repeated ID becomes a second record with its own row.
    ''' </summary>
    Private Sub cmdAdd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAdd.Click
        ' Resume Next lets every later step run even when one fails; Err keeps the most recent
        ' error, which the message after the saves reads.
        On Error Resume Next
        If IDText.Text = "" Then
            MsgBox("Please Enter ID", MsgBoxStyle.Critical)
        Else
            Combo1.Items.Add(IDText.Text)
            List1.Items.Add(UnitofMeasurementsCombo.Text)
            ' A blank field is stored as "-" so each list still grows by exactly one entry per
            ' record; for example an empty first field adds "-" to List2 while the ID goes to
            ' Combo1.
            If _txtFields_1.Text = "" Then
                List2.Items.Add("-")
            Else
                List2.Items.Add(_txtFields_1.Text)
            End If
            If _txtFields_2.Text = "" Then
                List3.Items.Add("-")
            Else
                List3.Items.Add(_txtFields_2.Text)
            End If
            If _txtFields_3.Text = "" Then
                List4.Items.Add("-")
            Else
                List4.Items.Add(_txtFields_3.Text)
            End If
            If _txtFields_4.Text = "" Then
                List5.Items.Add("-")
            Else
                List5.Items.Add(_txtFields_4.Text)
            End If
            If _txtFields_5.Text = "" Then
                List6.Items.Add("-")
            Else
                List6.Items.Add(_txtFields_5.Text)
            End If
            If _txtFields_6.Text = "" Then
                List7.Items.Add("-")
            Else
                List7.Items.Add(_txtFields_6.Text)
            End If
            If _txtFields_7.Text = "" Then
                List8.Items.Add("-")
            Else
                List8.Items.Add(_txtFields_7.Text)
            End If
            If _txtFields_8.Text = "" Then
                List9.Items.Add("-")
            Else
                List9.Items.Add(_txtFields_8.Text)
            End If
            If _txtFields_9.Text = "" Then
                List10.Items.Add("-")
            Else
                List10.Items.Add(_txtFields_9.Text)
            End If
            If _txtFields_10.Text = "" Then
                List11.Items.Add("-")
            Else
                List11.Items.Add(_txtFields_10.Text)
            End If
            If _txtFields_11.Text = "" Then
                List12.Items.Add("-")
            Else
                List12.Items.Add(_txtFields_11.Text)
            End If

            ' A blank manufacturer is stored as "Unknown" rather than "-", but it still adds
            ' exactly one entry.
            If ManufacturerTextBox.Text = "" Then
                ManufacturerListBox.Items.Add("Unknown")
            Else
                ManufacturerListBox.Items.Add(ManufacturerTextBox.Text)
            End If
            If _txtFields_12.Text = "" Then
                List13.Items.Add("-")
            Else
                List13.Items.Add(_txtFields_12.Text)
            End If
            If ChevronAngleCombo.Text = "" Then
                List14.Items.Add("-")
            Else
                List14.Items.Add(ChevronAngleCombo.Text)
            End If

            ' All fifteen stores are saved together after each add, so the files keep matching
            ' record counts when every one can be written.
            Savecombo(My.Application.Info.DirectoryPath & "\usridp.txt", Combo1, False)
            SaveListToFile(My.Application.Info.DirectoryPath & "\usrunitp", List1)
            SaveListToFile(My.Application.Info.DirectoryPath & "\usrpmat", List2)
            SaveListToFile(My.Application.Info.DirectoryPath & "\usrgp", List3)
            SaveListToFile(My.Application.Info.DirectoryPath & "\usrcon", List4)
            SaveListToFile(My.Application.Info.DirectoryPath & "\usrframe", List5)
            SaveListToFile(My.Application.Info.DirectoryPath & "\usrarea", List6)
            SaveListToFile(My.Application.Info.DirectoryPath & "\usrvport", List7)
            SaveListToFile(My.Application.Info.DirectoryPath & "\usrhport", List8)
            SaveListToFile(My.Application.Info.DirectoryPath & "\usrpdia", List9)
            SaveListToFile(My.Application.Info.DirectoryPath & "\usrpthick", List10)
            SaveListToFile(My.Application.Info.DirectoryPath & "\usrchan", List11)
            SaveListToFile(My.Application.Info.DirectoryPath & "\usrtherm", List12)
            SaveListToFile(My.Application.Info.DirectoryPath & "\manufacturer.txt", ManufacturerListBox)
            SaveListToFile(My.Application.Info.DirectoryPath & "\comppackedlen.txt", List13)
            SaveListToFile(My.Application.Info.DirectoryPath & "\angle.txt", List14)

            Refresh()
            ' A store that could not be written leaves its error in Err.
            If Err.Number = 0 Then MsgBox(IDText.Text & " has been saved!", MsgBoxStyle.Information) Else MsgBox(IDText.Text & " could not be saved: " & Err.Description, MsgBoxStyle.Critical)
            ' Putting the new ID into the combo text raises Combo1_TextChanged, which lines up the
            ' lists only if the combo then has a selected index.
            Combo1.Text = IDText.Text

        End If
    End Sub

    Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
        On Error Resume Next
        Me.Close()
        FormMain.Visible = True
    End Sub

    ''' <summary>
    ''' Removes the record at the combo's selected row from the combo and from every list, then
    ''' writes all stores back.
    ''' </summary>
    Private Sub cmdDelete_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDelete.Click
        On Error Resume Next
        ' An empty combo text also equals Nothing in a Visual Basic string comparison, so a blank
        ' entry is caught here too, and so is an ID typed over the pick that matches no record.
        If Combo1.Text = Nothing Or Combo1.SelectedIndex = -1 Then
            MsgBox("Please select an item from the drop down box", MsgBoxStyle.Critical)
        Else
            ' The ID is captured first because Combo1.Text no longer shows it once its item is
            ' removed, and the final message needs it.
            Dim id As String = Combo1.Text
            Combo1.Items.RemoveAt(Combo1.SelectedIndex)
            ' Each list removes at its own SelectedIndex, so rows stay aligned only while the
            ' selection handlers have moved every list to the combo's row; for example with the ID
            ' at index 2, each list must also have index 2 selected here.
            List1.Items.RemoveAt(List1.SelectedIndex)
            List2.Items.RemoveAt(List2.SelectedIndex)
            List3.Items.RemoveAt(List3.SelectedIndex)
            List4.Items.RemoveAt(List4.SelectedIndex)
            List5.Items.RemoveAt(List5.SelectedIndex)
            List6.Items.RemoveAt(List6.SelectedIndex)
            List7.Items.RemoveAt(List7.SelectedIndex)
            List8.Items.RemoveAt(List8.SelectedIndex)
            List9.Items.RemoveAt(List9.SelectedIndex)
            List10.Items.RemoveAt(List10.SelectedIndex)
            List11.Items.RemoveAt(List11.SelectedIndex)
            List12.Items.RemoveAt(List12.SelectedIndex)
            ManufacturerListBox.Items.RemoveAt(ManufacturerListBox.SelectedIndex)
            List13.Items.RemoveAt(List13.SelectedIndex)
            List14.Items.RemoveAt(List14.SelectedIndex)

            ' Writes the shortened lists back using the same file-to-list pairing that Add and
            ' Load use, so row n in every file still refers to the same record.
            Savecombo(My.Application.Info.DirectoryPath & "\usridp.txt", Combo1, False)
            SaveListToFile((My.Application.Info.DirectoryPath & "\usrunitp"), List1)
            SaveListToFile((My.Application.Info.DirectoryPath & "\usrpmat"), List2)
            SaveListToFile((My.Application.Info.DirectoryPath & "\usrgp"), List3)
            SaveListToFile((My.Application.Info.DirectoryPath & "\usrcon"), List4)
            SaveListToFile((My.Application.Info.DirectoryPath & "\usrframe"), List5)
            SaveListToFile((My.Application.Info.DirectoryPath & "\usrarea"), List6)
            SaveListToFile((My.Application.Info.DirectoryPath & "\usrvport"), List7)
            SaveListToFile((My.Application.Info.DirectoryPath & "\usrhport"), List8)
            SaveListToFile((My.Application.Info.DirectoryPath & "\usrpdia"), List9)
            SaveListToFile((My.Application.Info.DirectoryPath & "\usrpthick"), List10)
            SaveListToFile((My.Application.Info.DirectoryPath & "\usrchan"), List11)
            SaveListToFile((My.Application.Info.DirectoryPath & "\usrtherm"), List12)
            SaveListToFile(My.Application.Info.DirectoryPath & "\manufacturer.txt", ManufacturerListBox)
            SaveListToFile(My.Application.Info.DirectoryPath & "\comppackedlen.txt", List13)
            SaveListToFile(My.Application.Info.DirectoryPath & "\angle.txt", List14)

            Refresh()
            ' Success is reported only when no step above left an error in Err, including the
            ' removals and the saves.
            If Err.Number = 0 Then MsgBox(id & " has been deleted!", MsgBoxStyle.Information) Else MsgBox(id & " could not be deleted: " & Err.Description, MsgBoxStyle.Critical)
        End If
    End Sub

    ''' <summary>
    ''' Raised for typing as well as picking; while no item is selected the index is -1 and nothing
    ''' moves, so the lists keep their previous selection.
    ''' </summary>
    Private Sub Combo1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo1.TextChanged
        On Error Resume Next

        If Combo1.SelectedIndex = -1 Then Exit Sub
        ' Selects row n in each list; for example picking the third ID (index 2) selects row 2
        ' everywhere. A list shorter than the combo throws here, and Resume Next skips to the next
        ' list.
        List2.SetSelected(Combo1.SelectedIndex, True)
        List3.SetSelected(Combo1.SelectedIndex, True)
        List4.SetSelected(Combo1.SelectedIndex, True)
        List5.SetSelected(Combo1.SelectedIndex, True)
        List1.SetSelected(Combo1.SelectedIndex, True)
        List6.SetSelected(Combo1.SelectedIndex, True)
        List7.SetSelected(Combo1.SelectedIndex, True)
        List8.SetSelected(Combo1.SelectedIndex, True)
        List9.SetSelected(Combo1.SelectedIndex, True)
        List10.SetSelected(Combo1.SelectedIndex, True)
        List11.SetSelected(Combo1.SelectedIndex, True)
        List12.SetSelected(Combo1.SelectedIndex, True)
        List13.SetSelected(Combo1.SelectedIndex, True)
        ManufacturerListBox.SetSelected(Combo1.SelectedIndex, True)
        List14.SetSelected(Combo1.SelectedIndex, True)

    End Sub

    ''' <summary>
    ''' Repeats the row alignment of Combo1_TextChanged for a pick from the drop-down, so both ways
    ''' of choosing an ID end with the same list selection.
    ''' </summary>
    Private Sub Combo1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo1.SelectedIndexChanged
        On Error Resume Next

        If Combo1.SelectedIndex = -1 Then Exit Sub
        List2.SetSelected(Combo1.SelectedIndex, True)
        List3.SetSelected(Combo1.SelectedIndex, True)
        List4.SetSelected(Combo1.SelectedIndex, True)
        List5.SetSelected(Combo1.SelectedIndex, True)
        List1.SetSelected(Combo1.SelectedIndex, True)
        List6.SetSelected(Combo1.SelectedIndex, True)
        List7.SetSelected(Combo1.SelectedIndex, True)
        List8.SetSelected(Combo1.SelectedIndex, True)
        List9.SetSelected(Combo1.SelectedIndex, True)
        List10.SetSelected(Combo1.SelectedIndex, True)
        List11.SetSelected(Combo1.SelectedIndex, True)
        List12.SetSelected(Combo1.SelectedIndex, True)
        List13.SetSelected(Combo1.SelectedIndex, True)
        ManufacturerListBox.SetSelected(Combo1.SelectedIndex, True)
        List14.SetSelected(Combo1.SelectedIndex, True)

    End Sub

    ''' <summary>
    ''' A ListBox's Text is its selected item's text, so these copies carry the record chosen in
    ''' Combo1; a list with nothing selected gives an empty string, and a stored "-" is copied as it
    ''' stands.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        On Error Resume Next

        Spec2Form.PlateMaterialCombo.Text = List2.Text
        Spec2Form.GasketMaterialCombo.Text = List3.Text
        Spec2Form.ConnectionTypeCombo.Text = List4.Text
        Spec2Form.FrameCombo.Text = List5.Text
        Spec2Form.AreaEffText.Text = List6.Text
        Spec2Form.LvText.Text = List7.Text
        Spec2Form.LhText.Text = List8.Text
        Spec2Form.DpText.Text = List9.Text
        Spec2Form.PlateThicknessText.Text = List10.Text
        Spec2Form.ChSpacingText.Text = List11.Text
        Spec2Form.PlateKText.Text = List12.Text
        Spec2Form.CompPackLenTextBox.Text = List13.Text
        Spec2Form.AngleCombo.Text = List14.Text
        ' Shown whatever the copy steps did, since any error above is skipped rather than stopping
        ' the handler.
        MsgBox(Combo1.Text & " Loaded", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Sets the parent form and unit choices, then fills every store from disk; rows line up only
    ''' if every file holds the same number of entries.
    ''' </summary>
    Private Sub plts_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' Makes this form a child window of SoftwareMainForm.
        Me.MdiParent = My.Forms.SoftwareMainForm

        'Add unit of measurements
        UnitofMeasurementsCombo.Items.Add("SI units")
        UnitofMeasurementsCombo.Items.Add("English (U.S.) units")
        ' Each new record defaults to SI units unless the user changes the combo before adding.
        UnitofMeasurementsCombo.Text = "SI units"

        ' Each store is read from a fixed file name in the application folder; the pairing must
        ' match the saves in cmdAdd_Click and cmdDelete_Click, or values would land in the wrong
        ' list.
        Loadcombo(My.Application.Info.DirectoryPath & "\usridp.txt", Combo1)
        LoadListFromFile(My.Application.Info.DirectoryPath & "\usrunitp", List1)
        LoadListFromFile(My.Application.Info.DirectoryPath & "\usrpmat", List2)
        LoadListFromFile(My.Application.Info.DirectoryPath & "\usrgp", List3)
        LoadListFromFile(My.Application.Info.DirectoryPath & "\usrcon", List4)
        LoadListFromFile(My.Application.Info.DirectoryPath & "\usrframe", List5)
        LoadListFromFile(My.Application.Info.DirectoryPath & "\usrarea", List6)
        LoadListFromFile(My.Application.Info.DirectoryPath & "\usrvport", List7)
        LoadListFromFile(My.Application.Info.DirectoryPath & "\usrhport", List8)
        LoadListFromFile(My.Application.Info.DirectoryPath & "\usrpdia", List9)
        LoadListFromFile(My.Application.Info.DirectoryPath & "\usrpthick", List10)
        LoadListFromFile(My.Application.Info.DirectoryPath & "\usrchan", List11)
        LoadListFromFile(My.Application.Info.DirectoryPath & "\usrtherm", List12)
        LoadListFromFile(My.Application.Info.DirectoryPath & "\comppackedlen.txt", List13)
        LoadListFromFile(My.Application.Info.DirectoryPath & "\manufacturer.txt", ManufacturerListBox)
        LoadListFromFile(My.Application.Info.DirectoryPath & "\angle.txt", List14)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' No error handler here, so a failure in showing MeasurementUnit is not suppressed as it
        ' is in the other handlers.
        MeasurementUnit.Visible = True
    End Sub

    ''' <summary>
    ''' Copies the picked plate material into the field that Add stores; only "Other" unlocks the
    ''' field for typing, so any other pick is saved as the combo's own text.
    ''' </summary>
    Private Sub PlateMaterialCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles PlateMaterialCombo.SelectedIndexChanged
        On Error Resume Next
        _txtFields_1.Text = PlateMaterialCombo.Text
        If PlateMaterialCombo.Text = "Other" Then
            _txtFields_1.Enabled = True
        Else
            _txtFields_1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for gasket material, feeding _txtFields_2, which Add stores in List3.
    ''' </summary>
    Private Sub GasketMaterialCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles GasketMaterialCombo.SelectedIndexChanged
        On Error Resume Next
        _txtFields_2.Text = GasketMaterialCombo.Text
        If GasketMaterialCombo.Text = "Other" Then
            _txtFields_2.Enabled = True
        Else
            _txtFields_2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for connection type, feeding _txtFields_3, which Add stores in List4.
    ''' </summary>
    Private Sub ConnectionTypeCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ConnectionTypeCombo.SelectedIndexChanged
        On Error Resume Next
        _txtFields_3.Text = ConnectionTypeCombo.Text
        If ConnectionTypeCombo.Text = "Other" Then
            _txtFields_3.Enabled = True
        Else
            _txtFields_3.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for frame, feeding _txtFields_4, which Add stores in List5.
    ''' </summary>
    Private Sub FrameCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles FrameCombo.SelectedIndexChanged
        On Error Resume Next
        _txtFields_4.Text = FrameCombo.Text
        If FrameCombo.Text = "Other" Then
            _txtFields_4.Enabled = True
        Else
            _txtFields_4.Enabled = False
        End If
    End Sub
End Class
