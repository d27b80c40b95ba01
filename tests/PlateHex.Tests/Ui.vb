Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs test code on one STA thread with a message loop, the way the program runs on its own UI
''' thread, so My.Forms default instances live on between calls. Message boxes that the code opens
''' are answered with <see cref="Answer"/> and their text is kept in <see cref="Messages"/>; file
''' dialogs are cancelled.
''' </summary>
Public Module Ui
    Public Property Answer As DialogResult = DialogResult.OK
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly Crashes As New List(Of Exception)
    Private Pump As Control

    Private Sub Start()
        Dim ready As New ManualResetEventSlim
        Dim thread As New Thread(Sub()
                                     Pump = New Control
                                     Pump.CreateControl()
                                     Dim closer As New Windows.Forms.Timer With {.Interval = 50, .Enabled = True}
                                     AddHandler closer.Tick, AddressOf CloseMessageBoxes
                                     AddHandler Application.ThreadException, Sub(s, e) Crashes.Add(e.Exception)
                                     ready.Set()
                                     Application.Run()
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
        ready.Wait()
    End Sub

    Private Sub CloseMessageBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
            If open.GetType().Name = "MessageBoxForm" AndAlso open.Visible Then
                Messages.Add(CStr(open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(open)))
                open.DialogResult = Answer
            ElseIf open.GetType().Name = "DialogForm" AndAlso open.Visible Then
                open.DialogResult = DialogResult.Cancel
            End If
        Next
    End Sub

    ''' <summary>Runs the action on the UI thread, lets the forms process their messages, and
    ''' rethrows what it, or a message the forms handled, threw.</summary>
    Public Sub Run(ByVal action As Action)
        SyncLock Messages
            If Pump Is Nothing Then Start()
        End SyncLock
        Dim failure As Exception = Nothing
        Pump.Invoke(Sub()
                        Try
                            action()
                            Application.DoEvents()
                            If Crashes.Count > 0 Then Throw Crashes(0)
                        Catch ex As Exception
                            failure = ex
                        End Try
                    End Sub)
        Crashes.Clear()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Clicks a control or menu item as the user does.</summary>
    Public Sub Click(ByVal target As Object)
        target.GetType().GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub
End Module

''' <summary>The program's own My.Forms default instances, for the UI thread that asks.</summary>
Public Module ProgramForms
    Friend ReadOnly Property Forms As Global.PlateHex.My.MyProject.MyForms
        Get
            Return Global.PlateHex.My.MyProject.Forms
        End Get
    End Property
End Module
