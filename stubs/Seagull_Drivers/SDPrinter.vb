''' <summary>
''' Stand-in for the printer driver's COM query objects, which are not to be had here: just the members
''' that Form1 calls. The printer is a folder, PRINTER_DIR (else the current folder), as for the spooler
''' stand-in: a query's command is appended to PRINTER_DIR/NAME.prn, and the printer's answer is read from
''' PRINTER_DIR/NAME.reply; where that file is missing, the printer does not answer.
''' </summary>
Public Enum SDQueryStatus
    SDQUERY_SUCCEEDED
    SDQUERY_CANCELLED
    SDQUERY_FAILED
End Enum

Public Interface SDQueryRequest
    Property Command As String
    Property Response As Array
    Property Status As SDQueryStatus
End Interface

Public Interface SDPrinter
    Sub Open(ByVal printerName As String)
    Sub ExecuteQuery(ByVal query As SDQueryRequest)
End Interface

Public Class SDQueryRequestClass
    Implements SDQueryRequest

    Public Property Command As String Implements SDQueryRequest.Command
    Public Property Response As Array Implements SDQueryRequest.Response
    Public Property Status As SDQueryStatus Implements SDQueryRequest.Status
End Class

Public Class SDPrinterClass
    Implements SDPrinter

    Private name As String

    Public Sub Open(ByVal printerName As String) Implements SDPrinter.Open
        name = printerName
    End Sub

    Public Sub ExecuteQuery(ByVal query As SDQueryRequest) Implements SDPrinter.ExecuteQuery
        Dim dir As String = Environment.GetEnvironmentVariable("PRINTER_DIR")
        Dim printerPath As String = IO.Path.Combine(If(String.IsNullOrEmpty(dir), ".", dir), name)

        IO.File.AppendAllText(printerPath & ".prn", query.Command)
        If IO.File.Exists(printerPath & ".reply") Then
            query.Response = IO.File.ReadAllBytes(printerPath & ".reply")
            query.Status = SDQueryStatus.SDQUERY_SUCCEEDED
        Else
            query.Status = SDQueryStatus.SDQUERY_FAILED
        End If
    End Sub
End Class
