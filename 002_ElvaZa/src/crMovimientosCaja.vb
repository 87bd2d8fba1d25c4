Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper over the embedded crMovimientosCaja.rpt, opened by Comun.AbrirInformeMovimientoCaja.
''' The .rpt layout is not in the checkout, so the accessors below reach the sections, subreports
''' and parameters that its callers use by name rather than by position.
''' </summary>
Public Class crMovimientosCaja
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "crMovimientosCaja.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_Caja() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("Caja")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_Fecha() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("Fecha")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_Importe() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("Importe")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_NombreTienda() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("NombreTienda")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_Observaciones() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("Observaciones")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_Vendedor() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("Vendedor")
        End Get
    End Property
End Class
