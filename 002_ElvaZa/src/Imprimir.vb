' Sends raw data straight to a named Windows printer through the spooler functions in
' winspool.Drv. The Declare statements and the DOCINFOW structure describe the native calls.
' SendBytesToPrinter runs the open, start document, start page, write, end page, end document and
' close sequence over an unmanaged buffer. SendFileToPrinter and SendStringToPrinter each copy
' their input into unmanaged memory, call SendBytesToPrinter, then free that memory.
Imports System.Runtime.InteropServices

Public Class Imprimir

    Public Declare Unicode Function OpenPrinter Lib "winspool.Drv" Alias "OpenPrinterW" (ByVal src As String, ByRef hPrinter As IntPtr, ByVal pd As IntPtr) As Boolean

    Public Declare Unicode Function ClosePrinter Lib "winspool.Drv" (ByVal hPrinter As IntPtr) As Boolean

    Public Declare Unicode Function StartDocPrinter Lib "winspool.Drv" Alias "StartDocPrinterW" (ByVal hPrinter As IntPtr, ByVal level As Integer, ByRef pDI As DOCINFOW) As Boolean

    Public Declare Unicode Function EndDocPrinter Lib "winspool.Drv" (ByVal hPrinter As IntPtr) As Boolean

    Public Declare Unicode Function StartPagePrinter Lib "winspool.Drv" (ByVal hPrinter As IntPtr) As Boolean

    Public Declare Unicode Function EndPagePrinter Lib "winspool.Drv" (ByVal hPrinter As IntPtr) As Boolean

    Public Declare Unicode Function WritePrinter Lib "winspool.Drv" (ByVal hPrinter As IntPtr, ByVal pBytes As IntPtr, ByVal dwCount As Integer, ByRef dwWritten As Integer) As Boolean

    ''' <summary>
    ''' Sequential layout with Unicode strings matches the level 1 document info that
    ''' StartDocPrinterW reads; each field is passed as a pointer to a wide string.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Unicode)> _
    Public Structure DOCINFOW
        <MarshalAs(UnmanagedType.LPWStr)> Public pDocName As String
        <MarshalAs(UnmanagedType.LPWStr)> Public pOutputFile As String
        <MarshalAs(UnmanagedType.LPWStr)> Public pDataType As String
    End Structure

    ''' <summary>
    ''' The result is only what WritePrinter returned, so a failure to open the printer, start the
    ''' document or start the page leaves it False. Each stage that succeeded is ended in reverse
    ''' order, and the printer handle is closed on every path where it was obtained.
    ''' </summary>
    Public Shared Function SendBytesToPrinter(ByVal szPrinterName As String, ByVal pBytes As IntPtr, ByVal dwCount As Integer) As Boolean
        Dim hPrinter As IntPtr = IntPtr.Zero
        Dim di As New DOCINFOW
        Dim bSuccess As Boolean
        Dim dwError As Integer
        Dim dwWritten As Integer

        di.pDocName = "Documento TPV"
        ' The RAW data type hands the bytes to the printer without the print processor changing
        ' them. pOutputFile stays Nothing, so the job goes to the printer rather than to a file.
        di.pDataType = "RAW"


        bSuccess = False
        If OpenPrinter(szPrinterName, hPrinter, IntPtr.Zero) Then
            If StartDocPrinter(hPrinter, 1, di) Then
                If StartPagePrinter(hPrinter) Then
                    bSuccess = WritePrinter(hPrinter, pBytes, dwCount, dwWritten)
                    EndPagePrinter(hPrinter)
                End If
                EndDocPrinter(hPrinter)
            End If
            ClosePrinter(hPrinter)

        End If
        If bSuccess = False Then
            dwError = Runtime.InteropServices.Marshal.GetLastWin32Error()

        End If
        Return bSuccess
    End Function

    Public Shared Function SendFileToPrinter(ByVal szPrinterName As String, ByVal szFileName As String) As Boolean

        ' FileMode.Open throws if the file does not exist. The file is opened for reading only, so a
        ' read-only file can be printed.
        Dim fs As New IO.FileStream(szFileName, IO.FileMode.Open, IO.FileAccess.Read)
        Dim br As New IO.BinaryReader(fs)
        Dim bytes(fs.Length) As Byte
        Dim bSuccess As Boolean
        Dim pUnmanagedBytes As IntPtr
        Dim nLength As Integer

        ' CInt throws an OverflowException for a file larger than Integer.MaxValue bytes, before
        ' anything is read.
        nLength = CInt(fs.Length)

        ' ReadBytes returns a new array holding the bytes actually read, which replaces the array
        ' declared above.
        bytes = br.ReadBytes(nLength)
        br.Close()


        pUnmanagedBytes = Runtime.InteropServices.Marshal.AllocCoTaskMem(nLength)
        Runtime.InteropServices.Marshal.Copy(bytes, 0, pUnmanagedBytes, nLength)
        bSuccess = SendBytesToPrinter(szPrinterName, pUnmanagedBytes, nLength)

        Runtime.InteropServices.Marshal.FreeCoTaskMem(pUnmanagedBytes)

        Return bSuccess
    End Function

    ''' <summary>
    ''' Returns the outcome of SendBytesToPrinter. A Nothing string fails at
    ''' Length.
    ''' </summary>
    Public Shared Function SendStringToPrinter(ByVal szPrinterName As String, ByVal szString As String)
        Dim pBytes As IntPtr
        Dim ciString As Integer

        ' Length counts characters, and StringToCoTaskMemAnsi appends a terminating zero, so for
        ' "AB" two bytes are sent and the terminator is not.
        ciString = szString.Length()
        pBytes = Runtime.InteropServices.Marshal.StringToCoTaskMemAnsi(szString)
        Dim bSuccess As Boolean = SendBytesToPrinter(szPrinterName, pBytes, ciString)
        Runtime.InteropServices.Marshal.FreeCoTaskMem(pBytes)
        Return bSuccess
    End Function


End Class
