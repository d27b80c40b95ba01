Imports System.Reflection

Public Class StartTests
    <Fact>
    Public Sub MainFormIsMdiContainerWithFormMainInside()
        ' OnCreateMainForm and MainForm are not public, so reflection runs the start-up path the
        ' application framework uses. The form it builds must be the default instance and an MDI
        ' container, and it must hold a visible FormMain.
        Ui.Run(Sub()
                   Dim app As New Global.PlateHex.My.MyApplication
                   Dim flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
                   app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
                   Dim main As Form = CType(app.GetType().GetProperty("MainForm", flags).GetValue(app), Form)
                   main.Show()
                   Assert.Same(Forms.SoftwareMainForm, main)
                   Assert.True(main.IsMdiContainer)
                   Assert.Same(main, Forms.FormMain.MdiParent)
                   Assert.True(Forms.FormMain.Visible)
               End Sub)
    End Sub
End Class
