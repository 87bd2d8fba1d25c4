''' <summary>
''' Selection dialog over a tickets dataset supplied by the caller, showing only tickets whose
''' EstadoTicketID is 2. The Aceptar button, a double-click on the grid view and the Enter key all
''' go through Aceptar, which stores the focused row's ticket ID, sets DialogResult to OK and
''' closes. Escape closes without that result, so the caller should read IDTicket only after OK.
''' </summary>
Public Class fActivarTicket
    Private _IDTicket As Integer

    Public Sub New(ByVal oTickets As EnlaceDatos.TicketsDS)
        InitializeComponent()

        TicketsDS1 = oTickets

        bsTickets.DataSource = TicketsDS1
        bsTickets.DataMember = "Tickets"

        dgTickets.DataSource = bsTickets

        ' Aceptar's count check sees only the rows that pass this filter, so an empty filtered
        ' list makes it do nothing.
        bsTickets.Filter = "EstadoTicketID=2"
    End Sub

    ''' <summary>
    ''' Holds 0, the Integer default, unless Aceptar picked a row.
    ''' </summary>
    Public ReadOnly Property IDTicket() As Integer
        Get
            Return _IDTicket
        End Get
    End Property

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            Aceptar()

        Catch ex As Exception
            MsgBox(ex, Me.Text)

        End Try
    End Sub

    Private Sub gvTickets_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gvTickets.DoubleClick
        Try
            Aceptar()

        Catch ex As Exception
            MsgBox(ex, Me.Text)

        End Try
    End Sub

    Private Sub Aceptar()
        Try
            If Not bsTickets.Count > 0 Then Exit Sub
            ' A negative handle means no data row is focused, so nothing is chosen and the dialog
            ' stays open.
            If Not gvTickets.FocusedRowHandle >= 0 Then Exit Sub
            _IDTicket = CInt(gvTickets.GetDataRow(gvTickets.FocusedRowHandle)(TicketsDS1.Tickets.IDTicketColumn.ColumnName))
            ' Set before Close so that ShowDialog returns OK to the caller.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()

        Catch ex As Exception
            MsgBox(ex, Me.Text)

        End Try
    End Sub

    Private Sub dgTickets_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgTickets.KeyPress
        Try
            Select Case e.KeyChar
                Case Convert.ToChar(Keys.Return)
                    Aceptar()
                Case Convert.ToChar(Keys.Escape)
                    Me.Close()
            End Select

        Catch ex As Exception
            MsgBox(ex, Me.Text)

        End Try
    End Sub

End Class
