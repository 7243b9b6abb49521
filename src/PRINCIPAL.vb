' Browses, edits and deletes rows of the OleDb table sim, showing one record at a time in three
' text boxes. preencherDados fills a fresh DataTable from a query, hands it to the binding source
' and navigator, and rebinds the boxes to the ID, name and address columns. Edit, delete and
' refresh all reload through it with the same name-ordered query. The connection, command, adapter
' and table are class-level state shared by the handlers.
Imports System.Data.OleDb

Public Class PRINCIPAL

  Sub preencherDados(ByVal mysql As String)
    ' Old bindings are removed first because a second Text binding on the same box raises an error
    ' on reload.
    txtid.DataBindings.Clear()
    txtnome.DataBindings.Clear()
    txtendereco.DataBindings.Clear()

    Try
      cn = New System.Data.OleDb.OleDbConnection(strcon)
      cn.Open()

      'query from the database
      adapt = New System.Data.OleDb.OleDbDataAdapter()
      tbl = New DataTable()
      cm = New OleDb.OleDbCommand(mysql)


      adapt.SelectCommand = cm
      adapt.SelectCommand.Connection = cn
      adapt.Fill(tbl)

      bsource.DataSource = tbl
      BNav.BindingSource = bsource

      ' Column names must match the query result; formatting is enabled so a numeric ID still
      ' displays as text.
      txtid.DataBindings.Add(New Binding("Text", bsource, "ID", True))
      txtnome.DataBindings.Add(New Binding("Text", bsource, "name", True))
      txtendereco.DataBindings.Add(New Binding("Text", bsource, "address", True))

    Catch ex As Exception
      MessageBox.Show("Erro : " & ex.Message)
    Finally
      cn.Close()
      cn.Dispose()
    End Try
  End Sub


  Private Sub PRINCIPAL_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    preencherDados("Select * from sim order by name")

    ' Name and address start locked; the edit button unlocks them.
    txtendereco.ReadOnly = True
    txtnome.ReadOnly = True

  End Sub

  Private Sub btnNovo_Click(sender As System.Object, e As System.EventArgs) Handles btnNovo.Click
    NOVO.Show()
  End Sub

  Private Sub btnEditar_Click(sender As System.Object, e As System.EventArgs) Handles btnEditar.Click

    ' The caption is the mode flag: EDITAR unlocks the fields, ATUALIZAR offers to save, and
    ' either answer then relocks them.
    If btnEditar.Text = "EDITAR" Then
      btnEditar.Text = "ATUALIZAR"
      txtendereco.ReadOnly = False
      txtnome.ReadOnly = False


    Else
      Dim res As System.Windows.Forms.DialogResult
      res = MessageBox.Show("Deseja Salvar as informações ?", "Aviso", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)

      If res = Windows.Forms.DialogResult.Yes Then
        cn = New OleDb.OleDbConnection(strcon)
        Try
          cn.Open()
          ' OleDb binds ? placeholders by position, so parameters must be added in name, address,
          ' id order.
          cm = New OleDb.OleDbCommand("Update sim set name = ?, address = ? where id = ? ", cn)
          cm.Parameters.AddWithValue("@name", txtnome.Text)
          cm.Parameters.AddWithValue("@address", txtendereco.Text)
          cm.Parameters.AddWithValue("@id", txtid.Text)
          cm.ExecuteNonQuery()
        Catch ex As Exception
          MessageBox.Show("Erro : " & ex.Message)
        Finally
          cn.Close()
        End Try
        preencherDados("Select * from sim order by name")
      End If

      btnEditar.Text = "EDITAR"
      txtendereco.ReadOnly = True
      txtnome.ReadOnly = True
    End If

  End Sub

  Private Sub btnDeletar_Click(sender As System.Object, e As System.EventArgs) Handles btnDeletar.Click
    Dim res As System.Windows.Forms.DialogResult
    res = MessageBox.Show("Deseja realmente excluir esta informação ?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
    If res = Windows.Forms.DialogResult.Yes Then
      cn = New OleDb.OleDbConnection(strcon)
      Try
        cn.Open()
        cm = New OleDb.OleDbCommand("Delete from sim where id = ? ", cn)
        cm.Parameters.AddWithValue("@id", txtid.Text)
        cm.ExecuteNonQuery()
      Catch ex As Exception
        MessageBox.Show("Erro : " & ex.Message)
        ' Finally still closes the connection, but the success message and reload are skipped.
        Exit Sub
      Finally
        cn.Close()
      End Try
      MsgBox("Deletado com sucesso !", MsgBoxStyle.Information, "Message")
      preencherDados("Select * from sim order by name")
    End If
  End Sub

  Private Sub btnProcurar_Click(sender As System.Object, e As System.EventArgs) Handles btnProcurar.Click
    PROCURAR.Show()
  End Sub

  Private Sub btnRefresca_Click(sender As System.Object, e As System.EventArgs) Handles btnRefresca.Click
    ' Relocking here also leaves any edit in progress.
    txtendereco.ReadOnly = True
    txtnome.ReadOnly = True
    preencherDados("Select * from sim order by name")
  End Sub
End Class
