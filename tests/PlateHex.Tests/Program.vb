Imports PlateHex

''' <summary>
''' Starts the program afresh in the test process, as its exe starts: the shared flags back to their
''' start values, every window closed, then the main form shown with FormMain inside.
''' </summary>
Public Module Program
    Public ReadOnly Folder As String = Application.StartupPath

    Public Sub Start()
        Ui.Run(Sub()
                   For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                       open.Dispose()
                   Next
                   For Each instance As Reflection.FieldInfo In Forms.GetType().GetFields()
                       If instance.GetValue(Forms) IsNot Nothing Then CType(instance.GetValue(Forms), Form).Dispose()
                   Next
                   GetType(GlobalModule).TypeInitializer.Invoke(Nothing, Nothing)
                   SIUnits = False : USUnits = False : EnteringQ = False
                   UsingChSpacing = False : UsingCompPackLen = False
                   Ui.Messages.Clear()
                   Ui.Answer = DialogResult.OK
                   Forms.SoftwareMainForm.Show()
               End Sub)
    End Sub

    ''' <summary>Picks an example in FormMain, as the user does.</summary>
    Public Sub PickExample(ByVal name As String)
        Ui.Run(Sub() Forms.FormMain.ExamplesComboBox.Text = name)
    End Sub

    ''' <summary>From FormMain's Start through SpecForm and Spec2Form's four tabs to Calc1Form.</summary>
    Public Sub RunToCalculations()
        Ui.Run(Sub()
                   Ui.Click(Forms.FormMain.Command2)
                   Ui.Click(Forms.SpecForm.NextButton)
                   For tab As Integer = 1 To 4
                       Ui.Click(Forms.Spec2Form.NextButton)
                   Next
               End Sub)
    End Sub

    ''' <summary>On through the three calculation screens to SummaryForm.</summary>
    Public Sub RunToSummary()
        RunToCalculations()
        Ui.Run(Sub()
                   Ui.Click(Forms.Calc1Form.NextButton)
                   Ui.Click(Forms.Calc2Form.NextButton)
                   Ui.Click(Forms.Calc3Form.NextButton)
               End Sub)
    End Sub
End Module
