' Stand-in for the Barcodes.PDF417 barcode control (outside code no registry serves). It has only what
' documentoFormatoUnico sets and calls: the designer's properties, GetPDF417Size and SaveToImageFile.
' The symbol itself is encoded by ZXing.Net's PDF417 writer; this class sizes and draws it.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Collections.Generic
Imports ZXing
Imports ZXing.Common

Namespace PDF417

    Public Enum HorizontalAlignment
        Near
        Center
        Far
    End Enum

    Public Enum VerticalAlignment
        Top
        Center
        Bottom
    End Enum

    ''' <summary>How the data is packed into codewords (ZXing's compaction modes).</summary>
    Public Enum CompactionModes
        [Default]
        Text
        Binary
        Numeric
    End Enum

    ''' <summary>PDF417 error correction levels 0 to 8.</summary>
    Public Enum ErrorCorrectionLevels
        Level0
        Level1
        Level2
        Level3
        Level4
        Level5
        Level6
        Level7
        Level8
    End Enum

    Public Enum Orientations
        Up
    End Enum

    ''' <summary>Units of a size: MinX is the width of the narrowest bar (one module), one pixel when saved.</summary>
    Public Enum Dimensions
        MinX
    End Enum

    ''' <summary>Shows the PDF417 symbol of DataToEncode and writes it to an image file.</summary>
    Public Class PDF417Control
        Inherits Control
        Implements ISupportInitialize

        Private _data As String = ""

        Public Property AlignH As HorizontalAlignment = HorizontalAlignment.Near
        Public Property AlignV As VerticalAlignment = VerticalAlignment.Center
        Public Property CompactionMode As CompactionModes = CompactionModes.Default
        Public Property CompactPDF As Boolean
        ''' <summary>Data columns of the symbol; 0 lets the encoder choose.</summary>
        Public Property DataColumns As Integer
        ''' <summary>Rows of the symbol; 0 lets the encoder choose.</summary>
        Public Property DataRows As Integer
        Public Property ErrorCorrectionLevel As ErrorCorrectionLevels = ErrorCorrectionLevels.Level2
        ''' <summary>While True, a change of DataToEncode does not redraw the control.</summary>
        Public Property FreezeEncode As Boolean
        Public Property JPEGQuality As Integer = 100
        Public Property MacroPDF As Boolean
        Public Property MacroPDFAddressee As String = ""
        Public Property MacroPDFChecksum As Integer = -1
        Public Property MacroPDFFileID As String = ""
        Public Property MacroPDFFileName As String = ""
        Public Property MacroPDFFileSize As Integer = -1
        Public Property MacroPDFSegmentCount As Integer
        Public Property MacroPDFSegmentIdx As Integer
        Public Property MacroPDFSender As String = ""
        Public Property MacroPDFTimeStamp As String = ""
        Public Property Orientation As Orientations = Orientations.Up
        ''' <summary>True leaves a blank margin around the symbol.</summary>
        Public Property QuietZone As Boolean = True
        Public Property Transparent As Boolean
        ''' <summary>Height of a row as a multiple of the narrowest bar.</summary>
        Public Property Y2XRatio As Double = 3.0R

        Public Property DataToEncode As String
            Get
                Return _data
            End Get
            Set(value As String)
                _data = If(value, "")
                If Not FreezeEncode Then Invalidate()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        ''' <summary>
        ''' Size of the symbol: XDimension is the width of one module, QuietZoneX and QuietZoneY the margins in
        ''' modules (used when QuietZone is True); Width and Height come back in OutputUnits.
        ''' </summary>
        Public Sub GetPDF417Size(ByVal XDimension As Double, ByVal QuietZoneX As Double, ByVal QuietZoneY As Double,
                                 ByVal InputUnits As Dimensions, ByVal OutputUnits As Dimensions,
                                 ByRef Width As Double, ByRef Height As Double)
            Dim m As BitMatrix = Encode()
            Dim qx As Double = If(QuietZone, QuietZoneX, 0)
            Dim qy As Double = If(QuietZone, QuietZoneY, 0)
            Width = (m.Width + 2 * qx) * XDimension
            Height = (m.Height * Y2XRatio + 2 * qy) * XDimension
        End Sub

        ''' <summary>
        ''' Draws the symbol on a Width x Height image (units of one module, a pixel each) with the given
        ''' resolution and writes it to FileName in the format its extension names (bmp, png, jpg, gif).
        ''' </summary>
        Public Sub SaveToImageFile(ByVal Width As Double, ByVal Height As Double, ByVal FileName As String,
                                   ByVal Resolution As Integer, ByVal Units As Dimensions)
            Using bmp As New Bitmap(Math.Max(1, CInt(Math.Ceiling(Width))), Math.Max(1, CInt(Math.Ceiling(Height))), PixelFormat.Format24bppRgb)
                bmp.SetResolution(Resolution, Resolution)
                Using g As Graphics = Graphics.FromImage(bmp)
                    g.Clear(Color.White)
                    DrawSymbol(g, New Rectangle(0, 0, bmp.Width, bmp.Height))
                End Using
                ' Written through a file stream, so the path is read as every other file path of the program.
                Using archivo As New IO.FileStream(FileName, IO.FileMode.Create)
                    Select Case IO.Path.GetExtension(FileName).ToLowerInvariant()
                        Case ".jpg", ".jpeg"
                            Dim codec As ImageCodecInfo = Array.Find(ImageCodecInfo.GetImageEncoders(), Function(c) c.FormatID = ImageFormat.Jpeg.Guid)
                            Using p As New EncoderParameters(1)
                                p.Param(0) = New EncoderParameter(Imaging.Encoder.Quality, CLng(JPEGQuality))
                                bmp.Save(archivo, codec, p)
                            End Using
                        Case ".png" : bmp.Save(archivo, ImageFormat.Png)
                        Case ".gif" : bmp.Save(archivo, ImageFormat.Gif)
                        Case Else : bmp.Save(archivo, ImageFormat.Bmp)
                    End Select
                End Using
            End Using
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Not Transparent Then e.Graphics.Clear(If(BackColor.IsEmpty, Color.White, BackColor))
            Dim w As Double, h As Double
            GetPDF417Size(1, 1, 1, Dimensions.MinX, Dimensions.MinX, w, h)
            ' Scaled to fit the control, keeping the symbol's proportions, then placed by AlignH/AlignV.
            Dim k As Double = Math.Min(ClientSize.Width / w, ClientSize.Height / h)
            Dim sw As Integer = CInt(w * k), sh As Integer = CInt(h * k)
            Dim x As Integer = If(AlignH = HorizontalAlignment.Near, 0, If(AlignH = HorizontalAlignment.Center, (ClientSize.Width - sw) \ 2, ClientSize.Width - sw))
            Dim y As Integer = If(AlignV = VerticalAlignment.Top, 0, If(AlignV = VerticalAlignment.Center, (ClientSize.Height - sh) \ 2, ClientSize.Height - sh))
            DrawSymbol(e.Graphics, New Rectangle(x, y, sw, sh))
        End Sub

        ' The bars, stretched over the area less the quiet zone (one module on each side when QuietZone).
        Private Sub DrawSymbol(ByVal g As Graphics, ByVal area As Rectangle)
            Dim m As BitMatrix = Encode()
            Dim q As Integer = If(QuietZone, 1, 0)
            Dim mx As Double = area.Width / (m.Width + 2 * q)
            Dim my As Double = area.Height / (m.Height + 2 * q * (1 / Y2XRatio))
            Dim x0 As Double = area.X + q * mx
            Dim y0 As Double = area.Y + q * my / Y2XRatio
            g.SmoothingMode = SmoothingMode.None
            For r As Integer = 0 To m.Height - 1
                For c As Integer = 0 To m.Width - 1
                    If m(c, r) Then
                        g.FillRectangle(Brushes.Black, CSng(x0 + c * mx), CSng(y0 + r * my), CSng(mx), CSng(my))
                    End If
                Next
            Next
        End Sub

        ' The symbol of DataToEncode, one matrix row per PDF417 row and one column per module.
        Private Function Encode() As BitMatrix
            Dim hints As New Dictionary(Of EncodeHintType, Object)
            hints(EncodeHintType.ERROR_CORRECTION) = CInt(ErrorCorrectionLevel)
            hints(EncodeHintType.PDF417_COMPACT) = CompactPDF
            hints(EncodeHintType.PDF417_COMPACTION) = CType(CInt(CompactionMode), ZXing.PDF417.Internal.Compaction)
            hints(EncodeHintType.MARGIN) = 0
            hints(EncodeHintType.PDF417_ASPECT_RATIO) = ZXing.PDF417.Internal.PDF417AspectRatio.A1
            If DataColumns > 0 OrElse DataRows > 0 Then
                Dim cols As Integer = If(DataColumns > 0, DataColumns, 1)
                Dim maxCols As Integer = If(DataColumns > 0, DataColumns, 30)
                Dim rows As Integer = If(DataRows > 0, DataRows, 3)
                Dim maxRows As Integer = If(DataRows > 0, DataRows, 90)
                hints(EncodeHintType.PDF417_DIMENSIONS) = New ZXing.PDF417.Internal.Dimensions(cols, maxCols, rows, maxRows)
            End If
            Return New ZXing.PDF417.PDF417Writer().encode(If(_data = "", " ", _data), BarcodeFormat.PDF_417, 1, 0, hints)
        End Function

    End Class

End Namespace
