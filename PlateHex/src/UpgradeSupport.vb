''' <summary>
''' Keeps one Excel interop Global object, created on first use of the module and shared across the
''' project.
''' </summary>
Module UpgradeSupport
    Friend ExcelGlobal_definst As New Microsoft.Office.Interop.Excel.Global
End Module
