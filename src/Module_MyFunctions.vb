Module Module_MyFunctions
    Public Const PRG_Copyright As String = "(C) 2026 " & Module_Camouflage.PRG_Name
End Module
