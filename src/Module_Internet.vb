''' <summary>
''' Holds the web site address as one shared string constant.
''' </summary>
Module Module_Internet
    Public Const WEB_Site_URL As String = "https://example.org"
End Module
