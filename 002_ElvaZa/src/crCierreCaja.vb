Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper over the embedded crCierreCaja.rpt, opened by Comun.AbrirInformeCierreCaja.
''' The .rpt layout is not in the checkout, so the accessors below reach the sections, subreports
''' and parameters that its callers use by name rather than by position.
''' </summary>
Public Class crCierreCaja
    Inherits ReportClass

    ''' <summary>
    ''' Only chains to the ReportClass constructor; no data source or parameter value is assigned
    ''' here.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The getter always returns this fixed name and the setter ignores assignments, so this
    ''' wrapper is bound to crCierreCaja.rpt alone.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "crCierreCaja.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' This class exposes no section or subreport, only 17 parameter accessors in alphabetical
    ''' order; each reads ParameterFields by name on every call, so their order is irrelevant and
    ''' the string is the only link to the layout.
    ''' </summary>
    <Browsable(False)> _
    Public ReadOnly Property Parameter_Cabecera() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("Cabecera")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_Cheque() As IParameterField
        Get
            ' Cheque, Efectivo and Tarjeta are separate parameters, each fetched by its own name;
            ' a further parameter in the layout needs its own accessor written in the same
            ' pattern.
            Return Me.DataDefinition.ParameterFields("Cheque")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_Efectivo() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("Efectivo")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_EfectivoCaja() As IParameterField
        Get
            ' EfectivoCaja, EntradaEfectivo and RetiradaEfectivo differ from Efectivo only by
            ' prefix or suffix, so these lookup strings must be kept exact.
            Return Me.DataDefinition.ParameterFields("EfectivoCaja")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_EntradaEfectivo() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("EntradaEfectivo")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_FechaCierre() As IParameterField
        Get
            ' FechaCierre comes back as a plain IParameterField; nothing in this class sets or
            ' checks its value.
            Return Me.DataDefinition.ParameterFields("FechaCierre")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_ImporteEnvases() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("ImporteEnvases")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_ImporteTickets() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("ImporteTickets")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_NombreTienda() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("NombreTienda")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_NumLineas() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("NumLineas")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_NumTickets() As IParameterField
        Get
            ' NumLineas and NumTickets share the Num prefix but are distinct names; each accessor
            ' returns only the field with its exact name.
            Return Me.DataDefinition.ParameterFields("NumTickets")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_Pie() As IParameterField
        Get
            ' Pie pairs with Cabecera by name only; they are separate parameters, each reached
            ' through its own accessor.
            Return Me.DataDefinition.ParameterFields("Pie")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_RetiradaEfectivo() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("RetiradaEfectivo")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_Tarjeta() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("Tarjeta")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_ValesPropios() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields("ValesPropios")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_ValesProveedor() As IParameterField
        Get
            ' ValesPropios and ValesProveedor share the Vales prefix; swapping the two strings
            ' would send each value to the other field.
            Return Me.DataDefinition.ParameterFields("ValesProveedor")
        End Get
    End Property

    <Browsable(False)> _
    Public ReadOnly Property Parameter_Vendedor() As IParameterField
        Get
            ' Vendedor closes the list; like every accessor here it has no setter, so any value
            ' goes through the returned field.
            Return Me.DataDefinition.ParameterFields("Vendedor")
        End Get
    End Property
End Class
