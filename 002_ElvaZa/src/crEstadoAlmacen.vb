Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper over the embedded crEstadoAlmacen.rpt, opened by Comun.AbrirInformeEstadoAlmacen.
''' The .rpt layout is not in the checkout, so the accessors below reach the sections, subreports
''' and parameters that its callers use by name rather than by position.
''' </summary>
Public Class crEstadoAlmacen
    Inherits ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "crEstadoAlmacen.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_AFecha() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("AFecha")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_Fecha() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("Fecha")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_Ubicacion1() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("Ubicacion1")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_Ubicacion2() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("Ubicacion2")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_Ubicacion3() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("Ubicacion3")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_Ubicacion4() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("Ubicacion4")
        End Get
    End Property
End Class
