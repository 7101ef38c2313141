' Shows a sale report for bills in a local ReportViewer, filtered by a bill-number keyword,
' product type, customer and an optional date range. On load it connects, clears the form, fills
' both drop-downs and runs an unfiltered search. Enter in the search box or the search button
' calls searchData again with the trimmed keyword. Each date picker holds a state: a Custom format
' with a blank pattern means "no date". Closing its calendar sets the Long format, and that turns
' its filter on. Pressing Delete sets it back to blank.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Public Class repSale
    Dim cmd As New SqlCommand
    Dim Sql As String
    Dim tr As SqlTransaction
    Dim paramFilter As String
    Private Sub repSale_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ConnectDatabase()
        ' Blanks both date pickers before the first search, so the initial report has no date
        ' limits.
        resetForm()
        listDropDownSource("select prodt_id,prodt_name from producttype order by prodt_name", cbxprodt_id, "--ทั้งหมด--")
        listDropDownSource("select cus_id,cus_name from customer order by cus_name", cbxcus_id, "--ทั้งหมด--")
        searchData("")
    End Sub
    ''' <summary>
    ''' Rebuilds the query, the report data and the filter caption on each call. Every condition
    ''' comes from the current control state.
    ''' </summary>
    Private Sub searchData(ByVal keyword As String)
        Dim sqlSearch As String
        Dim sqlParams As New List(Of SqlParameter)
        paramFilter = ""
        ' Starting with 1=1 lets each optional clause begin with "and". For example, keyword "B01"
        ' plus a start date gives "where 1=1 and (bill_id like ...) and (convert(date,bill_date)
        ' >= @datestart)".
        sqlSearch = "SELECT * FROM vbill where 1=1 "
        If Not String.IsNullOrEmpty(keyword) Then
            ' Substring match. The keyword goes in as a parameter, never into the SQL text.
            sqlSearch = sqlSearch & " and (bill_id like '%' + @keyword + '%' ) "
            sqlParams.Add(New SqlParameter("@keyword", keyword))
        End If
        ' An empty selection adds no product-type condition.
        If Not String.IsNullOrEmpty(cbxprodt_id.SelectedValue) Then
            ' prodt_id is converted to varchar because the parameter is passed as a string.
            sqlSearch = sqlSearch & " and (convert(varchar,prodt_id) = @prodt_id ) "
            sqlParams.Add(New SqlParameter("@prodt_id", CStr(cbxprodt_id.SelectedValue)))
        End If
        ' A Long format, set by CloseUp, means the user picked a date. Custom means the picker is
        ' blank.
        If dtpstart.Format <> DateTimePickerFormat.Custom Then
            sqlSearch = sqlSearch & " and (convert(date,bill_date) >= @datestart ) "
            sqlParams.Add(New SqlParameter("@datestart", dateInsql(dtpstart.Value)))
            ' Builds the caption text shown in the report for the chosen date range.
            paramFilter = paramFilter & " ตั้งแต่วันที่ " & dtpstart.Value.Date()
        End If

        If dtpend.Format <> DateTimePickerFormat.Custom Then
            sqlSearch = sqlSearch & " and (convert(date,bill_date) <= @dateend ) "
            sqlParams.Add(New SqlParameter("@dateend", dateInsql(dtpend.Value)))
            paramFilter = paramFilter & " ถึงวันที่ " & dtpend.Value.Date()
        End If
        If Not String.IsNullOrEmpty(cbxcus_id.SelectedValue) Then
            sqlSearch = sqlSearch & " and (cus_id = @cus_id ) "
            sqlParams.Add(New SqlParameter("@cus_id", CStr(cbxcus_id.SelectedValue)))
        End If

      
        Debug.Print(sqlSearch)

        Dim da As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter(sqlSearch, _conn)
        da.SelectCommand.Parameters.AddRange(sqlParams.ToArray())
        Dim dt As New lanvatia
        ' Fills the dataset's vbill table, which the report binds to as DataSet1.
        da.Fill(dt.Tables("vbill"))

        ReportViewer1.ProcessingMode = ProcessingMode.Local
        ' The path depends on the process's current directory, so the .rdlc must be found there at
        ' run time.
        ReportViewer1.LocalReport.ReportPath = Environment.CurrentDirectory + "\reportSale.rdlc"
        ' Clearing first stops a repeated search from adding a second data source.
        ReportViewer1.LocalReport.DataSources.Clear()

        ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", dt.Tables("vbill")))

        Dim param(1) As ReportParameter
        param(0) = New ReportParameter("paramFilter", paramFilter)
        ' Only paramFilter is passed to the report.
        ReportViewer1.LocalReport.SetParameters(New ReportParameter() {param(0)})

        Dim columnPageSettings As New PageSettings()
        ' PageSettings margins are in hundredths of an inch, so 5 is 0.05 inch.
        columnPageSettings.Margins.Top = 5
        columnPageSettings.Margins.Bottom = 5
        columnPageSettings.Margins.Left = 0
        columnPageSettings.Margins.Right = 0
        Me.ReportViewer1.SetPageSettings(columnPageSettings)

        Me.ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
        Me.ReportViewer1.ZoomMode = ZoomMode.Percent
        Me.ReportViewer1.ZoomPercent = 100

        ReportViewer1.RefreshReport()
    End Sub

    Private Sub resetForm()
        For Each ctl As Control In GroupBox1.Controls
            ' Only TextBox controls inside GroupBox1 are cleared. Combo boxes keep their
            ' selection.
            If TypeOf ctl Is TextBox Then ctl.Text = Nothing
        Next
        dtpstart.Format = DateTimePickerFormat.Custom
        dtpstart.CustomFormat = " "
        dtpend.Format = DateTimePickerFormat.Custom
        dtpend.CustomFormat = " "
    End Sub
    Private Sub txtSearch_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSearch.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim keyword As String
            keyword = txtSearch.Text.Trim()
            searchData(keyword)
        End If
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Dim keyword As String
        keyword = txtSearch.Text.Trim()
        searchData(keyword)
    End Sub

    Private Sub dtpstart_KeyDown(sender As Object, e As KeyEventArgs) Handles dtpstart.KeyDown
        ' Delete returns the picker to the blank state, which removes its date condition on the
        ' next search.
        If e.KeyCode = Keys.Delete Then
            dtpstart.Format = DateTimePickerFormat.Custom
            dtpstart.CustomFormat = " "
        End If
    End Sub

    Private Sub dtpend_KeyDown(sender As Object, e As KeyEventArgs) Handles dtpend.KeyDown
        If e.KeyCode = Keys.Delete Then
            dtpend.Format = DateTimePickerFormat.Custom
            dtpend.CustomFormat = " "
        End If
    End Sub

    Private Sub dtpstart_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpstart.CloseUp
        dtpstart.Format = DateTimePickerFormat.Long
    End Sub

    Private Sub dtpend_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpend.CloseUp
        dtpend.Format = DateTimePickerFormat.Long
    End Sub

End Class
