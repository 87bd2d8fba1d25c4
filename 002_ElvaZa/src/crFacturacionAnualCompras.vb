Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper over the embedded crFacturacionAnualCompras.rpt, opened by Comun.AbrirInformeFacturacionAnualCompras.
''' The .rpt layout is not in the checkout, so the accessors below reach the sections, subreports
''' and parameters that its callers use by name rather than by position.
''' </summary>
Public Class crFacturacionAnualCompras
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "crFacturacionAnualCompras.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Subreport_crSubBases() As ReportDocument
        Get
            Return Me.Subreports("crSubBases")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Subreport_crSubBasesMes() As ReportDocument
        Get
            Return Me.Subreports("crSubBasesMes")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_MostrarBI() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("MostrarBI")
        End Get
    End Property
End Class
