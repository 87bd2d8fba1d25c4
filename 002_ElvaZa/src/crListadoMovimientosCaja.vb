Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper over the embedded crListadoMovimientosCaja.rpt, opened by Comun.AbrirInformeListadoMovimientosCajaTPV.
''' The .rpt layout is not in the checkout, so the accessors below reach the sections, subreports
''' and parameters that its callers use by name rather than by position.
''' </summary>
Public Class crListadoMovimientosCaja
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "crListadoMovimientosCaja.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_Desde() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("Desde")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_Hasta() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("Hasta")
        End Get
    End Property
End Class
