' Stand-in for the commercial control suite's RadBarcode, written from the page's calls: Text drawn
' as a QR code that the QRCoder package encodes, as inline SVG.
Namespace Telerik.Web.UI.Barcode.Modes

    ''' <summary>QR error correction level: M, the 15% level.</summary>
    Public Enum ErrorCorrectionLevel
        M = 0
    End Enum

    ''' <summary>The QR encoding mode asked for; QRCoder picks the mode the text needs.</summary>
    Public Enum CodeMode
        [Byte] = 0
    End Enum

End Namespace

Namespace Telerik.Web.UI.Barcode

    ''' <summary>A RadBarcode's QR settings, kept in the barcode's view state.</summary>
    Public Class QRCodeSettings

        Private ReadOnly _state As StateBag

        Friend Sub New(state As StateBag)
            _state = state
        End Sub

        Public Property ErrorCorrectionLevel As Modes.ErrorCorrectionLevel
            Get
                Dim value As Object = _state("QR.ErrorCorrectionLevel")
                If value Is Nothing Then Return Modes.ErrorCorrectionLevel.M
                Return CType(value, Modes.ErrorCorrectionLevel)
            End Get
            Set(value As Modes.ErrorCorrectionLevel)
                _state("QR.ErrorCorrectionLevel") = value
            End Set
        End Property

        Public Property Mode As Modes.CodeMode
            Get
                Dim value As Object = _state("QR.Mode")
                If value Is Nothing Then Return Modes.CodeMode.Byte
                Return CType(value, Modes.CodeMode)
            End Get
            Set(value As Modes.CodeMode)
                _state("QR.Mode") = value
            End Set
        End Property

        ''' <summary>The QR version (symbol size); 0 lets the encoder choose.</summary>
        Public Property Version As Integer
            Get
                Dim value As Object = _state("QR.Version")
                If value Is Nothing Then Return 0
                Return CInt(value)
            End Get
            Set(value As Integer)
                _state("QR.Version") = value
            End Set
        End Property

        ''' <summary>The size of one module, in pixels.</summary>
        Public Property DotSize As Integer
            Get
                Dim value As Object = _state("QR.DotSize")
                If value Is Nothing Then Return 4
                Return CInt(value)
            End Get
            Set(value As Integer)
                _state("QR.DotSize") = value
            End Set
        End Property

    End Class

End Namespace

Namespace Telerik.Web.UI

    Public Enum BarcodeType
        QRCode = 0
    End Enum

    Public Enum BarcodeOutputType
        SVG_VML = 0
    End Enum

    ''' <summary>
    ''' A div (Width, Height and the style attribute apply) holding Text as a QR code, an inline
    ''' &lt;svg&gt; of DotSize-pixel modules. The code carries a white quiet zone of four modules;
    ''' nothing is drawn when Text is empty.
    ''' </summary>
    Public Class RadBarcode
        Inherits RadWebControl

        Private _qrCodeSettings As Barcode.QRCodeSettings

        Public Property Type As BarcodeType = BarcodeType.QRCode

        Public Property Text As String
            Get
                Dim value As Object = ViewState("Text")
                If value Is Nothing Then Return ""
                Return CStr(value)
            End Get
            Set(value As String)
                ViewState("Text") = value
            End Set
        End Property

        Public Property OutputType As BarcodeOutputType
            Get
                Dim value As Object = ViewState("OutputType")
                If value Is Nothing Then Return BarcodeOutputType.SVG_VML
                Return CType(value, BarcodeOutputType)
            End Get
            Set(value As BarcodeOutputType)
                ViewState("OutputType") = value
            End Set
        End Property

        Public ReadOnly Property QRCodeSettings As Barcode.QRCodeSettings
            Get
                If _qrCodeSettings Is Nothing Then _qrCodeSettings = New Barcode.QRCodeSettings(ViewState)
                Return _qrCodeSettings
            End Get
        End Property

        ''' <summary>The module matrix (quiet zone included): True is a dark module.</summary>
        Private Function Encode() As List(Of System.Collections.BitArray)
            Dim settings As Barcode.QRCodeSettings = QRCodeSettings
            Dim level As QRCoder.QRCodeGenerator.ECCLevel = QRCoder.QRCodeGenerator.ECCLevel.M
            Dim version As Integer = If(settings.Version > 0, settings.Version, -1)
            Using generator As New QRCoder.QRCodeGenerator()
                Dim data As QRCoder.QRCodeData
                Try
                    data = generator.CreateQrCode(Text, level, False, False, QRCoder.QRCodeGenerator.EciMode.Default, version)
                Catch ex As QRCoder.Exceptions.DataTooLongException When version > 0
                    ' The text does not fit the version asked for: take the smallest one it fits.
                    data = generator.CreateQrCode(Text, level, False, False, QRCoder.QRCodeGenerator.EciMode.Default, -1)
                End Try
                Return data.ModuleMatrix
            End Using
        End Function

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            If Text = "" Then Return
            Dim matrix As List(Of System.Collections.BitArray) = Encode()
            Dim dot As Integer = Math.Max(1, QRCodeSettings.DotSize)
            RenderSvg(writer, matrix, dot)
        End Sub

        ''' <summary>An inline svg: a white square and one path of dark runs, in module units.</summary>
        Private Shared Sub RenderSvg(writer As HtmlTextWriter, matrix As List(Of System.Collections.BitArray), dot As Integer)
            Dim size As Integer = matrix.Count
            Dim path As New System.Text.StringBuilder()
            For y As Integer = 0 To size - 1
                Dim row As System.Collections.BitArray = matrix(y)
                Dim x As Integer = 0
                While x < row.Length
                    If row(x) Then
                        Dim start As Integer = x
                        While x < row.Length AndAlso row(x)
                            x += 1
                        End While
                        path.Append("M").Append(start).Append(" ").Append(y).Append("h").Append(x - start).Append("v1h-").Append(x - start).Append("z")
                    Else
                        x += 1
                    End If
                End While
            Next
            writer.Write("<svg xmlns=""http://www.w3.org/2000/svg"" width=""" & (size * dot) & """ height=""" & (size * dot) & """ viewBox=""0 0 " & size & " " & size & """ shape-rendering=""crispEdges"" style=""display:block"">")
            writer.Write("<rect width=""" & size & """ height=""" & size & """ fill=""#ffffff""/>")
            writer.Write("<path fill=""#000000"" d=""" & path.ToString() & """/>")
            writer.Write("</svg>")
        End Sub

    End Class

End Namespace
