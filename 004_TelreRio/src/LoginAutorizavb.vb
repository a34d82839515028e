''' <summary>
''' Password dialog that authorizes restricted point-of-sale actions. It looks up the typed password
''' in TAB_USUARIOS, and if the shown password matches and the level is high enough, it carries out
''' the pending action on PDV, Registros, JValorEntrada or TabDescVenda. The pending action is read
''' from which of those forms' controls are disabled, so nothing runs unless one of them is
''' disabled. Enter in the password box runs the check, while Escape or Button2 closes the dialog.
''' </summary>
Public Class LoginAutorizavb
    Private Sub MaskedTextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles MaskedTextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try
                ' Most exceptions are handled inside Button1_Click itself; anything that still
                ' escapes shows the no-user warning and closes the dialog.
                Button1.PerformClick()
            Catch ex As Exception
                MessageBox.Show("Não existe usuário cadastrado com essa senha!", "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.Close()
            End Try
        End If
    End Sub

    Sub PermissaoNivel2e3()

        ' A disabled PDV.Button1 takes precedence: only the discount is recalculated, and none of
        ' the checks below run.
        If PDV.Button1.Enabled = False Then

            TabDescVenda.calcula()
        Else
            ' Each check is independent, so if several controls are disabled, each of their
            ' actions runs in this order.
            If PDV.AlterarVendaToolStripMenuItem.Enabled = False Then
                PDV.ExcluirVenda()
            End If

            If PDV.CancelarItemToolStripMenuItem.Enabled = False Then
                PDV.CancelarItem()
            End If

            If PDV.ButtonVarejAtac.Enabled = False Then
                PDV.AtacadoToolStripMenuItem.PerformClick()
            End If

            If PDV.BTNVendedor.Enabled = False Then


                InformaValorFechamento.ShowDialog()
                InformaValorFechamento.Close()
            End If


            If Registros.Button9.Enabled = False Then

                Registros.CancelarVenda()
            End If

        End If

    End Sub

    Sub PermissaoNivel1()

        If PDV.CancelarItemToolStripMenuItem.Enabled = False And NivelTextBox.Text > 1 Then
            PDV.CancelarItem()
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' Loads the rows whose password equals the typed text; the comparisons below read
            ' SenhaMaskedTextBox and NivelTextBox, not the query result directly.
            TAB_USUARIOSTableAdapter.FillSenha(_OBSATODataSet.TAB_USUARIOS, MaskedTextBox1.Text)

        Catch ex As Exception
            MessageBox.Show("Não foi possível consultar o usuário! " + ex.Message, "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.Close()
            Exit Sub
        End Try

        Try

            If JValorEntrada.Visible = True Then

                ' NivelTextBox.Text is converted to a number here, and non-numeric text throws
                ' into the last Catch. Entry-value authorization needs level 3 or more, so level 2
                ' gets the message below.
                If SenhaMaskedTextBox.Text = MaskedTextBox1.Text And NivelTextBox.Text > 2 Then

                    JValorEntrada.AutoriazPERMISSAO()


                Else

                    MessageBox.Show("Usuário sem Permissão para o fechamento da vendaNivel " + NivelTextBox.Text)

                End If

            Else

                'Autoriza fechamento
                If SenhaMaskedTextBox.Text = MaskedTextBox1.Text And NivelTextBox.Text >= 2 Then

                    PermissaoNivel2e3()

                Else

                    MessageBox.Show("Usuário sem PermissaoNivel " + NivelTextBox.Text)

                End If

                ' This check runs after the level 2 check, so a level 1 user first sees the
                ' no-permission message.
                If SenhaMaskedTextBox.Text = MaskedTextBox1.Text And NivelTextBox.Text = 1 Then

                    PermissaoNivel1()

                Else


                End If

            End If

            ' Mono: escondido, o diálogo não reabilita as janelas que desabilitou (só ao fechar).
            If Type.GetType("Mono.Runtime") IsNot Nothing Then Me.Close() Else Me.Hide()

        Catch ex As Exception
            MessageBox.Show("Tente pressionar Enter no campo senha! " + ex.Message, "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.Close()
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        If RecuperarVenda.Visible = True Then
            ' Cancelling while RecuperarVenda is open restores the previous sale before the dialog
            ' closes.
            PDV.RecuperarVendaAnterior()
        End If
        Me.Close()

    End Sub

    Private Sub MaskedTextBox1_MaskInputRejected(sender As Object, e As MaskInputRejectedEventArgs) Handles MaskedTextBox1.MaskInputRejected

    End Sub

    Private Sub MaskedTextBox1_KeyUp(sender As Object, e As KeyEventArgs) Handles MaskedTextBox1.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
            ' Focus returns to the product field with its text selected, so the next entry
            ' replaces it.
            PDV.ProdutoTextBox.Focus()
            PDV.ProdutoTextBox.SelectAll()
        End If
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub Panel1_KeyUp(sender As Object, e As KeyEventArgs) Handles Panel1.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
            PDV.ProdutoTextBox.Focus()
            PDV.ProdutoTextBox.SelectAll()
        End If
    End Sub

    Private Sub MaskedTextBox1_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox1.GotFocus
        ' Gold marks the password field while it has focus, and LostFocus restores white.
        MaskedTextBox1.BackColor = Color.Gold
    End Sub

    Private Sub MaskedTextBox1_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox1.LostFocus
        MaskedTextBox1.BackColor = Color.White
    End Sub
End Class
