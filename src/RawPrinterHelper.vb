''' <summary>
''' Sends raw data to a printer, and reads its answer, through the print spooler's API in winspool.drv.
''' The data bypasses the printer driver, so the printer receives the bytes as they are.
''' </summary>
Public Class RawPrinterHelper

    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Ansi)> _
    Private Class DOCINFOA
        Public pDocName As String
        Public pOutputFile As String
        Public pDataType As String
    End Class

    <DllImport("winspool.drv", EntryPoint:="OpenPrinterA", SetLastError:=True, CharSet:=CharSet.Ansi)> _
    Private Shared Function OpenPrinter(ByVal szPrinter As String, ByRef hPrinter As IntPtr, ByVal pd As IntPtr) As Boolean
    End Function

    <DllImport("winspool.drv", EntryPoint:="ClosePrinter", SetLastError:=True)> _
    Private Shared Function ClosePrinter(ByVal hPrinter As IntPtr) As Boolean
    End Function

    <DllImport("winspool.drv", EntryPoint:="StartDocPrinterA", SetLastError:=True, CharSet:=CharSet.Ansi)> _
    Private Shared Function StartDocPrinter(ByVal hPrinter As IntPtr, ByVal level As Integer, <[In]()> ByVal di As DOCINFOA) As Boolean
    End Function

    <DllImport("winspool.drv", EntryPoint:="EndDocPrinter", SetLastError:=True)> _
    Private Shared Function EndDocPrinter(ByVal hPrinter As IntPtr) As Boolean
    End Function

    <DllImport("winspool.drv", EntryPoint:="StartPagePrinter", SetLastError:=True)> _
    Private Shared Function StartPagePrinter(ByVal hPrinter As IntPtr) As Boolean
    End Function

    <DllImport("winspool.drv", EntryPoint:="EndPagePrinter", SetLastError:=True)> _
    Private Shared Function EndPagePrinter(ByVal hPrinter As IntPtr) As Boolean
    End Function

    <DllImport("winspool.drv", EntryPoint:="WritePrinter", SetLastError:=True)> _
    Private Shared Function WritePrinter(ByVal hPrinter As IntPtr, ByVal pBytes As IntPtr, ByVal dwCount As Integer, ByRef dwWritten As Integer) As Boolean
    End Function

    <DllImport("winspool.drv", EntryPoint:="ReadPrinter", SetLastError:=True)> _
    Private Shared Function ReadPrinter(ByVal hPrinter As IntPtr, ByVal pBuf As IntPtr, ByVal cbBuf As Integer, ByRef pNoBytesRead As Integer) As Boolean
    End Function

    ''' <summary>
    ''' Writes the bytes to the printer as one RAW document of one page.
    ''' </summary>
    Private Shared Function SendBytesToPrinter(ByVal szPrinterName As String, ByVal bytes As Byte()) As Boolean
        Dim hPrinter As IntPtr
        Dim di As New DOCINFOA
        Dim dwWritten As Integer
        Dim bSuccess As Boolean = False
        Dim pBytes As IntPtr = Marshal.AllocCoTaskMem(bytes.Length)

        Marshal.Copy(bytes, 0, pBytes, bytes.Length)
        di.pDocName = "VuePrint RAW Document"
        di.pDataType = "RAW"

        If OpenPrinter(szPrinterName, hPrinter, IntPtr.Zero) Then
            If StartDocPrinter(hPrinter, 1, di) Then
                If StartPagePrinter(hPrinter) Then
                    bSuccess = WritePrinter(hPrinter, pBytes, bytes.Length, dwWritten) AndAlso dwWritten = bytes.Length
                    EndPagePrinter(hPrinter)
                End If
                EndDocPrinter(hPrinter)
            End If
            ClosePrinter(hPrinter)
        End If
        Marshal.FreeCoTaskMem(pBytes)
        Return bSuccess
    End Function

    ''' <summary>
    ''' Sends the file's bytes unchanged.
    ''' </summary>
    Public Shared Function SendFileToPrinter(ByVal szPrinterName As String, ByVal szFileName As String) As Boolean
        Return SendBytesToPrinter(szPrinterName, IO.File.ReadAllBytes(szFileName))
    End Function

    ''' <summary>
    ''' Sends the string as its ANSI bytes, so Chr(2) and Chr(27) go out as bytes 2 and 27.
    ''' </summary>
    Public Shared Function SendStringToPrinter(ByVal szPrinterName As String, ByVal szString As String) As Boolean
        Return SendBytesToPrinter(szPrinterName, Text.Encoding.Default.GetBytes(szString))
    End Function

    ''' <summary>
    ''' Reads up to dwCount bytes of the printer's answer into pBytes. Returns 0 when they were read,
    ''' else the spooler's error code.
    ''' </summary>
    Public Shared Function ReceiveBytesFromPrinter(ByVal szPrinterName As String, ByVal pBytes As IntPtr, ByVal dwCount As Integer) As Integer
        Dim hPrinter As IntPtr
        Dim dwRead As Integer
        Dim nError As Integer = 0

        If Not OpenPrinter(szPrinterName, hPrinter, IntPtr.Zero) Then
            Return Marshal.GetLastWin32Error()
        End If
        If Not ReadPrinter(hPrinter, pBytes, dwCount, dwRead) Then
            nError = Marshal.GetLastWin32Error()
        End If
        ClosePrinter(hPrinter)
        Return nError
    End Function
End Class
