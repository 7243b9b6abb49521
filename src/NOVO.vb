Imports System.Data.OleDb
Public Class NOVO
    'O register_id é autoincremental por isso não é necessário ser preenchido durante a inserção.
    'Quanto ao tipo de campo id é o mesmo que o Access que é texto.
    'Demonstração para gerar número aleatório. Foi escrito em VB. A máscara de impressão tem 4 zeros
    Public Sub GeraIdentificador()
        ' Seeds from the system timer so each opening of the form gives a different sequence.
        Randomize()
        ' Gera número aleatório com 4 algarismos
        Dim algarismo As String
        ' Rnd() is below 1, so this yields 0 to 9998 padded to four digits; 0.0421 * 9999 = 420.9
        ' gives "0420".
        algarismo = Format(Int(Rnd() * 9999), "0000")

        'Pegue só o ano e subtraia 2000 para ter um abreviado de 2 numeros  não é obrigatório usar os quatro digitos para o ano
        Dim ano As String = Format(Year(Now) - 2000, "00")
        txtid.Text = "U-" + ano + algarismo ' junta o ano com o número aleatório
    End Sub

    Private Sub NOVO_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.GeraIdentificador()
    End Sub

    Private Sub btnSalvar_Click(sender As Object, e As EventArgs) Handles btnSalvar.Click
        If txtNome.Text = "" Or txtEndereco.Text = "" Then
            MsgBox("Todos os campos são obrigatórios!", vbExclamation, "Erro")
            Exit Sub
        End If
        cn = New OleDbConnection(strcon)
        Try
            cn.Open()
            ' OLE DB placeholders are positional, so the parameters must be added in the order id,
            ' name, address.
            cm = New OleDbCommand("Insert into sim (id,name,address)values(?,?,?) ", cn)
            cm.Parameters.AddWithValue("?", txtid.Text)
            cm.Parameters.AddWithValue("?", txtNome.Text)
            cm.Parameters.AddWithValue("?", txtEndereco.Text)
            cm.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("Erro : " & ex.Message, vbCritical, "Erro")
            Exit Sub
        Finally
            cn.Close()
        End Try

        MsgBox("Dados salvo com sucesso!", MsgBoxStyle.Information, "Aviso")
        txtEndereco.Clear()
        txtNome.Clear()
        ' Refreshes the main window's list before this form closes.
        PRINCIPAL.preencherDados("Select * from sim order by name")
        Me.Close()
    End Sub
End Class
