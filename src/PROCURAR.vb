Public Class PROCURAR

    Private Sub btnProcurar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcurar.Click
        ' The combo is a DropDownList, so its Text stays empty until an item is picked.
        If cboProcurar.Text = "" Or txtCriterio.Text = "" Then  'VALIDAÇÃO DE ENTRADA DE DADOS 
            MsgBox("Informe os campos!", MsgBoxStyle.Exclamation, "Error")
        Else
            ' Must match the combo's item text exactly.
            If cboProcurar.Text = "Nome" Then                   'Esta opção verifica se o campo comboBox é chamado de Nome , se for ele faz uma consulta no banco de dados pelo nome
                ' Doubling single quotes keeps any quote in the criterion inside the literal; the
                ' % on both sides matches anywhere, e.g. "ana" finds "Mariana".
                sql = "Select * from sim where name like '%" & txtCriterio.Text.Replace("'", "''") & "%'"
            ElseIf cboProcurar.Text = "Endereco" Then           'Esta opção verifica se o campo comboBox é chamado de endereço , se for ele faz uma consulta no banco de dados pelo endereço
                sql = "Select * from sim where address like '%" & txtCriterio.Text.Replace("'", "''") & "%'"
            End If
            PRINCIPAL.preencherDados(sql)
            Me.Close()
        End If
    End Sub

    Private Sub btnFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub
End Class
