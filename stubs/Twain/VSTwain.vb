' Stand-in for the Vintasoft.Twain scanner library (a device), written from the program's use
' (frmScanner): the "scanner" is a folder whose image files it delivers as scanned pages, in name
' order. The folder is "scanner" under the current folder, or the one that CYDEVEL_SCANNER names.
Imports System.ComponentModel
Imports System.Drawing.Imaging

Namespace Global.Vintasoft.Twain

    Public Enum FileFormat
        Bmp
        Jpeg
        Gif
        Png
        Tiff
        Pdf
    End Enum
    Public Enum PdfImageCompression
        Auto
    End Enum
    Public Enum TiffCompression
        Auto
    End Enum
    Public Enum TransferMode
        Native
        Memory
    End Enum
    Public Enum UnitOfMeasure
        Inches
        Pixels
    End Enum

    Public Class TwainException
        Inherits Exception
        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class ImagingException
        Inherits Exception
        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class TwainGlobalSettings
        ''' <summary>
        ''' The registration does nothing in this stub, so no licence is checked.
        ''' </summary>
        Public Sub Register(ByVal user As String, ByVal email As String, ByVal key As String)
        End Sub
    End Class

    Public Class VSTwain
        Inherits Component

        Private _pages As New Queue(Of String)
        Private _images As New List(Of Image)
        Private _open As Boolean

        Public Property AllowExceptions As Boolean
        Public Property AppProductName As String
        Public Property AutoCleanBuffer As Boolean = True
        Public Property DisableAfterAcquire As Boolean
        Public Property FileFormat As FileFormat
        Public Property FileName As String
        Public Property IsTwain2Compatible As Boolean
        Public Property JpegQuality As Integer
        Public Property MaxImages As Integer
        Public Property ModalUI As Boolean
        Public Property Parent As Control
        Public Property PdfImageCompression As PdfImageCompression
        Public Property PdfMultiPage As Boolean
        Public Property ShowIndicators As Boolean
        Public Property ShowUI As Boolean
        Public Property TiffCompression As TiffCompression
        Public Property TiffMultiPage As Boolean
        Public Property TransferMode As TransferMode
        Public Property TwainDllPath As String
        Public Property UnitOfMeasure As UnitOfMeasure
        Public Property Resolution As Single

        Private Shared Function Folder() As String
            Dim wc_pasta As String = Environment.GetEnvironmentVariable("CYDEVEL_SCANNER")
            If String.IsNullOrEmpty(wc_pasta) Then wc_pasta = IO.Path.Combine(IO.Directory.GetCurrentDirectory(), "scanner")
            Return wc_pasta
        End Function

        Public Sub StartDevice()
            If Not IO.Directory.Exists(Folder()) Then Throw New TwainException("No TWAIN device found.")
        End Sub

        Public Sub SelectSource()
            StartDevice()
        End Sub

        Public Sub OpenDataSource()
            _pages.Clear()
            For Each f As String In IO.Directory.GetFiles(Folder()).OrderBy(Function(x) x)
                Select Case IO.Path.GetExtension(f).ToLowerInvariant()
                    Case ".bmp", ".jpg", ".jpeg", ".gif", ".png", ".tif", ".tiff"
                        _pages.Enqueue(f)
                End Select
            Next
            If _pages.Count = 0 Then Throw New TwainException("The device has no pages.")
            _open = True
        End Sub

        Public Sub CloseDataSource()
            _open = False
        End Sub

        Public Sub StopDevice()
            _open = False
        End Sub

        Public Function AcquireModal() As Boolean
            If Not _open OrElse _pages.Count = 0 Then
                _open = False
                Return False
            End If
            If AutoCleanBuffer Then _images.Clear()
            Using img As Image = Image.FromFile(_pages.Dequeue())
                _images.Add(New Bitmap(img))
            End Using
            Return True
        End Function

        Public Function GetCurrentImage() As Image
            If _images.Count = 0 Then Return Nothing
            Return New Bitmap(_images(_images.Count - 1))
        End Function

        ''' <summary>
        ''' JpegQuality, the compression settings and the multipage flags are ignored, and
        ''' FileFormat.Pdf falls to the Bmp default, so the file is written as a bitmap rather than
        ''' as a PDF.
        ''' </summary>
        Public Sub SaveImage(ByVal index As Integer, ByVal path As String)
            If index < 0 OrElse index >= _images.Count Then Throw New ImagingException("No image at index " & index & ".")
            Dim fmt As ImageFormat = ImageFormat.Bmp
            Select Case FileFormat
                Case FileFormat.Jpeg : fmt = ImageFormat.Jpeg
                Case FileFormat.Gif : fmt = ImageFormat.Gif
                Case FileFormat.Png : fmt = ImageFormat.Png
                Case FileFormat.Tiff : fmt = ImageFormat.Tiff
            End Select
            _images(index).Save(path.Replace("\"c, IO.Path.DirectorySeparatorChar), fmt)
        End Sub

    End Class

End Namespace
