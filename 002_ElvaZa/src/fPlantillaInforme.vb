' Shows a Crystal report in a viewer and can email it as a PDF attachment. The parameterless
' constructor is for viewing only. The three-argument constructor stores the recipient, file name
' and document number that the email button uses. On click, the report is exported to the install
' folder and the user is asked for a subject and body. It is then sent from the company address,
' and the temporary file is always deleted afterwards.
Imports System.IO
Imports BRANOTRA
Imports EnlaceDatos.EmpresaDS
Imports EnlaceDatos
Imports CrystalDecisions.Shared

Public Class fPlantillaInforme

#Region "No usado"

  ''' <summary>
  ''' The viewer fills the form and the email button is hidden, so the email fields below are never
  ''' needed.
  ''' </summary>
  Public Sub New()
    Me.InitializeComponent()
    Me.CrystalReportViewer1.Dock = DockStyle.Fill
    Me.btnEnviarEmail.Visible = False
  End Sub

#End Region

#Region "Envío por E-mail"

  ''' <summary>
  ''' Set only by the three-argument constructor and trimmed, so validation sees no surrounding
  ''' blanks.
  ''' </summary>
  Private _Email As String, _NombreFichero As String, _NumDocumento As String

  ''' <summary>
  ''' Unlike the other constructor, this leaves the viewer's docking and the button's visibility as
  ''' the designer set them.
  ''' </summary>
  Public Sub New(ByVal Email As String, ByVal NombreFichero As String, ByVal NumDocumento As String)
    Me.InitializeComponent()
    Me._Email = Trim(Email)
    Me._NombreFichero = Trim(NombreFichero)
    Me._NumDocumento = Trim(NumDocumento)
  End Sub

  Private Sub btnEnviarEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnviarEmail.Click
    Dim Fichero As String
    Try
      Dim Email As EMail
      Email = New EMail
      ' The recipient is checked first, then the company sender; each failure shows its own
      ' message and nothing is sent.
      If Email.EmailValido(Me._Email) Then
        If Email.EmailValido(EmpresaDS.DameEmail) Then
          Fichero = Comun.DameRutaInstalacion() & Me._NombreFichero
          ' Removing any leftover file means the later existence check proves that this export
          ' wrote it.
          If File.Exists(Fichero) Then
            File.Delete(Fichero)
          End If
          ' The caller must already have set ReportSource to a ReportDocument; otherwise the cast
          ' throws and the Catch reports it.
          CType(Me.CrystalReportViewer1.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument).ExportToDisk(ExportFormatType.PortableDocFormat, Fichero)
          If File.Exists(Fichero) Then
            Dim FormCorreo As fEnvioEmail
            FormCorreo = New fEnvioEmail(Me._NumDocumento)
            If FormCorreo.ShowDialog() = DialogResult.OK Then
              Dim Ficheros As Collections.ArrayList

              Ficheros = New Collections.ArrayList
              Ficheros.Add(Fichero)
              ' The company address is passed both as sender and as the fourth argument, and the
              ' recipient string goes through DameEmailPrincipal and DameEmailsCC.
              Email.Enviar(EmpresaDS.DameEmail, _
                           Comun.DameEmailPrincipal(Me._Email), _
                           Comun.DameEmailsCC(Me._Email), _
                           EmpresaDS.DameEmail, _
                           FormCorreo.Asunto, _
                           FormCorreo.Cuerpo, _
                           EnlaceDatos.Comun.DameServidorEmail, EnlaceDatos.Comun.DameUsuarioEmail, EnlaceDatos.Comun.DamePasswordEmail, _
                           Fichero, CInt(EnlaceDatos.Comun.DamePuerto()), EnlaceDatos.Comun.DameSSL())
              MsgBox("E-mail enviado correctamente", , Me.Text)
            Else
              MsgBox("Proceso interrumpido por el usuario." & vbNewLine & _
                     "No será posible enviar el E-mail.", , Me.Text)
            End If
          Else
            MsgBox("Se ha producido un error al exportar el informe a PDF." & vbNewLine & _
                   "No será posible enviar el E-mail.", , Me.Text)
          End If
        Else
          MsgBox("El E-mail de la Empresa no es válido." & vbNewLine & _
                 "No será posible enviar el E-mail.", , Me.Text)
        End If
      Else
        MsgBox("El E-mail del Sujeto no es válido." & vbNewLine & _
               "No será posible enviar el E-mail.", , Me.Text)
      End If
    Catch ex As Exception
      Comun.MsgBox(ex, Me.Text)
    Finally
      ' This runs on every path, including errors before Fichero is assigned, because File.Exists
      ' returns False for Nothing.
      If File.Exists(Fichero) Then
        File.Delete(Fichero)
      End If
    End Try
  End Sub

#End Region

End Class
