' A dialog that collects an optional bank and an optional date range. The bank comes from a
' maintenance window opened through a link, which stores its ID and shows its name. Each date is
' read from its editor's text only when that text parses as a date. The accept button closes the
' dialog with an OK result.
Imports EnlaceDatos

Public Class fSeleccionBancoFechas

    Public ReadOnly Property TieneDesde() As Boolean
        Get
            If IsDate(dtDesde.Text) Then
                Return True
            Else
                Return False
            End If

        End Get
    End Property
    Public ReadOnly Property TieneHasta() As Boolean
        Get
            If IsDate(dtHasta.Text) Then
                Return True
            Else
                Return False
            End If

        End Get
    End Property

    ''' <summary>
    ''' Unparseable text returns Nothing, which is Date.MinValue, so check TieneDesde first to tell
    ''' a missing bound from a real one.
    ''' </summary>
    Public ReadOnly Property Desde() As Date
        Get
            If IsDate(dtDesde.Text) Then
                Return CDate(dtDesde.Text)
            Else
                Return Nothing
            End If

        End Get
    End Property
    Public ReadOnly Property Hasta() As Date
        Get
            If IsDate(dtHasta.Text) Then
                Return CDate(dtHasta.Text)
            Else
                Return Nothing
            End If

        End Get
    End Property

    ''' <summary>
    ''' -1 means no bank has been chosen yet.
    ''' </summary>
    Private _IDBanco As Integer = -1
    Public ReadOnly Property IDBanco() As Integer
        Get
            Return _IDBanco
        End Get
    End Property


    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    Private Sub linkBanco_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkBanco.OpenLink
        Dim Lista As ArrayList
        Try
            Dim DS As New BancosDS
            DS.CargarMantenimiento()
            Lista = Comun.AbrirMantenimiento(DS, Me.Text, False, True)
            ' Only the first returned item is used. An empty list leaves the earlier choice
            ' unchanged.
            If Lista.Count > 0 Then
                _IDBanco = CInt(Lista(0))
                txtBanco.Text = BancosDS.DameNombre(_IDBanco)
            End If
        Catch ex As Exception
            ' Any failure loading or opening the window is shown in a message titled with the
            ' form's caption.
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()

        Catch ex As Exception
            Interaction.MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub
End Class
