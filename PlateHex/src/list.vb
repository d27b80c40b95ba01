Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.IO
Module list
	''' <summary>
	''' Win32 list box message that sets the width, in pixels, that the box can scroll horizontally.
	''' </summary>
	Public Const LB_SETHORIZONTALEXTENT As Integer = &H194
	Public Result As String
	Public num As String
	Function LoadListFromFile(ByRef SourceFile As String, ByRef ToFormList As System.Windows.Forms.ListBox) As Object
		Dim TextIn As String
		Dim Filnr As Short
		
		Dim prevString As Object
		prevString = Nothing
		
		ToFormList.Items.Clear()
		
		On Error GoTo ReadFailed
		
		' FreeFile gives an unused file number, which stays taken until FileClose releases it.
		Filnr = FreeFile()
        FileOpen(Filnr, SourceFile, OpenMode.Input)
        Do While EOF(Filnr) = False
			TextIn = LineInput(Filnr)
			' prevString always stays Nothing, and VB compares Nothing as an empty string, so only
			' blank lines are skipped and repeated lines are all kept.
			If TextIn <> prevString Then ToFormList.Items.Add(TextIn)
		Loop 
		FileClose(Filnr)
		
		Exit Function
' Error 51 is cleared and the load goes on at the next statement. Any other error (a missing file,
' say) ends the load: resuming would re-enter the EOF loop for ever. No error reaches the caller.
ReadFailed: 
        Select Case Err.Number
            Case 51
                Err.Clear()
                Resume Next
        End Select
        FileClose(Filnr)
		
	End Function
	
	Function SaveListToFile(ByVal strPrintToFile As String, ByRef lstFormList As System.Windows.Forms.ListBox) As Object
		Dim textout As StreamWriter
		Dim Index As Integer
        ' The file is rewritten with the list's entries; the list already holds the ones loaded
        ' from it. A file that cannot be written raises its error to the caller.
        textout = New StreamWriter(strPrintToFile, False)
		For Index = 0 To lstFormList.Items.Count - 1
			textout.WriteLine(lstFormList.Items(Index))
		Next 
        textout.Close()
    End Function
	
	Function Loadcombo(ByRef SourceFile As String, ByRef ToFormList As System.Windows.Forms.ComboBox) As Object
		Dim TextIn As String
		Dim filenr As Short
		
        Dim prevString As Object
        prevString = Nothing
		
		ToFormList.Items.Clear()
		
		On Error GoTo ReadFailed
		
		filenr = FreeFile()
        FileOpen(filenr, SourceFile, OpenMode.Input)
        Do While EOF(filenr) = False
			TextIn = LineInput(filenr)
			If TextIn <> prevString Then ToFormList.Items.Add(TextIn)
		Loop 
		FileClose(filenr)
		
		Exit Function
ReadFailed: 
        Select Case Err.Number
            Case 51
                Err.Clear()
                Resume Next
        End Select
        FileClose(filenr)
		
	End Function
	
	Function Savecombo(ByVal strPrintToFile As String, ByRef lstFormList As System.Windows.Forms.ComboBox, Optional ByVal blnClearList As Boolean = False) As Object
		Dim textout As StreamWriter
		Dim Index As Integer
        textout = New StreamWriter(strPrintToFile, False)
		For Index = 0 To lstFormList.Items.Count - 1
			textout.WriteLine(lstFormList.Items(Index))
		Next 
        textout.Close()
	End Function
	
    Function LoadListFromFile2(ByRef SourceFile As String, ByRef ToFormList As System.Windows.Forms.ListBox, ByRef pbar As System.Windows.Forms.ProgressBar) As Object
        Dim TextIn As String
        Dim FNum As Short

        Dim prevString As String
        prevString = Nothing

        ToFormList.Items.Clear()

        On Error GoTo ReadFailed

        FNum = FreeFile()
        FileOpen(FNum, SourceFile, OpenMode.Input)
        ' The bar's scale is the file's length in bytes, which no line count exceeds.
        pbar.Maximum = (LOF(FNum))
        Do While EOF(FNum) = False
            TextIn = LineInput(FNum)
            If TextIn <> prevString Then
                ToFormList.Items.Add(TextIn)
                pbar.Value = ((ToFormList.Items.Count + 1) / pbar.Maximum) ' increase the progress bar
            End If
        Loop
        FileClose(FNum)

        Exit Function
ReadFailed:
        Select Case Err.Number
            Case 51
                Err.Clear()
                Resume Next
        End Select
        FileClose(FNum)
    End Function
    Function LoadListFromFile3(ByRef SourceFile As String, ByRef ToFormList As System.Windows.Forms.ListBox, ByRef pbar As System.Windows.Forms.ProgressBar) As Object
        Dim TextIn As String
        Dim FNum As Short

        Dim prevString As String
        prevString = Nothing

        ToFormList.Items.Clear()

        On Error GoTo ReadFailed

        FNum = FreeFile()
        FileOpen(FNum, SourceFile, OpenMode.Input)
        ' The bar's scale is the file's length in bytes, which no line count exceeds.
        pbar.Maximum = (LOF(FNum))
        Do While EOF(FNum) = False
            TextIn = LineInput(FNum)
            If TextIn <> prevString Then
                ' Val reads the leading number and gives 0 for text that has none; Scientific
                ' keeps two decimals, so 1500 becomes 1.50E+03.
                ToFormList.Items.Add(Format(Val(TextIn), "Scientific"))
                pbar.Value = (ToFormList.Items.Count + 1) / 200 ' increase the progress bar
            End If
        Loop
        FileClose(FNum)

        Exit Function
ReadFailed:
        Select Case Err.Number
            Case 51
                Err.Clear()
                Resume Next
        End Select
        FileClose(FNum)
    End Function

End Module
