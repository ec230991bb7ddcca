Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.IO

Namespace LordaVex
    ''' <summary>
    ''' Resizes one image into a new file: its size by SizeMode, then grayscale, flip and turn, saved
    ''' in the chosen format.
    ''' </summary>
    Public Class ImageResizer

        Enum SizeMode
            ''' <summary>Both sides scaled by the percentage.</summary>
            Percentage
            ''' <summary>The width is set; the height keeps the proportion.</summary>
            FixedWidth
            ''' <summary>The height is set; the width keeps the proportion.</summary>
            FixedHeight
            ''' <summary>Exactly width x height.</summary>
            FixedSize
        End Enum

        Public Shared Function image_info(ByVal path As String) As Size
            Using img As Image = Image.FromFile(path)
                Return img.Size
            End Using
        End Function

        ''' <summary>
        ''' Writes prefix &amp; name &amp; suffix with the format's extension into folder; with no
        ''' format the image keeps its own. A rate between 1 and 100 is the JPEG quality. Flip 1
        ''' mirrors left-right, 2 top-bottom, 3 both; rota turns by that many degrees (0: unturned).
        ''' </summary>
        Public Shared Sub _Resize(ByVal path As String, ByVal folder As String, ByVal prefix As String, ByVal name As String, ByVal suffix As String, ByVal format As String, ByVal mode As SizeMode, ByVal percent As Double, ByVal width As Integer, ByVal height As Integer, ByVal rate As Double, ByVal grayscale As Boolean, ByVal flip As Integer, ByVal rota As Integer)
            Using src As Image = Image.FromFile(path)
                Dim w As Double = width, h As Double = height
                Select Case mode
                    Case SizeMode.Percentage
                        w = src.Width * percent / 100
                        h = src.Height * percent / 100
                    Case SizeMode.FixedWidth
                        h = src.Height * width / src.Width
                    Case SizeMode.FixedHeight
                        w = src.Width * height / src.Height
                End Select

                Using bmp As New Bitmap(Math.Max(1, CInt(Math.Round(w))), Math.Max(1, CInt(Math.Round(h))))
                    Using g As Graphics = Graphics.FromImage(bmp), attributes As New ImageAttributes
                        If grayscale Then
                            Dim l As Single() = {0.299!, 0.587!, 0.114!}
                            attributes.SetColorMatrix(New ColorMatrix(New Single()() {
                                New Single() {l(0), l(0), l(0), 0, 0},
                                New Single() {l(1), l(1), l(1), 0, 0},
                                New Single() {l(2), l(2), l(2), 0, 0},
                                New Single() {0, 0, 0, 1, 0},
                                New Single() {0, 0, 0, 0, 1}}))
                        End If
                        attributes.SetWrapMode(WrapMode.TileFlipXY)
                        g.InterpolationMode = InterpolationMode.HighQualityBicubic
                        g.PixelOffsetMode = PixelOffsetMode.HighQuality
                        ' The image is drawn onto the corners that the flip gives: flip 1 swaps left and
                        ' right, 2 top and bottom, 3 both.
                        Dim x0 As Integer = If(flip = 1 OrElse flip = 3, bmp.Width, 0), y0 As Integer = If(flip = 2 OrElse flip = 3, bmp.Height, 0)
                        Dim corners As Point() = {New Point(x0, y0), New Point(bmp.Width - x0, y0), New Point(x0, bmp.Height - y0)}
                        g.DrawImage(src, corners, New Rectangle(0, 0, src.Width, src.Height), GraphicsUnit.Pixel, attributes)
                    End Using

                    If rota <> 0 Then bmp.RotateFlip(CType(((rota \ 90) Mod 4 + 4) Mod 4, RotateFlipType))

                    Dim ext As String = If(format.Trim = "", IO.Path.GetExtension(path), "." & format.Trim.ToLower)
                    Dim target As String = IO.Path.Combine(folder, prefix & name & suffix & ext)
                    Dim codec As ImageCodecInfo = ImageCodecInfo.GetImageEncoders().FirstOrDefault(Function(c) c.FilenameExtension.ToLower.Split(";"c).Contains("*" & ext.ToLower))
                    If codec Is Nothing Then
                        bmp.Save(target, src.RawFormat)
                    ElseIf codec.FormatID = ImageFormat.Jpeg.Guid AndAlso rate >= 1 AndAlso rate <= 100 Then
                        Using parameters As New EncoderParameters(1)
                            parameters.Param(0) = New EncoderParameter(Encoder.Quality, CLng(rate))
                            bmp.Save(target, codec, parameters)
                        End Using
                    Else
                        bmp.Save(target, codec, Nothing)
                    End If
                End Using
            End Using
        End Sub
    End Class
End Namespace
