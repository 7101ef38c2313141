' Shows one bill as a local RDLC report. The constructor stores the bill id, and on Load the form
' connects and then builds the report. It fills the vbill table of a lanvatia dataset with the
' matching rows, binds that table as DataSet1, and passes sum_bill_price through ThaiBaht as
' paramThaibaht.
Imports System.Data.SqlClient
Public Class rpBill
    Private cmd As New SqlCommand
    Private Sql As String
    Private tr As SqlTransaction
    Private id As String

    ''' <summary>
    ''' The id is only stored here; searchData uses it later, when the form loads.
    ''' </summary>
    Sub New(ByVal bill_id As String)
        InitializeComponent()
        id = bill_id
    End Sub


    Private Sub rpBill_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConnectDatabase()
        searchData("")
    End Sub

    Private Sub searchData(ByVal keyword As String)
        ' Converting bill_id to nvarchar compares it as text against the string parameter.
        Dim sqlstr As String = "SELECT * FROM vbill where convert(nvarchar,bill_id)=@id"
        Dim da As New SqlDataAdapter(sqlstr, _conn)
        da.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
        Dim ds As New lanvatia

        da.Fill(ds.Tables("vbill"))

        ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local

        ' The .rdlc is looked up in the process's current directory, which need not be the
        ' executable's folder.
        ReportViewer1.LocalReport.ReportPath = System.Environment.CurrentDirectory + "\reportBill.rdlc"
        ' Clearing first leaves DataSet1 as the only data source.
        ReportViewer1.LocalReport.DataSources.Clear()
        ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", ds.Tables("vbill")))

        Dim rp(1) As Microsoft.Reporting.WinForms.ReportParameter
        rp(0) = New Microsoft.Reporting.WinForms.ReportParameter("paramThaibaht", ThaiBaht(Get_Value("select sum_bill_price from vbill where bill_id='" & Replace(id, "'", "''") & "'")))
        ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {rp(0)})

        Dim p As New Drawing.Printing.PageSettings()
        ' Margins are in hundredths of an inch, so 5 means 0.05 inch.
        p.Margins.Top = 5
        p.Margins.Bottom = 5
        p.Margins.Left = 0
        p.Margins.Right = 0
        ReportViewer1.SetPageSettings(p)

        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
        ReportViewer1.ZoomPercent = 100
        ' Rendering happens after the data, parameters and page settings are all set.
        ReportViewer1.RefreshReport()
    End Sub

End Class
