' Stand-in for Spire.Barcode (Spire.Barcode.dll): BarcodeSettings and BarCodeGenerator as FreightUI
' calls them. It encodes no symbology: GenerateImage draws plain bars derived from the data's
' characters, with the data as text under them when ShowText is set.
Namespace Spire.Barcode

    ''' <summary>Only the symbology the program names.</summary>
    Public Enum BarCodeType
        Code128
    End Enum

    Public Class BarcodeSettings
        Public Property Type As BarCodeType = BarCodeType.Code128
        Public Property Data As String = ""
        Public Property Data2D As String = ""
        Public Property ShowText As Boolean = True
        ''' <summary>Bar height in millimetres.</summary>
        Public Property BarHeight As Single = 15
        ''' <summary>Width of a wide bar relative to a narrow one.</summary>
        Public Property XYRatio As Single = 2

        ''' <summary>The library's own licence key; the stand-in needs none and keeps nothing.</summary>
        Public Shared Sub ApplyKey(key As String)
        End Sub
    End Class

    Public Class BarCodeGenerator
        Private ReadOnly _settings As BarcodeSettings

        Public Sub New(settings As BarcodeSettings)
            _settings = settings
        End Sub

        ''' <summary>Black bars on white, one narrow and one wide element per data bit, text below if ShowText.</summary>
        Public Function GenerateImage() As Image
            Dim data As String = If(_settings.Data, "")
            Const narrow As Integer = 2
            Dim wide As Integer = Math.Max(narrow + 1, CInt(narrow * _settings.XYRatio))
            Dim barHeight As Integer = Math.Max(20, CInt(_settings.BarHeight * 96 / 25.4))
            Dim widths As New List(Of Integer)
            For Each c As Char In data
                Dim code As Integer = AscW(c)
                For bit As Integer = 7 To 0 Step -1
                    widths.Add(If(((code >> bit) And 1) = 1, wide, narrow))
                Next
            Next
            Dim quiet As Integer = 10
            Dim total As Integer = quiet * 2
            For Each w As Integer In widths
                total += w
            Next
            Using font As New Font(FontFamily.GenericMonospace, 9)
                Dim textHeight As Integer = If(_settings.ShowText, font.Height + 2, 0)
                Dim bmp As New Bitmap(Math.Max(total, 40), barHeight + textHeight + 4)
                Using g As Graphics = Graphics.FromImage(bmp)
                    g.Clear(Color.White)
                    Dim x As Integer = quiet
                    For i As Integer = 0 To widths.Count - 1
                        If i Mod 2 = 0 Then g.FillRectangle(Brushes.Black, x, 2, widths(i), barHeight)
                        x += widths(i)
                    Next
                    If _settings.ShowText Then
                        Using sf As New StringFormat With {.Alignment = StringAlignment.Center}
                            g.DrawString(data, font, Brushes.Black, New RectangleF(0, barHeight + 3, bmp.Width, textHeight), sf)
                        End Using
                    End If
                End Using
                Return bmp
            End Using
        End Function
    End Class

End Namespace
