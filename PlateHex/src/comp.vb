''' <summary>
''' Fluids user database, filled from SpecForm's "+" buttons. It keeps its fluids the way plts
''' keeps plates: one list, and one file next to the exe, per field, so that line N of every file
''' belongs to the same fluid.
''' </summary>
Friend Class comp

    Private ReadOnly StoreFiles() As String = {"usridf.txt", "usrunitf", "usrtinf", "usrtoutf", "usrcpf", "usrkf", "usrviscf", "usrdenf", "usrprf", "usrfoulf", "usrpmaxf", "usrwviscf"}

    ''' <summary>The name list, the unit list, then one list for each of _txtFields_2 to _11.</summary>
    Private Function Stores() As ListBox()
        Return {FluidsListBox, List1, List2, List3, List4, List5, List6, List7, List8, List9, List10, List11}
    End Function

    Private Sub comp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For i As Integer = 0 To StoreFiles.Length - 1
            LoadListFromFile(My.Application.Info.DirectoryPath & "\" & StoreFiles(i), Stores()(i))
        Next
    End Sub

    ''' <summary>Writes every store; tells the user and gives False when one cannot be written.</summary>
    Private Function SaveStores(ByVal Name As String) As Boolean
        Try
            For i As Integer = 0 To StoreFiles.Length - 1
                SaveListToFile(My.Application.Info.DirectoryPath & "\" & StoreFiles(i), Stores()(i))
            Next
        Catch ex As Exception
            MsgBox(Name & " could not be saved: " & ex.Message, MsgBoxStyle.Critical)
            Return False
        End Try
        Return True
    End Function

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        If _txtFields_1.Text = "" Then
            MsgBox("Please Enter the fluid name", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim Values() As String = {_txtFields_1.Text, Combo1.Text, _txtFields_2.Text, _txtFields_3.Text, _txtFields_4.Text, _txtFields_5.Text,
                                  _txtFields_6.Text, _txtFields_7.Text, _txtFields_8.Text, _txtFields_9.Text, _txtFields_10.Text, _txtFields_11.Text}
        ' "-" stands in for a blank field, as in plts, so that every list gains an item.
        For i As Integer = 0 To Values.Length - 1
            Stores()(i).Items.Add(If(Values(i) = "", "-", Values(i)))
        Next
        If SaveStores(_txtFields_1.Text) Then MsgBox(_txtFields_1.Text & " has been saved!", MsgBoxStyle.Information)
        FluidsListBox.SelectedIndex = FluidsListBox.Items.Count - 1
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Dim Index As Integer = FluidsListBox.SelectedIndex
        If Index = -1 Then
            MsgBox("Please select a fluid from the list", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim Name As String = FluidsListBox.Text
        For Each Store As ListBox In Stores()
            Store.Items.RemoveAt(Index)
        Next
        If SaveStores(Name) Then MsgBox(Name & " has been deleted!", MsgBoxStyle.Information)
    End Sub

    Private Sub LoadHotButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadHotButton.Click
        LoadFluid({SpecForm.ComponentHText, SpecForm.TH1Text, SpecForm.TH2Text, SpecForm.CpHText, SpecForm.KHText, SpecForm.ViscHText,
                   SpecForm.DenHText, SpecForm.PrHText, SpecForm.FoulHText, SpecForm.PHMaxText, SpecForm.Text15})
    End Sub

    Private Sub LoadColdButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadColdButton.Click
        LoadFluid({SpecForm.ComponentCText, SpecForm.TC1Text, SpecForm.TC2Text, SpecForm.CpCText, SpecForm.KCText, SpecForm.ViscCText,
                   SpecForm.DenCText, SpecForm.PrCText, SpecForm.FoulCText, SpecForm.PCMaxText, SpecForm.Text17})
    End Sub

    ''' <summary>
    ''' Copies the selected fluid into one side of SpecForm, in the order the "+" buttons filled
    ''' _txtFields_1 to _11. The stored name carries "@" and the inlet temperature after it.
    ''' </summary>
    Private Sub LoadFluid(ByVal Side() As TextBox)
        Dim Index As Integer = FluidsListBox.SelectedIndex
        If Index = -1 Then
            MsgBox("Please select a fluid from the list", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Side(0).Text = Split(FluidsListBox.Text, "@")(0)
        For i As Integer = 1 To Side.Length - 1
            Side(i).Text = Stores()(i + 1).Items(Index)
        Next
        MsgBox(FluidsListBox.Text & " Loaded", MsgBoxStyle.Information)
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
