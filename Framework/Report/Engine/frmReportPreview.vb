Imports System.Drawing
Imports System.Windows.Forms
Imports ReportEngineStandIn

Namespace Pap05.Framework.Report.Engine

    ''' <summary>The preview of a written job: its pages one below the other, the file's path in the title.</summary>
    Friend Class frmReportPreview
        Inherits Form

        ''' <summary>
        ''' Renders every page up front into its own bitmap, each shown in a picture box sized to
        ''' it, so the form holds all page images until it is disposed.
        ''' </summary>
        Public Sub New(ByVal document As FormDocument, ByVal path As String)
            Text = "印刷プレビュー - " & path
            Size = New Size(860, 900)
            StartPosition = FormStartPosition.CenterParent
            ' A top-down, non-wrapping panel stacks the pages in one column, and AutoScroll lets
            ' the user scroll past the window's height.
            Dim pages As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .BackColor = Color.Gray}
            For index As Integer = 0 To document.PageCount - 1
                Dim picture As Bitmap = document.RenderPage(index)
                pages.Controls.Add(New PictureBox With {.Image = picture, .Size = picture.Size, .Margin = New Padding(8)})
            Next
            Controls.Add(pages)
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                ' Controls(0) is the page panel, the only control the constructor adds, so its
                ' picture boxes hold exactly the bitmaps RenderPage produced.
                For Each picture As PictureBox In Controls(0).Controls.OfType(Of PictureBox)()
                    picture.Image.Dispose()
                Next
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
