' Declares two public module-level variables that the whole project can read and write.
Imports System.Math
Module extracalcs
    Public Diff_UD
    Public Diff_Uc

End Module
