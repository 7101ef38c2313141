' A plain stand-in for the Microsoft ReportViewer control (Microsoft.Reporting.WinForms), which no
' package serves for Mono. RefreshReport shows the report in three plain child controls:
'   Controls("ReportTitle")  a Label: the report's title (its first free text box)
'   Controls("ReportText")   a read-only multi-line TextBox: the report's other free text boxes, one
'                            a line (such as the parameter line), or the error messages in red
'   Controls("ReportRows")   a DataGridView: the table's column headings and one row of cell texts
'                            for each row of the data source
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms

Namespace Microsoft.Reporting.WinForms

    Public Enum DisplayMode
        PrintLayout
    End Enum

    Public Enum ZoomMode
        Percent
    End Enum

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly _title As New Label With {.Name = "ReportTitle", .Dock = DockStyle.Top, .Height = 36,
            .TextAlign = ContentAlignment.MiddleCenter}
        Private ReadOnly _text As New TextBox With {.Name = "ReportText", .Dock = DockStyle.Top, .Height = 48,
            .Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Vertical}
        Private ReadOnly _rows As New DataGridView With {.Name = "ReportRows", .Dock = DockStyle.Fill,
            .ReadOnly = True, .AllowUserToAddRows = False, .RowHeadersVisible = False,
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill}

        Public Property ProcessingMode As ProcessingMode
        Public Property ZoomMode As ZoomMode
        Public Property ZoomPercent As Integer = 100
        Public ReadOnly Property LocalReport As New LocalReport

        Public Sub New()
            _title.Font = New Font(_title.Font.FontFamily, 14, FontStyle.Bold)
            ' Docked controls are laid out from the last added, so the grid that fills the rest
            ' comes first.
            Controls.Add(_rows)
            Controls.Add(_text)
            Controls.Add(_title)
        End Sub

        ' Page settings and the display mode only matter for printing, which the stand-in doesn't do.
        Public Sub SetPageSettings(pageSettings As PageSettings)
        End Sub

        Public Sub SetDisplayMode(mode As DisplayMode)
        End Sub

        Public Sub RefreshReport()
            Dim report As New RdlReport(LocalReport)
            _title.Text = report.Title
            _text.ForeColor = If(report.Errors.Count > 0, Color.Red, SystemColors.WindowText)
            _text.Text = String.Join(Environment.NewLine, If(report.Errors.Count > 0, report.Errors, report.Lines))
            _rows.Columns.Clear()
            For Each heading In report.Columns
                _rows.Columns.Add("", heading)
            Next
            For Each cells In report.Rows
                _rows.Rows.Add(cells)
            Next
        End Sub
    End Class

End Namespace
