''' <summary>
''' Print options window. The program only closes it (Print's Close button), so it holds nothing.
''' </summary>
Public Class frmPrintOption

End Class
