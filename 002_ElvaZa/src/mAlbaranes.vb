' Declares a module with no members, while importing data access, printing, Crystal Reports and
' the application's own modules; the imports have no effect on any code here.
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.Drawing.Printing

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource

Imports ElvaZa.mFacturasVenta
Imports ElvaZa.ModConstantes
Imports ElvaZa.mDtoServidor
Imports ElvaZa.ModEstandares
Imports ElvaZa.ModImpresion
Imports ElvaZa.ModeloXML
Imports ElvaZa.LibImportaciones
Imports ElvaZa.mImportar
Imports ElvaZa.LibImportaciones.Importar
Imports ElvaZa.LibFacturasCompra


Module mAlbaranes

End Module
