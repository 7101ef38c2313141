' Shows a local report of bill rows from the vbill view, filtered by an optional bill number,
' product type, customer and date range. Load connects, blanks both date pickers, fills both
' drop-downs and runs an unfiltered search. The Enter key and the search button rerun searchData.
' Each search builds a parameterised WHERE clause from whichever filters are set, fills the vbill
' table of a new lanvatia dataset and binds that table to the viewer. A date picker counts as
' unset while its format is Custom; closing its calendar sets it, and the Delete key blanks it
' again.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing

Public Class rpCost
    Dim cmd As New SqlCommand
    Dim Sql As String
    Dim tr As SqlTransaction
    Dim paramFilter As String
    ''' <summary>
    ''' Report file beside the program; RepGain sets its own.
    ''' </summary>
    Protected reportFile As String = "\reportCost.rdlc"

    ''' <summary>
    ''' Order matters here: the pickers are blanked and the drop-downs filled before the first
    ''' searchData, which reads both.
    ''' </summary>
    Private Sub rpCost_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call ConnectDatabase()
        resetForm()
        Call listDropDownSource("select prodt_id,prodt_name from producttype order by prodt_name", cbxprodt_id, "--ทั้งหมด--")
        Call listDropDownSource("select cus_id,cus_name from customer order by cus_name", cbxcus_id, "--ทั้งหมด--")
        Call searchData("")
    End Sub
    Private Sub searchData(ByVal keyword As String)
        ' This is cleared on every search, and only the two date filters add text to it, so the
        ' product, customer and keyword choices never appear in the report parameter.
        paramFilter = ""
        ' The where 1=1 lets each optional filter be appended with a leading and.
        Dim ssql = "SELECT * FROM vbill where 1=1 "
        Dim sqlParams As New List(Of SqlParameter)
        If Not String.IsNullOrEmpty(keyword) Then
            ' This is a substring match: keyword 12 matches a bill_id such as B0012X.
            ssql &= " and (bill_id like '%' + @keyword + '%' ) "
            sqlParams.Add(New SqlParameter("@keyword", keyword))
        End If

        If Not String.IsNullOrEmpty(cbxprodt_id.SelectedValue) Then
            ssql &= " and (convert(varchar,prodt_id) = @prodt_id ) "
            sqlParams.Add(New SqlParameter("@prodt_id", CStr(cbxprodt_id.SelectedValue)))
        End If
        ' A Custom format means the picker is blank. For example, if only the start date is
        ' chosen, the query gets the lower bound and no upper bound.
        If dtpstart.Format <> DateTimePickerFormat.Custom Then
            ssql &= " and (convert(date,bill_date) >= @date_start ) "
            sqlParams.Add(New SqlParameter("@date_start", dateInsql(dtpstart.Value)))
            paramFilter &= " ตั้งแต่วันที่ " & dtpstart.Value.Date
        End If
        If dtpend.Format <> DateTimePickerFormat.Custom Then
            ' convert(date,...) drops the time of day, so a bill at 15:00 on the end date still
            ' passes the <= test.
            ssql &= " and (convert(date,bill_date) <= @date_end ) "
            sqlParams.Add(New SqlParameter("@date_end", dateInsql(dtpend.Value)))
            paramFilter &= " ถึงวันที่ " & dtpend.Value.Date
        End If
        If Not String.IsNullOrEmpty(cbxcus_id.SelectedValue) Then
            ssql &= " and (cus_id = @cus_id ) "
            sqlParams.Add(New SqlParameter("@cus_id", CStr(cbxcus_id.SelectedValue)))
        End If

        Debug.Print(ssql)
        Dim da = New SqlDataAdapter(ssql, _conn)
        da.SelectCommand.Parameters.AddRange(sqlParams.ToArray())
        Dim ds = New lanvatia()
        da.Fill(ds.Tables("vbill"))

        ReportViewer1.ProcessingMode = ProcessingMode.Local
        ' The path is built from the current working directory, not the executable's folder.
        ReportViewer1.LocalReport.ReportPath = Environment.CurrentDirectory & reportFile
        ReportViewer1.LocalReport.DataSources.Clear()
        ' The name DataSet1 must match the dataset name that the rdlc file expects.
        ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds.Tables("vbill")))
        Dim parameters(1) As ReportParameter
        parameters(0) = New ReportParameter("paramFilter", paramFilter)
        ReportViewer1.LocalReport.SetParameters(New ReportParameter() {parameters(0)})
        Dim sm As New PageSettings()
        ' PageSettings margins are in hundredths of an inch, so 5 is 0.05 inch.
        sm.Margins.Top = 5
        sm.Margins.Bottom = 5
        sm.Margins.Left = 0
        sm.Margins.Right = 0
        ReportViewer1.SetPageSettings(sm)
        ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
        ReportViewer1.ZoomMode = ZoomMode.Percent
        ReportViewer1.ZoomPercent = 100
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub resetForm()
        For Each ctrl As Control In GroupBox1.Controls
            If TypeOf ctrl Is TextBox Then
                ctrl.Text = Nothing
            End If
        Next
        ' A single-space custom format shows an empty box, which searchData reads as no start
        ' date.
        dtpstart.Format = DateTimePickerFormat.Custom
        dtpstart.CustomFormat = " "

        dtpend.Format = DateTimePickerFormat.Custom
        dtpend.CustomFormat = " "
    End Sub

    Private Sub txtSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            Dim keyword As String = txtSearch.Text.Trim
            searchData(keyword)
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Dim keyword As String = txtSearch.Text.Trim
        searchData(keyword)
    End Sub

    ''' <summary>
    ''' Delete returns the picker to the blank state, so its date filter is dropped on the next
    ''' search.
    ''' </summary>
    Private Sub dtpstart_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpstart.KeyDown
        If (e.KeyCode = Keys.Delete) Then
            dtpstart.Format = DateTimePickerFormat.Custom
            dtpstart.CustomFormat = " "
        End If
    End Sub

    Private Sub dtpend_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpend.KeyDown
        If (e.KeyCode = Keys.Delete) Then
            dtpend.Format = DateTimePickerFormat.Custom
            dtpend.CustomFormat = " "
        End If
    End Sub

    ''' <summary>
    ''' Picking from the calendar switches to Long format, which turns this date filter on for the
    ''' next search.
    ''' </summary>
    Private Sub dtpstart_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpstart.CloseUp
        dtpstart.Format = DateTimePickerFormat.Long
    End Sub

    Private Sub dtpend_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpend.CloseUp
        dtpend.Format = DateTimePickerFormat.Long
    End Sub
End Class
