Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Typed wrapper over the embedded crHojasCarga.rpt, opened by Comun.AbrirInformeHojaCarga.
''' The .rpt layout is not in the checkout; its callers name no section, subreport or parameter.
''' </summary>
Public Class crHojasCarga
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "crHojasCarga.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property
End Class
