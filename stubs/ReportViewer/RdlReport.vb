' A plain stand-in for the Microsoft ReportViewer control (Microsoft.Reporting.WinForms), which no
' package serves for Mono: this part reads a local report's .rdlc file and works out what the
' viewer shows. It understands only the plain RDL that the program's reports use: free text boxes
' in the body (the first is the title), one table (Tablix) whose first row holds the column
' headings and whose second row is the detail row, literal text and the expressions
' =Fields!x.Value and =Parameters!x.Value, alone or joined by + or - (as in price less cost).
Imports System.Data
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Xml.Linq

Namespace Microsoft.Reporting.WinForms

    ''' <summary>
    ''' Reads the .rdlc named by ReportPath into plain text for the viewer: the title and other free
    ''' body text boxes, the first Tablix's first row as headings and its second row evaluated once
    ''' per DataTable row, or a list of setup errors instead. Unlike the real ReportViewer, further
    ''' Tablix rows, other tables and other kinds of report items are not shown.
    ''' </summary>
    Friend Class RdlReport
        Public Title As String = ""
        Public ReadOnly Lines As New List(Of String)
        Public ReadOnly Columns As New List(Of String)
        Public ReadOnly Rows As New List(Of String())
        Public ReadOnly Errors As New List(Of String)

        Private ReadOnly _parameters As Dictionary(Of String, String)
        Private ReadOnly _declared As List(Of String)
        Private ReadOnly _fields As New Dictionary(Of String, String) ' field name -> data column
        Private _row As DataRow

        Private Shared ReadOnly Token As New Regex(
            "\s*(?:(?<kind>Fields|Parameters)!(?<name>\w+)\.Value|(?<op>[-+]))")

        Public Sub New(report As LocalReport)
            _parameters = report.Parameters
            Dim path = report.ReportPath
            If String.IsNullOrEmpty(path) Then
                Errors.Add("The report definition for report '" & report.ReportEmbeddedResource & "' has not been specified.")
                Return
            End If
            If Not File.Exists(path) Then
                Errors.Add("An error occurred during local report processing. Could not find file '" & path & "'.")
                Return
            End If

            Dim root = XDocument.Load(path).Root
            Dim ns = root.Name.Namespace

            _declared = root.Descendants(ns + "ReportParameter").Select(Function(p) p.@Name).ToList()
            For Each name In _parameters.Keys
                If Not _declared.Contains(name) Then
                    Errors.Add("An attempt was made to set a report parameter '" & name & "' that is not defined in this report.")
                End If
            Next

            Dim dataSets = root.Descendants(ns + "DataSet").ToList()
            For Each source In report.DataSources
                If Not dataSets.Any(Function(d) d.@Name = source.Name) Then
                    Errors.Add("The data source '" & source.Name & "' is not a data set of this report.")
                End If
            Next

            Dim body = root.Element(ns + "Body").Element(ns + "ReportItems")
            Dim tablix = body.Element(ns + "Tablix")
            Dim table As DataTable = Nothing
            If tablix IsNot Nothing Then
                Dim dataSetName = tablix.Element(ns + "DataSetName").Value
                Dim source = report.DataSources.FirstOrDefault(Function(s) s.Name = dataSetName)
                If source Is Nothing Then
                    Errors.Add("A data source instance has not been supplied for the data source '" & dataSetName & "'.")
                Else
                    table = TryCast(source.Value, DataTable)
                End If
                For Each f In dataSets.First(Function(d) d.@Name = dataSetName).Descendants(ns + "Field")
                    _fields(f.@Name) = f.Element(ns + "DataField").Value
                Next
            End If
            If Errors.Count > 0 Then Return

            Dim texts = body.Elements(ns + "Textbox").Select(Function(t) TextOf(t, ns)).ToList()
            If texts.Count > 0 Then
                Title = texts(0)
                Lines.AddRange(texts.Skip(1))
            End If

            If tablix Is Nothing Then Return
            Dim tablixRows = tablix.Element(ns + "TablixBody").Element(ns + "TablixRows").Elements(ns + "TablixRow").ToList()
            For Each cell In tablixRows(0).Descendants(ns + "Textbox")
                Columns.Add(TextOf(cell, ns))
            Next
            Dim detailCells = tablixRows(1).Descendants(ns + "Textbox").ToList()
            If table Is Nothing Then Return
            For Each r As DataRow In table.Rows
                _row = r
                Rows.Add(detailCells.Select(Function(c) TextOf(c, ns)).ToArray())
            Next
        End Sub

        ' A text box shows its text runs one after another, each formatted by its own Format or,
        ' failing that, the text box's.
        Private Function TextOf(textbox As XElement, ns As XNamespace) As String
            Dim boxFormat = textbox.Element(ns + "Style")?.Element(ns + "Format")?.Value
            Dim text = ""
            For Each run In textbox.Descendants(ns + "TextRun")
                Dim format = If(run.Element(ns + "Style")?.Element(ns + "Format")?.Value, boxFormat)
                Try
                    text &= Show(Evaluate(run.Element(ns + "Value").Value), format)
                Catch ex As Exception
                    text &= "#Error" ' as the real control shows an expression that fails
                End Try
            Next
            Return text
        End Function

        Private Shared Function Show(value As Object, format As String) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            If Not String.IsNullOrEmpty(format) AndAlso TypeOf value Is IFormattable Then
                Return DirectCast(value, IFormattable).ToString(format, CultureInfo.CurrentCulture)
            End If
            Return value.ToString()
        End Function

        ''' <summary>
        ''' Only field and parameter references joined by + or - are understood; any other
        ''' expression, such as one using * or a function, throws and shows #Error where the real
        ''' control evaluates it as Visual Basic, and + here always adds numbers, so two non-numeric
        ''' text values give #Error rather than joined text.
        ''' </summary>
        Private Function Evaluate(expression As String) As Object
            If Not expression.StartsWith("=") Then Return expression
            Dim matches = Token.Matches(expression.Substring(1))
            If matches.Cast(Of Match).Sum(Function(m) m.Length) <> expression.Substring(1).TrimEnd().Length Then
                Throw New NotSupportedException(expression)
            End If
            Dim terms As New List(Of Object)
            Dim ops As New List(Of String)
            For Each m As Match In matches
                If m.Groups("op").Success Then
                    ops.Add(m.Groups("op").Value)
                ElseIf m.Groups("kind").Value = "Fields" Then
                    terms.Add(_row(_fields(m.Groups("name").Value)))
                Else
                    Dim name = m.Groups("name").Value
                    If Not _declared.Contains(name) Then Throw New KeyNotFoundException(name)
                    Dim value As String = Nothing
                    _parameters.TryGetValue(name, value)
                    terms.Add(value)
                End If
            Next
            If terms.Count = 1 Then Return terms(0)
            Dim result = Number(terms(0))
            For i = 0 To ops.Count - 1
                result = If(ops(i) = "+", result + Number(terms(i + 1)), result - Number(terms(i + 1)))
            Next
            Return result
        End Function

        Private Shared Function Number(value As Object) As Double
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return 0
            Return Convert.ToDouble(value, CultureInfo.InvariantCulture)
        End Function
    End Class

End Namespace
