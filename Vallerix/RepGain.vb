''' <summary>
''' Profit report: the filters and flow of rpCost over reportGain.rdlc.
''' </summary>
Public Class RepGain
    Inherits rpCost

    Public Sub New()
        MyBase.New()
        reportFile = "\reportGain.rdlc"
        Me.Name = "RepGain"
        Me.Text = "รายงานกำไร"
    End Sub
End Class
