''' <summary>
''' Shared fields hold one result per process; each dialog overwrites the last.
''' </summary>
Public Class cPrintResalt
    Public Shared PrintResalt As ENUM_PRINT_RESALT
    Public Shared PrintResalt_SelectPrinter As String
End Class
''' <summary>
''' The save dialog's answer (frmUpdateMessage), kept the same way as cPrintResalt.
''' </summary>
Public Class cUpdateResalt
    Public Shared UpdateResalt As ENUM_UPDATE_RESALT
    Public Shared UpdateResalt_SelectPrinter As String
End Class
