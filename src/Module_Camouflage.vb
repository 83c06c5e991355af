Module Module_Camouflage
    Public Const PRG_Name As String = "Free File Camouflage"
    Public Const PRG_Version As String = "1.0"
End Module
