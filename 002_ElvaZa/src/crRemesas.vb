Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper over the embedded crRemesas.rpt, opened by Comun.AbrirInformeRemesa.
''' The .rpt layout is not in the checkout, so the accessors below reach the sections, subreports
''' and parameters that its callers use by name rather than by position.
''' </summary>
Public Class crRemesas
    Inherits ReportClass

    ''' <summary>
    ''' Only the base constructor runs; ResourceName decides the embedded report.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The setter ignores its value, pinning the report to crRemesas.rpt.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "crRemesas.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' SeccionMargen shares its name with the section exposed by crOrdenesCompra, crPedidos and
    ''' crPresupuestos.
    ''' </summary>
    <Browsable(False)> _
    Public ReadOnly Property SeccionMargen() As Section
        Get
            Return Me.ReportDefinition.Sections("SeccionMargen")
        End Get
    End Property

    ''' <summary>
    ''' Unlike crSubLogos.rpt below, this subreport key has no .rpt suffix; each key must equal the
    ''' name the subreport has inside the report.
    ''' </summary>
    <Browsable(False)> _
    Public ReadOnly Property Subreport_crSubEfectos() As ReportDocument
        Get
            Return Me.Subreports("crSubEfectos")
        End Get
    End Property

    ''' <summary>
    ''' With crSubEfectos, this report has two subreports, each a separate ReportDocument reached by
    ''' its own name.
    ''' </summary>
    <Browsable(False)> _
    Public ReadOnly Property Subreport_crSubLogos() As ReportDocument
        Get
            Return Me.Subreports("crSubLogos.rpt")
        End Get
    End Property

    ''' <summary>
    ''' The company set here drops NombreComercialEmpresa and NumDecimales but keeps
    ''' RazonSocialEmpresa, so this list differs from every other wrapper with company parameters.
    ''' </summary>
    <Browsable(False)> _
    Public ReadOnly Property Parameter_CodPostalEmpresa() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("CodPostalEmpresa")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_DireccionEmpresa() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("DireccionEmpresa")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_FaxEmpresa() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("FaxEmpresa")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_PoblacionEmpresa() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("PoblacionEmpresa")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_RazonSocialEmpresa() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("RazonSocialEmpresa")
        End Get
    End Property

    ''' <summary>
    ''' Telefono closes the list; all accessors are read-only, so values go on the returned field
    ''' rather than replacing it.
    ''' </summary>
    <Browsable(False)> _
    Public ReadOnly Property Parameter_TelefonoEmpresa() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("TelefonoEmpresa")
        End Get
    End Property
End Class
