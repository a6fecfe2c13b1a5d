' Stand-in for CrystalDecisions.Windows.Forms.CrystalReportViewer (Crystal Reports viewer, not to be had for
' Mono): shows the pages that the report given as ReportSource renders (see
' CrystalDecisions.CrystalReports.Engine.vb) one at a time, moves between them, prints them through a
' PrintDocument (after the print dialog, which also offers printing to a file: see PrintToFile) and exports
' them to a text file chosen in a save dialog.
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine

Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly txtPage As New TextBox
        Private m_ReportSource As Object
        Private m_Pages As New List(Of List(Of String))
        Private m_PageIndex As Integer
        Private m_PrintIndex As Integer
        Private m_ActiveViewIndex As Integer
        Private m_DisplayStatusBar As Boolean = True

        Public Sub New()
            txtPage.Multiline = True
            txtPage.ReadOnly = True
            txtPage.WordWrap = False
            txtPage.ScrollBars = ScrollBars.Both
            txtPage.Font = New Font(FontFamily.GenericMonospace, 9.0F)
            txtPage.BackColor = Color.White
            txtPage.Dock = DockStyle.Fill
            txtPage.Name = "txtPage"
            Controls.Add(txtPage)
        End Sub

        Public Property ActiveViewIndex() As Integer
            Get
                Return m_ActiveViewIndex
            End Get
            Set(ByVal value As Integer)
                m_ActiveViewIndex = value
            End Set
        End Property

        Public Property DisplayStatusBar() As Boolean
            Get
                Return m_DisplayStatusBar
            End Get
            Set(ByVal value As Boolean)
                m_DisplayStatusBar = value
            End Set
        End Property

        ''' <summary>The report to show; setting it renders the report's pages and shows the first.</summary>
        Public Property ReportSource() As Object
            Get
                Return m_ReportSource
            End Get
            Set(ByVal value As Object)
                m_ReportSource = value
                Dim report As ReportDocument = TryCast(value, ReportDocument)
                If report Is Nothing Then
                    m_Pages = New List(Of List(Of String))
                Else
                    m_Pages = report.Render()
                End If
                ShowPage(0)
            End Set
        End Property

        Private Sub ShowPage(ByVal index As Integer)
            m_PageIndex = Math.Max(0, Math.Min(index, m_Pages.Count - 1))
            If m_Pages.Count = 0 Then
                txtPage.Text = ""
            Else
                txtPage.Text = String.Join(vbCrLf, m_Pages(m_PageIndex).ToArray())
            End If
        End Sub

        Public Sub ShowFirstPage()
            ShowPage(0)
        End Sub

        Public Sub ShowPreviousPage()
            ShowPage(m_PageIndex - 1)
        End Sub

        Public Sub ShowNextPage()
            ShowPage(m_PageIndex + 1)
        End Sub

        Public Sub ShowLastPage()
            ShowPage(m_Pages.Count - 1)
        End Sub

        ''' <summary>Prints every page after the print dialog, in the report's paper orientation.</summary>
        Public Sub PrintReport()
            Using doc As New PrintDocument
                Dim report As ReportDocument = TryCast(m_ReportSource, ReportDocument)
                Dim landscape As Boolean = report IsNot Nothing AndAlso report.PrintOptions.PaperOrientation = CrystalDecisions.[Shared].PaperOrientation.Landscape
                doc.DefaultPageSettings.Landscape = landscape
                AddHandler doc.BeginPrint, Sub(sender As Object, e As PrintEventArgs) m_PrintIndex = 0
                AddHandler doc.PrintPage, AddressOf PrintPage
                Using dlg As New PrintDialog
                    dlg.Document = doc
                    dlg.AllowPrintToFile = True
                    dlg.UseEXDialog = True
                    If dlg.ShowDialog(Me) <> DialogResult.OK Then Return
                End Using
                Try
                    If doc.PrinterSettings.PrintToFile Then
                        PrintToFile(doc, landscape)
                    Else
                        doc.Print()
                    End If
                Catch ex As InvalidPrinterException
                    MessageBox.Show(ex.Message, "Print", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End Try
            End Using
        End Sub

        ''' <summary>
        ''' Printing to a file asks for the file, as the print spooler does, and draws the pages as they are
        ''' printed (Letter at 100 dots per inch) one below the other in one PNG image: Mono prints, also to
        ''' a file, only through an installed printer, and reads no page settings without one.
        ''' </summary>
        Private Sub PrintToFile(ByVal doc As PrintDocument, ByVal landscape As Boolean)
            Dim fileName As String = doc.PrinterSettings.PrintFileName
            If String.IsNullOrEmpty(fileName) Then
                Using dlg As New SaveFileDialog
                    dlg.Filter = "PNG image (*.png)|*.png"
                    dlg.DefaultExt = "png"
                    If dlg.ShowDialog(Me) <> DialogResult.OK Then Return
                    fileName = dlg.FileName
                End Using
            End If
            Dim pageSize As New Size(850, 1100)
            If landscape Then pageSize = New Size(1100, 850)
            Dim pages As Integer = Math.Max(m_Pages.Count, 1)
            Using image As New Bitmap(pageSize.Width, pageSize.Height * pages)
                Using g As Graphics = Graphics.FromImage(image)
                    g.Clear(Color.White)
                    m_PrintIndex = 0
                    For p As Integer = 0 To pages - 1
                        Dim page As New Rectangle(0, p * pageSize.Height, pageSize.Width, pageSize.Height)
                        PrintPage(doc, New PrintPageEventArgs(g, Rectangle.Inflate(page, -100, -100), page, Nothing))
                    Next
                End Using
                image.Save(fileName, Imaging.ImageFormat.Png)
            End Using
        End Sub

        Private Sub PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
            If m_Pages.Count = 0 Then Return
            Using font As New Font(FontFamily.GenericMonospace, 9.0F)
                Dim y As Single = e.MarginBounds.Top
                For Each line As String In m_Pages(m_PrintIndex)
                    e.Graphics.DrawString(line, font, Brushes.Black, e.MarginBounds.Left, y)
                    y += font.GetHeight(e.Graphics)
                Next
            End Using
            m_PrintIndex += 1
            e.HasMorePages = m_PrintIndex < m_Pages.Count
        End Sub

        ''' <summary>Writes every page to a text file chosen in a save dialog, pages separated by a form feed.</summary>
        Public Sub ExportReport()
            Using dlg As New SaveFileDialog
                dlg.Filter = "Text (*.txt)|*.txt|All files (*.*)|*.*"
                dlg.DefaultExt = "txt"
                If dlg.ShowDialog(Me) <> DialogResult.OK Then Return
                Dim pages As New List(Of String)
                For Each page As List(Of String) In m_Pages
                    pages.Add(String.Join(vbCrLf, page.ToArray()))
                Next
                IO.File.WriteAllText(dlg.FileName, String.Join(vbCrLf & vbFormFeed, pages.ToArray()) & vbCrLf)
            End Using
        End Sub

    End Class

End Namespace
