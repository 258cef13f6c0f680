' Stand-in for the fonts the commercial forms engine (CO-Reports) brings: one TrueType file that serves every form, for the PDF and the preview.
Imports System.Configuration
Imports System.Drawing.Text
Imports PdfSharp.Fonts

''' <summary>
''' The font of the written forms: the file named by the setting ReportFontFile, else the first that exists
''' of a Japanese Gothic font (IPA Gothic, MS Gothic) and DejaVu Sans (which has no Japanese letters).
''' </summary>
Friend NotInheritable Class FontFiles
    Implements IFontResolver

    Friend Const FamilyName As String = "FormFont"

    Private Shared ReadOnly Candidates As String() = {
        "/usr/share/fonts/opentype/ipafont-gothic/ipag.ttf",
        "/usr/share/fonts/truetype/fonts-japanese-gothic.ttf",
        "C:\Windows\Fonts\msgothic.ttc",
        "/usr/share/fonts/truetype/dejavu/DejaVuSans.ttf"}

    Private Shared _path As String
    Private Shared _drawingFamily As System.Drawing.FontFamily

    Private Shared ReadOnly Property FontPath As String
        Get
            If _path Is Nothing Then
                Dim configured As String = ConfigurationManager.AppSettings("ReportFontFile")
                _path = If(Not String.IsNullOrEmpty(configured) AndAlso File.Exists(configured), configured, Candidates.FirstOrDefault(AddressOf File.Exists))
                If _path Is Nothing Then Throw New FileNotFoundException("No font file for the forms: set ReportFontFile or install fonts-ipafont-gothic.")
            End If
            Return _path
        End Get
    End Property

    ''' <summary>Makes PDFsharp take its fonts from here (once).</summary>
    Friend Shared Sub Register()
        If TypeOf GlobalFontSettings.FontResolver IsNot FontFiles Then GlobalFontSettings.FontResolver = New FontFiles()
    End Sub

    ''' <summary>The same font for System.Drawing (the preview): the installed family of that name, else the file itself.</summary>
    Friend Shared ReadOnly Property DrawingFamily As System.Drawing.FontFamily
        Get
            If _drawingFamily Is Nothing Then
                Dim fonts As New PrivateFontCollection()
                fonts.AddFontFile(FontPath)
                Try
                    _drawingFamily = New System.Drawing.FontFamily(fonts.Families(0).Name)
                Catch ex As ArgumentException
                    _drawingFamily = fonts.Families(0)
                End Try
            End If
            Return _drawingFamily
        End Get
    End Property

    Public Function ResolveTypeface(ByVal familyName As String, ByVal isBold As Boolean, ByVal isItalic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
        Return New FontResolverInfo(FamilyName)
    End Function

    Public Function GetFont(ByVal faceName As String) As Byte() Implements IFontResolver.GetFont
        Return File.ReadAllBytes(FontPath)
    End Function

End Class
