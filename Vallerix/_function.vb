' Shared helpers for a WinForms program backed by SQL Server. Each data helper builds a new
' SqlConnection from the configured string, opens it, runs the caller's complete SQL text, and
' closes it in a Finally block. They return nothing, one string or a DataTable. The numbering
' helpers read a value, add one and may pad it after a prefix. The rest fill combo boxes, search
' grid cells, filter key presses, build date text and spell an amount using NumberToText's digit
' and place tables.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Imports System.Configuration
Imports System.Windows.Forms.MessageBox

Module _function

    Public _connStr As String = ConfigurationManager.ConnectionStrings("Vallerix.My.MySettings.vallerix_dbConnectionString").ConnectionString
    ''' <summary>
    ''' Reassigned by ConnectDatabase, excecuteNonquery, Get_Value and Get_Data; GenIDNumber,
    ''' GenIDDoc and listDropDownSource declare their own local _conn, so they leave this field
    ''' untouched.
    ''' </summary>
    Public _conn As New SqlConnection
    Public user_id, user_name As String
    Public user_type As String
    Public Sub ConnectDatabase()
        ' Unlike the query helpers, this leaves the new shared connection open for the caller.
        _conn = New SqlConnection(_connStr)
        If _conn.State = ConnectionState.Closed Then
            _conn.Open()
        End If
    End Sub

    'เพิ่มข้อมูล
    Public Sub excecuteNonquery(ByVal _sql As String)
        _conn = New SqlConnection(_connStr)
        If _conn.State = ConnectionState.Closed Then
            _conn.Open()
        End If
        Dim _sqlComm As New SqlCommand(_sql, _conn)
        Try
            ' The Finally block closes the connection even when the command throws; the exception
            ' still reaches the caller.
            _sqlComm.ExecuteNonQuery()
        Finally
            _conn.Close()
        End Try
    End Sub

    'ดึงค่าเดียว
    Public Function Get_Value(ByVal _sql As String) As String
        Dim dataTable As New DataTable
        _conn = New SqlConnection(_connStr)
        If _conn.State = ConnectionState.Closed Then
            _conn.Open()
        End If
        Dim dataAdapter As New SqlDataAdapter(_sql, _conn)
        Try
            ' Fill sees an already open connection and leaves it open, which is why the explicit
            ' Close in Finally is needed.
            dataAdapter.Fill(dataTable)
        Finally
            _conn.Close()
        End Try
        If dataTable.Rows.Count > 0 Then
            ' Only the first column of the first row is read; a database null becomes an empty
            ' string through DBNull.ToString.
            Dim result As String = dataTable.Rows(0)(0).ToString()
            dataTable.Dispose()
            Return result
        Else
            ' An empty result set gives "", the same as a null first cell, so callers cannot tell
            ' them apart.
            Return ""
        End If
    End Function

    'ดึงค่าชุดข้อมูล
    Public Function Get_Data(ByVal _sql As String) As DataTable
        _conn = New SqlConnection(_connStr)
        If _conn.State = ConnectionState.Closed Then
            _conn.Open()
        End If
        Dim dataAdapter As SqlDataAdapter
        Dim dataTable As New DataTable
        dataAdapter = New SqlDataAdapter(_sql, _conn)
        Try
            dataAdapter.Fill(dataTable)
        Finally
            _conn.Close()
        End Try
        Return dataTable
    End Function

    'ปิดฟอร์ม
    Public Sub closeAllForm()
        For Each f As Form In fmHome.MdiChildren
            f.Close()
        Next
    End Sub


    'สร้างเลขบิล
    Public Function GenIDNumber(ByVal _sql As String) As String
        Dim result As String = ""
        Dim dataTable As New DataTable
        Dim _conn As New SqlConnection
        _conn.ConnectionString = _connStr
        If _conn.State = ConnectionState.Closed Then
            _conn.Open()
        End If
        Dim dataAdapter As New SqlDataAdapter(_sql, _conn)
        Try
            dataAdapter.Fill(dataTable)
        Finally
            _conn.Close()
        End Try
        If dataTable.Rows.Count > 0 Then
            ' The first cell must parse as an Integer or Integer.Parse throws; the sum is stored
            ' back as text, so a query returning 41 yields "42".
            result = Integer.Parse(dataTable.Rows(0)(0).ToString()) + 1
        Else
            result = "1"
        End If
        dataTable.Dispose()
        Return result
    End Function

    'สร้างเลขที่เอกสาร
    Public Function GenIDDoc(ByVal _sql As String, ByVal code As String, ByVal len As Integer) As String
        Dim result As String = ""
        Dim dataTable As New DataTable
        Dim _conn As New SqlConnection
        _conn.ConnectionString = _connStr
        If _conn.State = ConnectionState.Closed Then
            _conn.Open()
        End If
        Dim dataAdapter As New SqlDataAdapter(_sql, _conn)
        Try
            dataAdapter.Fill(dataTable)
        Finally
            _conn.Close()
        End Try
        If dataTable.Rows.Count > 0 Then
            result = Integer.Parse(dataTable.Rows(0)(0).ToString()) + 1
        Else
            result = "1"
        End If

        ' Builds a string of len zeros, so Right always has at least len characters to take.
        Dim orderZeo As String = "0"
        For j As Integer = 1 To len - 1
            orderZeo = orderZeo + "0"
        Next
        dataTable.Dispose()
        ' With code "INV", len 5 and a query returning 41: result "42", zeros "00000",
        ' Right("0000042", 5) is "00042", giving "INV00042"; numbers longer than len lose their
        ' leading digits.
        Return code & Right(orderZeo & result, len)
    End Function

    '' ตรวจสอบข้อมูลในกริด
    Public Function checkDataInGrid(ByVal dgd As DataGridView, ByVal columnName As String, ByVal svalue As String) As Boolean
        For i = 0 To dgd.RowCount - 1
            ' Object.Equals matches only when the cell holds an equal String, so a numeric cell
            ' never matches its string form.
            If Object.Equals(dgd.Item(columnName, i).Value, svalue) Then
                Return True
            End If
        Next
        Return False
    End Function

    'Drop List
    Public Sub listDropDownSource(ByVal _sql As String, ByVal cbx As ComboBox, ByVal sAll As String)
        ' Clears the old binding before the new list is built and bound.
        cbx.DataSource = Nothing
        Dim comboSource As New List(Of ComboItem)
        Dim i As Integer
        If Not String.IsNullOrEmpty(sAll) Then
            ' The optional leading entry carries an empty Value so callers can treat it as no
            ' filter.
            comboSource.Add(New ComboItem() With {.Text = sAll, .Value = ""})
        End If

        Dim _conn As New SqlConnection
        _conn.ConnectionString = _connStr
        If _conn.State = ConnectionState.Closed Then
            _conn.Open()
        End If
        Dim dataTable As New DataTable
        Dim dataAdapter As New SqlDataAdapter(_sql, _conn)
        Try
            dataAdapter.Fill(dataTable)
        Finally
            _conn.Close()
        End Try

        If dataTable.Rows.Count > 0 Then
            For i = 0 To dataTable.Rows.Count - 1
                ' The query must return the value in column 0 and the display text in column 1.
                comboSource.Add(New ComboItem() With {.Text = dataTable.Rows(i).Item(1).ToString(), .Value = dataTable.Rows(i).Item(0).ToString()})
            Next
            dataTable.Dispose()
        End If

        With cbx
            ' DisplayMember and ValueMember name the ComboItem properties; they are set before
            ' DataSource so the binding uses them.
            .DisplayMember = "Text"
            .ValueMember = "Value"
            .DataSource = comboSource
        End With
    End Sub
    Friend Class ComboItem
        Public Property Text As String
        Public Property Value As String
    End Class

    'สร้างเลข ID
    Public Function GenID() As String
        Dim result As String
        Dim results(5) As String
        ' Builds a 12-digit yyMMddHHmmss string; "00" & n then Right(…, 2) zero-pads each
        ' single-digit part.
        results(0) = Right(Now.Year, 2)
        results(1) = Right("00" & Now.Month, 2)
        results(2) = Right("00" & Now.Day, 2)
        results(3) = Right("00" & Now.Hour, 2)
        results(4) = Right("00" & Now.Minute, 2)
        results(5) = Right("00" & Now.Second, 2)
        result = String.Concat(results)
        Return result
    End Function

    'ตรวจสอบตัวเลข
    Public Sub checkNumber(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim numset As String = "0123456789" & vbBack
        If (numset.IndexOf(e.KeyChar) = -1) Then
            ' Setting Handled suppresses the key, so only digits and backspace reach the text box.
            e.Handled = True
        End If
    End Sub
    Public Sub checkNumberFloat(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' The same filter as checkNumber, with the dot also allowed.
        Dim numset As String = "0123456789." & vbBack
        If numset.IndexOf(e.KeyChar) = -1 Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Parts are not zero-padded, so month 3 and day 7 give the year followed by "-3-7".
    ''' </summary>
    Public Function dateInsql(ByVal sdate As Date) As String
        Dim results(4) As String
        results(0) = sdate.Year
        results(1) = "-"
        results(2) = sdate.Month
        results(3) = "-"
        results(4) = sdate.Day
        Return String.Concat(results)
    End Function

    'บาท
    Public Function ThaiBaht(ByVal pAmount As Double) As String
        If pAmount = 0 Then Return "ศูนย์บาทถ้วน"
        ' "###0.00" always yields at least one integer digit and exactly two decimals; 1234.5
        ' becomes "1234.50".
        Dim sAmount As String = Format(pAmount, "###0.00")
        ' Takes the last two characters as sSatang ("50"); the next line drops the dot and
        ' decimals, leaving "1234".
        Dim sSatang As String = Mid$(sAmount, Len(sAmount) - 1, 2)

        sAmount = Mid$(sAmount, 1, Len(sAmount) - 3)

        ' For 0.25 the integer part is "0", which NumberToText turns into an empty string, so only
        ' the satang words and suffix follow the baht word.
        Dim sBaht As String = NumberToText(CDbl(sAmount))
        Dim sSatang2 As String
        If CDbl(sSatang) <> 0 Then
            sSatang2 = NumberToText(CDbl(sSatang))
        Else
            sSatang2 = ""
        End If

        If sSatang2.Trim = "" Then
            sBaht = sBaht & "บาทถ้วน"
        Else
            sBaht = sBaht & "บาท" & sSatang2 & "สตางค์"
        End If

        ThaiBaht = sBaht
    End Function
    Public Function NumberToText(ByVal pAmount As Double) As String
        Dim aNumText(10) As String
        Dim aPos(6) As String
        Dim sText As String
        Dim k As Integer
        Dim i, nLenNumber As Integer
        Dim sData, sTemp As String

        aNumText(0) = ""
        aNumText(1) = "หนึ่ง"
        aNumText(2) = "สอง"
        aNumText(3) = "สาม"
        aNumText(4) = "สี่"
        aNumText(5) = "ห้า"
        aNumText(6) = "หก"
        aNumText(7) = "เจ็ด"
        aNumText(8) = "แปด"
        aNumText(9) = "เก้า"
        aNumText(10) = "สิบ"

        aPos(0) = ""
        aPos(1) = "สิบ"
        aPos(2) = "ร้อย"
        aPos(3) = "พัน"
        aPos(4) = "หมื่น"
        aPos(5) = "แสน"
        aPos(6) = "ล้าน"

        sText = ""
        sTemp = pAmount.ToString

        nLenNumber = Len(sTemp)
        For i = 0 To nLenNumber - 1
            ' Maps the digit index i from the right to a place: i 0 gives k 0, i 1 to 6 give k =
            ' i, and after that k cycles 1 to 6 (i 7 gives 1, i 12 gives 6), so the place words
            ' repeat above each millions digit.
            k = i - 6 * ((i - 1) \ 6)
            ' Reads digits right to left; each word is prepended to sText, so the output comes out
            ' in normal order.
            sData = Mid$(pAmount.ToString, nLenNumber - i, 1)
            sTemp = ""

            Select Case k
                Case 0
                    ' A units 1 in a number of two or more digits gets its own word instead of
                    ' aNumText(1); for 21, i 0 takes this branch.
                    If sData = "1" And nLenNumber > 1 Then
                        sTemp = "เอ็ด"
                    ElseIf sData <> "0" Then
                        sTemp = aNumText(CInt(sData))
                    End If
                Case 1
                    If sData = "1" Then
                        sTemp = aPos(k)
                    ElseIf sData = "2" Then
                        sTemp = "ยี่" & aPos(k)
                    ElseIf sData <> "0" Then
                        sTemp = aNumText(CInt(sData)) & aPos(k)
                    End If
                Case 2, 3, 4, 5
                    If sData <> "0" Then
                        sTemp = aNumText(CInt(sData)) & aPos(k)
                    End If
                Case 6
                    ' The millions word is emitted even when this digit is 0, so higher digits are
                    ' still followed by it.
                    If sData = "0" Then
                        sTemp = "ล้าน"
                    ElseIf sData = "1" And (nLenNumber - 1) > i Then
                        sTemp = "เอ็ดล้าน"
                    Else
                        sTemp = aNumText(CInt(sData)) & aPos(k)
                    End If
            End Select

            sText = sTemp & sText
        Next

        Return sText
    End Function
End Module
