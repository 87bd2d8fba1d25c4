' Designer-declared half of a DevExpress XtraForm that holds two sets of a check edit, a text edit
' and a label, plus one integer field.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fConfiguracion
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Windows Form Designer generated code "

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets code in the same assembly reach these controls and attach handlers
    ''' with Handles clauses.
    ''' </summary>
    Friend WithEvents chkMontaje2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtMontaje2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl153 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkMontaje1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtMontaje1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl154 As DevExpress.XtraEditors.LabelControl

#End Region

    ''' <summary>
    ''' Starts at zero for each form instance until some code assigns it.
    ''' </summary>
    Private IDClienteTPV As Integer

End Class
