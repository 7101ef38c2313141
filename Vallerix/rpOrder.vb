' Renders a printable report for one order. The constructor stores the order id, then Load opens
' the connection and searchData fills the lanvatia dataset's vorders_detail table, binds it to
' reportOrder.rdlc, sets paramThaibaht from the summed order_price, and applies margins, print
' layout and zoom before refreshing.
Imports System
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms

Public Class rpOrder
    Dim cmd As New SqlCommand
    Dim Sql As String
    Dim tr As SqlTransaction
    Dim id As String
    Public Sub New(ByVal order_id As String)
        InitializeComponent()
        id = order_id
    End Sub
    Private Sub rpOrder_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ConnectDatabase()
        searchData("")
    End Sub

    Private Sub searchData(ByVal keyword As String)
        ' Casting order_id to nvarchar lets the string parameter match, and a Nothing id is sent
        ' as an empty string.
        Dim Sql As String = "SELECT * FROM vorders_detail where convert(nvarchar,order_id)=@id"
        Dim SDA As New SqlDataAdapter(Sql, _conn)
        SDA.SelectCommand.Parameters.AddWithValue("@id", If(id, ""))
        Dim DtSet As New lanvatia
        SDA.Fill(DtSet.Tables("vorders_detail"))

        ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local
        ' The path is built from the current working directory, which may differ from the
        ' executable's folder.
        ReportViewer1.LocalReport.ReportPath = Environment.CurrentDirectory + "\reportOrder.rdlc"

        ReportViewer1.LocalReport.DataSources.Clear()
        ' DataSet1 must match the dataset name inside reportOrder.rdlc.
        Dim datasource As New ReportDataSource("DataSet1", DtSet.Tables("vorders_detail"))
        ReportViewer1.LocalReport.DataSources.Add(datasource)

        Dim paramThaibaht() As ReportParameter = New ReportParameter(1) {}
        ' Single quotes in id are doubled before concatenation.
        paramThaibaht(0) = New ReportParameter("paramThaibaht", ThaiBaht(CDbl(Get_Value("select sum(order_price) from vorders_detail where order_id='" & Replace(id, "'", "''") & "'"))))
        ReportViewer1.LocalReport.SetParameters(New ReportParameter() {paramThaibaht(0)})

        Dim pSettings As New System.Drawing.Printing.PageSettings()
        ' Margins are in hundredths of an inch, so 5 means 0.05 inch.
        pSettings.Margins.Top = 5
        pSettings.Margins.Bottom = 5
        pSettings.Margins.Left = 0
        pSettings.Margins.Right = 0
        ReportViewer1.SetPageSettings(pSettings)

        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.ZoomMode = ZoomMode.Percent
        ReportViewer1.ZoomPercent = 100 'เปอร์เซ็น 1-100  ตามความชอบ

        ReportViewer1.RefreshReport()



    End Sub

End Class
