' Requires implementers to expose a System.Drawing PrintDocument that callers can read and
' replace.
Namespace NFeLib.Danfes
Public Interface IDanfe
    Property RptPrintDocument() As System.Drawing.Printing.PrintDocument
End Interface
End Namespace
