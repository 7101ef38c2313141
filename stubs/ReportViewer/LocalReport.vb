' A plain stand-in for the Microsoft ReportViewer control (Microsoft.Reporting.WinForms), which no
' package serves for Mono: the local report that the viewer shows, with only the members the
' program calls.
Imports System.Collections.ObjectModel

Namespace Microsoft.Reporting.WinForms

    Public Enum ProcessingMode
        Local
    End Enum

    Public Class LocalReport
        Private _reportPath As String
        Private _reportEmbeddedResource As String

        ' As in the real control, the report definition comes from whichever of the two was set
        ' last, and a new definition starts with no parameter values.
        Public Property ReportPath As String
            Get
                Return _reportPath
            End Get
            Set(value As String)
                _reportPath = value
                _reportEmbeddedResource = Nothing
                Parameters.Clear()
            End Set
        End Property

        Public Property ReportEmbeddedResource As String
            Get
                Return _reportEmbeddedResource
            End Get
            Set(value As String)
                _reportEmbeddedResource = value
                _reportPath = Nothing
                Parameters.Clear()
            End Set
        End Property

        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)

        ' Checked against the report's declared parameters only when the report is shown.
        Friend ReadOnly Parameters As New Dictionary(Of String, String)

        Public Sub SetParameters(parameters As IEnumerable(Of ReportParameter))
            For Each p In parameters
                Me.Parameters(p.Name) = p.Value
            Next
        End Sub
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object

        Public Sub New()
        End Sub

        Public Sub New(name As String, value As Object)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class ReportParameter
        Public ReadOnly Property Name As String
        Friend ReadOnly Value As String

        Public Sub New(name As String, value As String)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

End Namespace
