' Stand-in for Microsoft.Reporting.WinForms.ReportViewer and its small types (assembly Microsoft.ReportViewer.WinForms).
' It is not a report renderer and reads no .rdlc layout: it shows, prints and exports what the program hands it -
' the report's name, its parameters and the rows of each data source as plain tables (see LocalReport.vb).
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.IO
Imports System.Windows.Forms

Namespace Microsoft.Reporting.WinForms

    Public Enum DisplayMode
        Normal = 0
        PrintLayout = 1
    End Enum

    Public Enum ZoomMode
        FullPage = 0
        PageWidth = 1
        Percent = 2
    End Enum

    Public Enum PageCountMode
        Estimate = 0
        Actual = 1
    End Enum

    Public Delegate Function CreateStreamCallback(name As String, extension As String, encoding As System.Text.Encoding, mimeType As String, willSeek As Boolean) As Stream

    Public Class Warning
        Public Property Message As String
    End Class

    Public Class RenderingCompleteEventArgs
        Inherits EventArgs
        Public Property Warnings As Warning() = New Warning() {}
        Public Property Exception As Exception
    End Class

    ' One output format of LocalReport.Render, as ListRenderingExtensions lists them.
    Public Class RenderingExtension
        Public ReadOnly Property Name As String
        Public ReadOnly Property LocalizedName As String
        Public ReadOnly Property Visible As Boolean = True
        Friend ReadOnly FileExtension As String

        Friend Sub New(name As String, localizedName As String, fileExtension As String)
            Me.Name = name
            Me.LocalizedName = localizedName
            Me.FileExtension = fileExtension
        End Sub
    End Class

    Public Class ReportParameter
        Public Property Name As String
        Public ReadOnly Property Values As New Specialized.StringCollection()
        Public Property Visible As Boolean

        Public Sub New(name As String, value As String, visible As Boolean)
            Me.Name = name
            Me.Values.Add(value)
            Me.Visible = visible
        End Sub
    End Class

    ' Value is what the report reads its rows from: a BindingSource, a DataTable or DataView, or any list.
    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class ReportDataSourceCollection
        Inherits ObjectModel.Collection(Of ReportDataSource)
    End Class

    ' Shows the report as text lines on a white sheet that scrolls; prints and exports the same lines.
    Public Class ReportViewer
        Inherits UserControl

        Public ReadOnly Property LocalReport As New LocalReport()
        Public Property PrinterSettings As New PrinterSettings()
        Public Property PageCountMode As PageCountMode = PageCountMode.Estimate
        Public Property ZoomMode As ZoomMode = ZoomMode.Percent
        Public Property ZoomPercent As Integer = 100
        Private _lines As New List(Of String)
        Private _pendingComplete As Boolean

        Public Event RenderingComplete(sender As Object, e As RenderingCompleteEventArgs)

        Public Sub New()
            AutoScroll = True
            DoubleBuffered = True
            BackColor = Color.White
            LocalReport.Viewer = Me
        End Sub

        ' Builds the lines from the data as it is now and raises RenderingComplete from the message loop: once the
        ' control has its handle, or on the loop's next turn for a viewer that is not shown.
        Public Sub RefreshReport()
            ShowReport()
            If IsHandleCreated Then
                BeginInvoke(New MethodInvoker(AddressOf RaiseComplete))
            Else
                _pendingComplete = True
                Threading.SynchronizationContext.Current?.Post(AddressOf RaisePending, Nothing)
            End If
        End Sub

        ' Raises the RenderingComplete still owed, once.
        Private Sub RaisePending(state As Object)
            If Not _pendingComplete Then Return
            _pendingComplete = False
            RaiseComplete()
        End Sub

        Friend Sub ShowReport()
            Dim pageSize = LocalReport.PageSizePt()
            _lines = LocalReport.Lines(LocalReport.CharsPerLine(pageSize.Width))
            Dim longest = 0
            For Each l In _lines
                longest = Math.Max(longest, l.Length)
            Next
            Dim s = PixelsPerPoint()
            AutoScrollMinSize = New Size(CInt((longest * LocalReport.CharPt + 2 * LocalReport.MarginPt) * s),
                                         CInt((_lines.Count * LocalReport.LinePt + 2 * LocalReport.MarginPt) * s))
            Invalidate()
        End Sub

        Private Sub RaiseComplete()
            RaiseEvent RenderingComplete(Me, New RenderingCompleteEventArgs())
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If _pendingComplete Then BeginInvoke(New MethodInvoker(Sub() RaisePending(Nothing)))
        End Sub

        ' Pixels per point at the current zoom.
        Private Function PixelsPerPoint() As Single
            Dim dpi As Single = 96
            If IsHandleCreated Then
                Using g = CreateGraphics()
                    dpi = g.DpiY
                End Using
            End If
            Return dpi / 72.0F * ZoomPercent / 100.0F
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim s = PixelsPerPoint()
            e.Graphics.TranslateTransform(AutoScrollPosition.X, AutoScrollPosition.Y)
            e.Graphics.ScaleTransform(s, s)
            Dim first = Math.Max(0, CInt((-AutoScrollPosition.Y / s - LocalReport.MarginPt) / LocalReport.LinePt) - 1)
            Dim count = CInt(Height / s / LocalReport.LinePt) + 3
            LocalReport.DrawLines(e.Graphics, _lines, first, count, LocalReport.MarginPt, LocalReport.MarginPt)
        End Sub

        ' There is one layout only, so the mode changes nothing.
        Public Sub SetDisplayMode(mode As DisplayMode)
        End Sub

        Public Sub SetPageSettings(pageSettings As PageSettings)
            LocalReport.PageSettings = pageSettings
        End Sub

        Public Sub ResetPageSettings()
            LocalReport.PageSettings = Nothing
        End Sub

        ' Asks for a printer, then prints the report's pages on it.
        Public Function PrintDialog() As DialogResult
            Using doc As New PrintDocument(), dlg As New System.Windows.Forms.PrintDialog()
                doc.PrinterSettings = PrinterSettings
                If LocalReport.PageSettings IsNot Nothing Then doc.DefaultPageSettings = LocalReport.PageSettings
                doc.DocumentName = LocalReport.Title()
                dlg.Document = doc
                Dim result = dlg.ShowDialog(Me)
                If result <> DialogResult.OK Then Return result
                Dim pages As List(Of List(Of String)) = Nothing
                Dim index = 0
                AddHandler doc.PrintPage,
                    Sub(sender As Object, ev As PrintPageEventArgs)
                        If pages Is Nothing Then pages = LocalReport.Pages(New SizeF(ev.PageBounds.Width * 0.72F, ev.PageBounds.Height * 0.72F))
                        ' A printer's Display unit is 1/100 inch on .NET; Mono's printing surface takes it as 1/72 inch (a point).
                        ev.Graphics.PageUnit = GraphicsUnit.Display
                        If Type.GetType("Mono.Runtime") Is Nothing Then ev.Graphics.ScaleTransform(100 / 72.0F, 100 / 72.0F)
                        LocalReport.DrawLines(ev.Graphics, pages(index), 0, pages(index).Count, LocalReport.MarginPt, LocalReport.MarginPt)
                        index += 1
                        ev.HasMorePages = index < pages.Count
                    End Sub
                doc.Print()
                Return result
            End Using
        End Function

        Public Function ExportDialog(extension As RenderingExtension) As DialogResult
            Return ExportDialog(extension, Nothing, Nothing)
        End Function

        ' Writes the report in the extension's format to fileName; with no file name a SaveFileDialog asks for one.
        Public Function ExportDialog(extension As RenderingExtension, deviceInfo As String, fileName As String) As DialogResult
            If String.IsNullOrEmpty(fileName) Then
                Using d As New SaveFileDialog()
                    d.Filter = extension.LocalizedName & " (*." & extension.FileExtension & ")|*." & extension.FileExtension
                    d.FileName = LocalReport.Title() & "." & extension.FileExtension
                    If d.ShowDialog(Me) <> DialogResult.OK Then Return DialogResult.Cancel
                    fileName = d.FileName
                End Using
            End If
            File.WriteAllBytes(fileName, LocalReport.Render(extension.Name, deviceInfo))
            Return DialogResult.OK
        End Function
    End Class

End Namespace
