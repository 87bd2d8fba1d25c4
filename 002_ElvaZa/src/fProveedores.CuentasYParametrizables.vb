' Checks and completes the supplier's bank codes against the bank account number, and shows only
' the configurable supplier fields that are switched on. The IBAN and BIC button handlers follow
' the same path: read the current row of bsProveedores, clean the code and account text, compare
' the code with one derived from the account or generate it, and then commit the result with
' EndEdit. ConfiguraParametrizables loads a fresh ParametrizablesDS. It uses that data to set the
' visibility of the parameters tab and of its nine label and textbox pairs.
Imports EnlaceDatos
Partial Public Class fProveedores
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' If an IBAN is typed, it is accepted only when it equals the IBAN that DameIBAN derives from
    ''' the account. If the IBAN box is empty, an IBAN is generated only when the account passes
    ''' DigitoControl.
    ''' </summary>
    Private Sub btnIBAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIBAN.Click
        Dim strCta As String
        Dim strIBAN As String
        Dim strIBAN_Cta As String
        Dim strNuevoIBAN As String
        Try
            ' With no rows there is no Current item, so the handler does nothing.
            If Me.bsProveedores.Count > 0 Then
                Dim drProveedor As ProveedoresDS.ProveedoresRow = Me.bsProveedores.Current.Row

                ' Trim and EliminaCaracteresRaros are applied before comparing. The later
                ' comparison with the raw txtIBAN.Text shows whether the cleaning changed
                ' anything.
                strIBAN = EnlaceDatos.Comun.EliminaCaracteresRaros(Trim(txtIBAN.Text))
                strCta = EnlaceDatos.Comun.EliminaCaracteresRaros(Trim(txtCtaBancaria.Text))
                If strIBAN <> String.Empty Then
                    strIBAN_Cta = BRANOTRA.Comun.DameIBAN(strCta)
                    ' A mismatch is only reported, and the typed IBAN is left as it is. The user
                    ' must correct it or clear it to have one generated.
                    If strIBAN_Cta = strIBAN Then
                        ' The cleaned text matched the derived IBAN but differs from what was
                        ' typed. It is written back so the stored value is the cleaned form.
                        If strIBAN <> txtIBAN.Text Then
                            txtIBAN.Text = strIBAN
                            ' Commits the pending edit on the binding source so the corrected text
                            ' goes to the current row before the message is shown.
                            Me.bsProveedores.EndEdit()
                            MsgBox("Se ha corregido el código IBAN." & vbCrLf & "Código IBAN Correcto.", MsgBoxStyle.OkOnly, Me.Text)
                        Else
                            MsgBox("Código IBAN Correcto.", MsgBoxStyle.OkOnly, Me.Text)
                        End If
                    Else
                        MsgBox("Código IBAN Incorrecto.", MsgBoxStyle.OkOnly, Me.Text)
                    End If
                Else
                    ' Blocks IBAN generation from an account whose control digits fail. An IBAN is
                    ' never built from an invalid account.
                    If BRANOTRA.Comun.DigitoControl(strCta) Then
                        strNuevoIBAN = BRANOTRA.Comun.DameIBAN(strCta)
                        txtIBAN.Text = strNuevoIBAN
                        Me.bsProveedores.EndEdit()
                        MsgBox("Se ha corregido el código IBAN." & vbCrLf & "Código IBAN Correcto.", MsgBoxStyle.OkOnly, Me.Text)
                    Else
                        MsgBox("La cuenta bancaria introducida es erronea.", MsgBoxStyle.OkOnly, Me.Text)
                    End If
                End If
                drProveedor = Nothing
            End If
        Catch ex As Exception
            ' Any exception is shown as a message and not rethrown. Steps already done, such as a
            ' changed textbox, are kept.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the IBAN handler but uses EnlaceDatos.Comun.DameBIC. The generation branch has one
    ''' more check, because the lookup can return nothing.
    ''' </summary>
    Private Sub btnBIC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBIC.Click
        Dim strCta As String
        Dim strBIC As String
        Dim strBIC_CTA As String
        Dim strNuevoBIC As String
        Try
            If Me.bsProveedores.Count > 0 Then
                Dim drProveedor As ProveedoresDS.ProveedoresRow = Me.bsProveedores.Current.Row

                strBIC = EnlaceDatos.Comun.EliminaCaracteresRaros(Trim(txtBIC.Text))
                strCta = EnlaceDatos.Comun.EliminaCaracteresRaros(Trim(txtCtaBancaria.Text))
                If strBIC <> String.Empty Then
                    strBIC_CTA = EnlaceDatos.Comun.DameBIC(strCta)
                    ' An empty or unknown account gives a derived BIC that differs from any typed
                    ' BIC, so the typed BIC is reported as incorrect.
                    If strBIC_CTA = strBIC Then
                        If strBIC <> txtBIC.Text Then
                            txtBIC.Text = strBIC
                            Me.bsProveedores.EndEdit()
                            MsgBox("Se ha corregido el código BIC." & vbCrLf & "Código BIC Correcto.", MsgBoxStyle.OkOnly, Me.Text)
                        Else
                            MsgBox("Código BIC Correcto.", MsgBoxStyle.OkOnly, Me.Text)
                        End If
                    Else
                        MsgBox("Código BIC Incorrecto.", MsgBoxStyle.OkOnly, Me.Text)
                    End If
                Else
                    If BRANOTRA.Comun.DigitoControl(strCta) Then
                        strNuevoBIC = EnlaceDatos.Comun.DameBIC(strCta)
                        ' An empty result from DameBIC means no BIC was found for the account. The
                        ' field and row are left unchanged, and the user is told to ask the bank.
                        If strNuevoBIC <> String.Empty Then
                            txtBIC.Text = strNuevoBIC
                            Me.bsProveedores.EndEdit()
                            MsgBox("Se ha corregido el código BIC." & vbCrLf & "Código BIC Correcto.", MsgBoxStyle.OkOnly, Me.Text)
                        Else
                            MsgBox("No ha sido posible conseguir el código BIC." & vbCrLf & "Consulte con la entidad financiera", MsgBoxStyle.OkOnly, Me.Text)
                        End If
                    Else
                        MsgBox("La cuenta bancaria introducida es erronea.", MsgBoxStyle.OkOnly, Me.Text)
                    End If
                End If
                drProveedor = Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    Private Sub ConfiguraParametrizables()
        Try
            ' The dataset is created and loaded on every call, so the layout reflects the
            ' configuration at the moment of the call.
            Dim dsParam As New ParametrizablesDS
            dsParam.Cargar()

            ' When suppliers have no configurable parameters, the whole tab is hidden, and the
            ' visibility of the nine fields is not touched.
            If dsParam.TieneParametrizables(ParametrizablesDS.Tipo.Proveedor) Then
                tpParametrizables.PageVisible = True

                ' Slots 1 to 9 follow the same rule. An active slot shows its label and textbox
                ' and takes its caption from DameTexto. An inactive slot hides both and keeps its
                ' old caption. For example, if only slot 3 is active, only lblParam3 and txtParam3
                ' are shown.
                If dsParam.DameActivo(ParametrizablesDS.Tipo.Proveedor, 1) Then
                    lblParam1.Visible = True : txtParam1.Visible = True : lblParam1.Text = dsParam.DameTexto(ParametrizablesDS.Tipo.Proveedor, 1)
                Else
                    lblParam1.Visible = False : txtParam1.Visible = False
                End If
                If dsParam.DameActivo(ParametrizablesDS.Tipo.Proveedor, 2) Then
                    lblParam2.Visible = True : txtParam2.Visible = True : lblParam2.Text = dsParam.DameTexto(ParametrizablesDS.Tipo.Proveedor, 2)
                Else
                    lblParam2.Visible = False : txtParam2.Visible = False
                End If
                If dsParam.DameActivo(ParametrizablesDS.Tipo.Proveedor, 3) Then
                    lblParam3.Visible = True : txtParam3.Visible = True : lblParam3.Text = dsParam.DameTexto(ParametrizablesDS.Tipo.Proveedor, 3)
                Else
                    lblParam3.Visible = False : txtParam3.Visible = False
                End If
                If dsParam.DameActivo(ParametrizablesDS.Tipo.Proveedor, 4) Then
                    lblParam4.Visible = True : txtParam4.Visible = True : lblParam4.Text = dsParam.DameTexto(ParametrizablesDS.Tipo.Proveedor, 4)
                Else
                    lblParam4.Visible = False : txtParam4.Visible = False
                End If
                If dsParam.DameActivo(ParametrizablesDS.Tipo.Proveedor, 5) Then
                    lblParam5.Visible = True : txtParam5.Visible = True : lblParam5.Text = dsParam.DameTexto(ParametrizablesDS.Tipo.Proveedor, 5)
                Else
                    lblParam5.Visible = False : txtParam5.Visible = False
                End If
                If dsParam.DameActivo(ParametrizablesDS.Tipo.Proveedor, 6) Then
                    lblParam6.Visible = True : txtParam6.Visible = True : lblParam6.Text = dsParam.DameTexto(ParametrizablesDS.Tipo.Proveedor, 6)
                Else
                    lblParam6.Visible = False : txtParam6.Visible = False
                End If
                If dsParam.DameActivo(ParametrizablesDS.Tipo.Proveedor, 7) Then
                    lblParam7.Visible = True : txtParam7.Visible = True : lblParam7.Text = dsParam.DameTexto(ParametrizablesDS.Tipo.Proveedor, 7)
                Else
                    lblParam7.Visible = False : txtParam7.Visible = False
                End If
                If dsParam.DameActivo(ParametrizablesDS.Tipo.Proveedor, 8) Then
                    lblParam8.Visible = True : txtParam8.Visible = True : lblParam8.Text = dsParam.DameTexto(ParametrizablesDS.Tipo.Proveedor, 8)
                Else
                    lblParam8.Visible = False : txtParam8.Visible = False
                End If
                If dsParam.DameActivo(ParametrizablesDS.Tipo.Proveedor, 9) Then
                    lblParam9.Visible = True : txtParam9.Visible = True : lblParam9.Text = dsParam.DameTexto(ParametrizablesDS.Tipo.Proveedor, 9)
                Else
                    lblParam9.Visible = False : txtParam9.Visible = False
                End If

            Else
                tpParametrizables.PageVisible = False
            End If
        Catch ex As Exception
            ' Errors go to the Comun.MsgBox overload that takes an exception. Visibility already
            ' set before the failure stays as it is.
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

End Class
