''' <summary>
''' Shared fields hold one result per process; each dialog overwrites the last.
''' </summary>
Public Class cPrintResalt
    Public Shared PrintResalt As ENUM_PRINT_RESALT
    Public Shared PrintResalt_SelectPrinter As String
End Class
