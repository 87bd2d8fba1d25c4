Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper over the embedded crRentabilidadLote.rpt, opened by Comun.AbrirInformeRentabilidadLote.
''' The .rpt layout is not in the checkout, so the accessors below reach the sections, subreports
''' and parameters that its callers use by name rather than by position.
''' </summary>
Public Class crRentabilidadLote
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "crRentabilidadLote.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Subreport_crSubMontaje() As ReportDocument
        Get
            Return Me.Subreports("crSubMontaje")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Subreport_crSubVentas() As ReportDocument
        Get
            Return Me.Subreports("crSubVentas")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_ImporteEntrada() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("ImporteEntrada")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_ImporteVentas() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("ImporteVentas")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_Lote() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("Lote")
        End Get
    End Property
End Class
