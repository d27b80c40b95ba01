''' <summary>
''' Hosts the application's menu and opens the program's other windows from it. Several forms set
''' this window as their MDI parent in their own Load handlers. Loading it shows FormMain first.
''' Each menu item shows one form and brings it to the front, except New Project, which calls
''' CreateNewCase, and Exit, which closes this window.
''' </summary>
Friend Class SoftwareMainForm

    Private Sub SoftwareMainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' FormMain is shown as soon as this window loads, so the input screen is the first window
        ' the user sees.
        FormMain.Show()
    End Sub

    Private Sub NewProjectMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewProjectMenuItem.Click
        ' Spec2Form's Load handler also calls CreateNewCase, when the chosen example uses a unit
        ' system other than the active one.
        CreateNewCase()
    End Sub

    Private Sub ProjectMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProjectMenuItem.Click
        FormSave.Show()
        ' BringToFront after Show raises the form even if it was already open behind another
        ' window. Every menu handler below uses the same pair.
        FormSave.BringToFront()
    End Sub

    Private Sub ExcelMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExcelMenuItem.Click
        import_export.Show()
        import_export.BringToFront()
    End Sub

    Private Sub ExitMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitMenuItem.Click
        ' Closing an MDI parent also closes the child forms that named it as their parent.
        Me.Close()
    End Sub

    Private Sub SettingsMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsMenuItem.Click
        SettingsForm.Show()
        SettingsForm.BringToFront()
    End Sub

    Private Sub DatabaseMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatabaseMenuItem.Click
        dbpath.Show()
        dbpath.BringToFront()
    End Sub

    Private Sub PlateDimensionsMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlateDimensionsMenuItem.Click
        PlateDimensionsForm.Show()
        PlateDimensionsForm.BringToFront()
    End Sub

    Private Sub AcknowledgementsMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcknowledgementsMenuItem.Click
        AcknowledgementsForm.Show()
        AcknowledgementsForm.BringToFront()
    End Sub

    Private Sub AboutMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutMenuItem.Click
        frmAbout.Show()
        frmAbout.BringToFront()
    End Sub
End Class
