Imports System.IO
Imports System.Runtime.InteropServices
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf
Imports PdfSharp.Pdf.IO

''' <summary>
''' Sends print jobs straight to a Windows printer by name through the spooler (winspool.drv), as
''' RAW data the printer takes as it is: a string, a print file (.prn) or a PDF file, each as one
''' document of one page. VoidCaption stamps an image (the VOID mark) on every page of a PDF.
''' </summary>
Public Class clsRawPrint

    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Ansi)> _
    Public Class DOCINFOA
        <MarshalAs(UnmanagedType.LPStr)> Public pDocName As String
        <MarshalAs(UnmanagedType.LPStr)> Public pOutputFile As String
        <MarshalAs(UnmanagedType.LPStr)> Public pDataType As String
    End Class

    <DllImport("winspool.drv", EntryPoint:="OpenPrinterA", SetLastError:=True, CharSet:=CharSet.Ansi, ExactSpelling:=True, CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function OpenPrinter(<MarshalAs(UnmanagedType.LPStr)> ByVal szPrinter As String, ByRef hPrinter As IntPtr, ByVal pd As IntPtr) As Boolean
    End Function

    <DllImport("winspool.drv", EntryPoint:="ClosePrinter", SetLastError:=True, ExactSpelling:=True, CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function ClosePrinter(ByVal hPrinter As IntPtr) As Boolean
    End Function

    <DllImport("winspool.drv", EntryPoint:="StartDocPrinterA", SetLastError:=True, CharSet:=CharSet.Ansi, ExactSpelling:=True, CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function StartDocPrinter(ByVal hPrinter As IntPtr, ByVal level As Integer, <[In](), MarshalAs(UnmanagedType.LPStruct)> ByVal di As DOCINFOA) As Boolean
    End Function

    <DllImport("winspool.drv", EntryPoint:="EndDocPrinter", SetLastError:=True, ExactSpelling:=True, CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function EndDocPrinter(ByVal hPrinter As IntPtr) As Boolean
    End Function

    <DllImport("winspool.drv", EntryPoint:="StartPagePrinter", SetLastError:=True, ExactSpelling:=True, CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function StartPagePrinter(ByVal hPrinter As IntPtr) As Boolean
    End Function

    <DllImport("winspool.drv", EntryPoint:="EndPagePrinter", SetLastError:=True, ExactSpelling:=True, CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function EndPagePrinter(ByVal hPrinter As IntPtr) As Boolean
    End Function

    <DllImport("winspool.drv", EntryPoint:="WritePrinter", SetLastError:=True, ExactSpelling:=True, CallingConvention:=CallingConvention.StdCall)> _
    Public Shared Function WritePrinter(ByVal hPrinter As IntPtr, ByVal pBytes As IntPtr, ByVal dwCount As Integer, ByRef dwWritten As Integer) As Boolean
    End Function

    ''' <summary>
    ''' Opens the printer, starts one RAW document and page, writes dwCount bytes from pBytes and
    ''' closes it all again. False when the printer can't be opened or not every byte is written.
    ''' </summary>
    Public Shared Function SendBytesToPrinter(ByVal szPrinterName As String, ByVal pBytes As IntPtr, ByVal dwCount As Integer) As Boolean
        Dim hPrinter As IntPtr
        Dim di As New DOCINFOA
        Dim bSuccess As Boolean = False
        Dim dwWritten As Integer = 0

        di.pDocName = "Energy Trac Document"
        di.pDataType = "RAW"
        If OpenPrinter(szPrinterName.Normalize(), hPrinter, IntPtr.Zero) Then
            If StartDocPrinter(hPrinter, 1, di) Then
                If StartPagePrinter(hPrinter) Then
                    bSuccess = WritePrinter(hPrinter, pBytes, dwCount, dwWritten)
                    EndPagePrinter(hPrinter)
                End If
                EndDocPrinter(hPrinter)
            End If
            ClosePrinter(hPrinter)
        End If
        Return bSuccess And dwWritten = dwCount
    End Function

    ''' <summary>
    ''' Sends the whole file, byte for byte, as one print job.
    ''' </summary>
    Public Shared Function SendFileToPrinter(ByVal szPrinterName As String, ByVal szFileName As String) As Boolean
        Dim bytes() As Byte = File.ReadAllBytes(szFileName)
        Dim pUnmanagedBytes As IntPtr = Marshal.AllocCoTaskMem(bytes.Length)
        Try
            Marshal.Copy(bytes, 0, pUnmanagedBytes, bytes.Length)
            Return SendBytesToPrinter(szPrinterName, pUnmanagedBytes, bytes.Length)
        Finally
            Marshal.FreeCoTaskMem(pUnmanagedBytes)
        End Try
    End Function

    ''' <summary>
    ''' Sends the string as one print job, one byte per character (ANSI), printer codes included.
    ''' </summary>
    Public Shared Function SendStringToPrinter(ByVal szPrinterName As String, ByVal szString As String) As Boolean
        Dim dwCount As Integer = szString.Length
        Dim pBytes As IntPtr = Marshal.StringToCoTaskMemAnsi(szString)
        Try
            Return SendBytesToPrinter(szPrinterName, pBytes, dwCount)
        Finally
            Marshal.FreeCoTaskMem(pBytes)
        End Try
    End Function

    ''' <summary>
    ''' Prints a PDF (an exported report) on the printer: the file goes to it as one RAW job.
    ''' </summary>
    Public Shared Function PrintPdfReport(ByVal szPrinterName As String, ByVal szFileName As String) As Boolean
        Return SendFileToPrinter(szPrinterName, szFileName)
    End Function

    ''' <summary>
    ''' Writes a copy of the PDF szSource to szDestination with the image szImage (the VOID mark)
    ''' drawn over the middle of every page, shrunk to fit the page when it is larger.
    ''' </summary>
    Public Shared Sub VoidCaption(ByVal szSource As String, ByVal szDestination As String, ByVal szImage As String)
        Dim doc As PdfDocument = PdfReader.Open(szSource, PdfDocumentOpenMode.Modify)
        Dim img As XImage = XImage.FromFile(szImage)
        Try
            For Each page As PdfPage In doc.Pages
                Using g As XGraphics = XGraphics.FromPdfPage(page, XGraphicsPdfPageOptions.Append)
                    Dim dblScale As Double = Math.Min(1.0, Math.Min(page.Width.Point / img.PointWidth, page.Height.Point / img.PointHeight))
                    Dim dblWidth As Double = img.PointWidth * dblScale
                    Dim dblHeight As Double = img.PointHeight * dblScale
                    g.DrawImage(img, (page.Width.Point - dblWidth) / 2, (page.Height.Point - dblHeight) / 2, dblWidth, dblHeight)
                End Using
            Next
            doc.Save(szDestination)
        Finally
            img.Dispose()
            doc.Dispose()
        End Try
    End Sub

End Class
