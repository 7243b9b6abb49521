' Drives the forms as the program joins them (their default instances and real buttons) over a
' copy of the shipped database.
Public Class JobsTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own randomly named temp copy, so no test writes to the shipped database
    ''' or to another test's copy.
    ''' </summary>
    Private ReadOnly database As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    ''' <summary>
    ''' Replies the answerer hands to modal boxes, in order; once the queue is empty it answers OK.
    ''' </summary>
    Private ReadOnly replies As New Queue(Of DialogResult)
    ''' <summary>
    ''' Text of each box the answerer closed, in the order they appeared, so tests can compare the
    ''' exact sequence.
    ''' </summary>
    Private ReadOnly messages As New List(Of String)
    ''' <summary>
    ''' A Windows Forms timer keeps ticking while a modal box runs its message loop, so it can close
    ''' the box and let the button click that raised it return.
    ''' </summary>
    Private WithEvents answerer As New Timer() With {.Interval = 20}

    Public Sub New()
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "CRUDVBNET.db"), database)
        ' Repointing the shared connection string sends every form's queries to this copy;
        ' OleDbConnection reads only the Data Source part.
        strcon = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & database
        ' The doubled quote is SQL escaping, so the stored address is D'Avila. By id the rows run
        ' Mariana, Carlos, Bruno; by name they run Bruno, Carlos, Mariana.
        Query("Insert into sim (id,name,address) values ('U-0260001','Mariana','Rua A'), ('U-0260002','Carlos','Av. B'), ('U-0260003','Bruno','Travessa D''Avila')")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        answerer.Dispose()
        ' Clearing the default instances makes the next test build fresh forms rather than reuse
        ' closed or edited ones.
        Forms.NOVO = Nothing
        Forms.PROCURAR = Nothing
        Forms.PRINCIPAL = Nothing
        ' The file is deleted only after the forms are released.
        IO.File.Delete(database)
    End Sub

    ' Runs SQL on the database apart from the program; returns one line a record, "id|name|address".
    Private Function Query(ByVal sql As String) As List(Of String)
        Dim rows As New List(Of String)
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & database)
            connection.Open()
            ' An Insert returns no rows, so the reader ends at once and Query gives an empty list,
            ' but the statement still runs.
            Using command As New Mono.Data.Sqlite.SqliteCommand(sql, connection), reader = command.ExecuteReader()
                While reader.Read()
                    rows.Add(reader("id") & "|" & reader("name") & "|" & reader("address"))
                End While
            End Using
        End Using
        Return rows
    End Function

    Private Function Records() As List(Of String)
        ' Ordering by id keeps the lists stable, so tests can compare them whole.
        Return Query("Select * from sim order by id")
    End Function

    ' Opens the main window as the program does; message boxes from here on get the queued replies.
    Private Function Start() As CRUD_VBNET.PRINCIPAL
        ' The timer starts before Show, so a box raised while the window loads is answered too.
        answerer.Start()
        Forms.PRINCIPAL.Show()
        Return Forms.PRINCIPAL
    End Function

    ' Answers each modal box as a user would, in order, and keeps what it said.
    Private Sub answerer_Tick(sender As Object, e As EventArgs) Handles answerer.Tick
        ' Only the first modal form is handled on each tick; a second box waits for the next tick.
        For Each box As Form In Windows.Forms.Application.OpenForms
            If box.Modal Then
                ' The box's type must have a non-public instance field of this name, or GetValue
                ' is called on Nothing.
                messages.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                ' Setting DialogResult on a modal form closes it and returns that value to the
                ' code that showed it.
                box.DialogResult = If(replies.Count > 0, replies.Dequeue(), DialogResult.OK)
                Exit For
            End If
        Next
    End Sub

    Private Function Fields(ByVal main As CRUD_VBNET.PRINCIPAL) As String
        ' The count item's text is appended, e.g. "U-0260003|Bruno|Travessa D'Avila de 3" for the
        ' first of three records.
        Return main.txtid.Text & "|" & main.txtnome.Text & "|" & main.txtendereco.Text & " " & main.BindingNavigatorCountItem.Text
    End Function

    <Fact>
    Public Sub GeraIdentificadorGivesUYearAndFourDigits()
        ' No main window is opened; only the pattern is checked: U-, the two-digit current year,
        ' then four digits.
        Forms.NOVO.GeraIdentificador()
        Assert.Matches("^U-" & Now.ToString("yy") & "[0-9]{4}$", Forms.NOVO.txtid.Text)
    End Sub

    <Fact>
    Public Sub BrowseLoadsAllByNameReadOnlyAndNavigates()
        Dim main = Start()
        ' The main window lists records by name, so Bruno comes first and Mariana last; Previous
        ' from last gives Carlos, and First then Next gives Carlos too.
        Assert.Equal("U-0260003|Bruno|Travessa D'Avila de 3", Fields(main))
        Assert.True(main.txtnome.ReadOnly And main.txtendereco.ReadOnly)
        main.BindingNavigatorMoveLastItem.PerformClick()
        Assert.Equal("U-0260001|Mariana|Rua A de 3", Fields(main))
        main.BindingNavigatorMovePreviousItem.PerformClick()
        Assert.Equal("Carlos", main.txtnome.Text)
        main.BindingNavigatorMoveFirstItem.PerformClick()
        main.BindingNavigatorMoveNextItem.PerformClick()
        Assert.Equal("Carlos", main.txtnome.Text)
        Assert.Empty(messages)
    End Sub

    <Fact>
    Public Sub NovoSavesRefreshesAndCloses()
        Dim main = Start()
        main.btnNovo.PerformClick()
        Dim novo = Forms.NOVO
        Dim id = novo.txtid.Text
        novo.txtNome.Text = "Ana"
        novo.txtEndereco.Text = "Rua Nova"
        ' A database that can't be opened: the error is shown and the form stays open to try again.
        Dim available = strcon
        ' Appending a separator and a name turns the Data Source into a path inside a file, which
        ' cannot exist, so opening the database fails.
        strcon &= IO.Path.DirectorySeparatorChar & "missing"
        novo.btnSalvar.PerformClick()
        Assert.False(novo.IsDisposed)
        strcon = available
        novo.btnSalvar.PerformClick()
        Assert.StartsWith("Erro : ", messages(0))
        Assert.Equal("Dados salvo com sucesso!", messages(1))
        Assert.Equal(2, messages.Count)
        Assert.Contains(id & "|Ana|Rua Nova", Records())
        ' Ana sorts before Bruno, so the refreshed main window shows the new record first, and the
        ' count rises to 4.
        Assert.Equal(id & "|Ana|Rua Nova de 4", Fields(main))
        Assert.True(novo.IsDisposed)
    End Sub

    <Fact>
    Public Sub NovoWithAnEmptyFieldSavesNothing()
        Start().btnNovo.PerformClick()
        Forms.NOVO.txtNome.Text = "Ana"
        Forms.NOVO.btnSalvar.PerformClick()
        Forms.NOVO.txtNome.Text = ""
        Forms.NOVO.txtEndereco.Text = "Rua Nova"
        ' Each field left empty in turn brings the same warning.
        Forms.NOVO.btnSalvar.PerformClick()
        Assert.Equal({"Todos os campos são obrigatórios!", "Todos os campos são obrigatórios!"}, messages)
        ' Only the three seeded records remain.
        Assert.Equal(3, Records().Count)
    End Sub

    <Fact>
    Public Sub EditarUnlocksThenAtualizarSavesOnYesAloneAndLocks()
        Dim main = Start()
        Dim before = Records()
        main.btnEditar.PerformClick()
        main.txtnome.Text = "Bruna"
        ' Answering No to the confirmation drops the edit and still locks the boxes.
        replies.Enqueue(DialogResult.No)
        main.btnEditar.PerformClick()
        Assert.Equal(before, Records())
        Assert.Equal("EDITAR", main.btnEditar.Text)
        Assert.True(main.txtnome.ReadOnly And main.txtendereco.ReadOnly)
        main.btnEditar.PerformClick()
        Assert.Equal("ATUALIZAR", main.btnEditar.Text)
        Assert.False(main.txtnome.ReadOnly Or main.txtendereco.ReadOnly)
        main.txtendereco.Text = "Rua C"
        replies.Enqueue(DialogResult.Yes)
        main.btnEditar.PerformClick()
        Assert.Equal({"Deseja Salvar as informações ?", "Deseja Salvar as informações ?"}, messages)
        Assert.Contains("U-0260003|Bruna|Rua C", Records())
        ' Bruna sorts before Carlos, so the edited record stays first of three.
        Assert.Equal("U-0260003|Bruna|Rua C de 3", Fields(main))
        Assert.Equal("EDITAR", main.btnEditar.Text)
        Assert.True(main.txtnome.ReadOnly And main.txtendereco.ReadOnly)
    End Sub

    <Fact>
    Public Sub DeletarYesDeletesTheShownRecordAndNoKeepsIt()
        Dim main = Start()
        ' The shown record is Bruno, the first by name; No keeps it, and Yes deletes it and then
        ' shows Carlos, now first of two.
        replies.Enqueue(DialogResult.No)
        main.btnDeletar.PerformClick()
        Assert.Equal(3, Records().Count)
        replies.Enqueue(DialogResult.Yes)
        main.btnDeletar.PerformClick()
        Assert.Equal({"Deseja realmente excluir esta informação ?", "Deseja realmente excluir esta informação ?", "Deletado com sucesso !"}, messages)
        Assert.Equal({"U-0260001|Mariana|Rua A", "U-0260002|Carlos|Av. B"}, Records())
        Assert.Equal("U-0260002|Carlos|Av. B de 2", Fields(main))
    End Sub

    ' Picks a field and types a criterion in PROCURAR, opened from the main window, and searches.
    Private Function Search(ByVal main As CRUD_VBNET.PRINCIPAL, ByVal field As String, ByVal criterion As String) As CRUD_VBNET.PROCURAR
        main.btnProcurar.PerformClick()
        Dim procurar = Forms.PROCURAR
        procurar.cboProcurar.Text = field
        procurar.txtCriterio.Text = criterion
        procurar.btnProcurar.PerformClick()
        Return procurar
    End Function

    <Fact>
    Public Sub ProcurarShowsTheMatchesAndCloses()
        Dim main = Start()
        ' Only Mariana contains "ana", so the count is 1, and PROCURAR closes after a successful
        ' search.
        Assert.True(Search(main, "Nome", "ana").IsDisposed)
        Assert.Equal("U-0260001|Mariana|Rua A de 1", Fields(main))
        ' The search is expected to ignore case and to keep the quote intact, so "d'av" finds
        ' "D'Avila".
        Search(main, "Endereco", "d'av")
        Assert.Equal("U-0260003|Bruno|Travessa D'Avila de 1", Fields(main))
        Assert.Empty(messages)
    End Sub

    <Fact>
    Public Sub ProcurarAsksForBothFieldsAndFecharCloses()
        Dim main = Start()
        ' A missing field or criterion only warns; the main window keeps all three records.
        Search(main, "", "ana")
        Dim procurar = Search(main, "Nome", "")
        Assert.Equal({"Informe os campos!", "Informe os campos!"}, messages)
        Assert.Equal("U-0260003|Bruno|Travessa D'Avila de 3", Fields(main))
        procurar.btnFechar.PerformClick()
        Assert.True(procurar.IsDisposed)
    End Sub

    <Fact>
    Public Sub RefrescaLocksAndShowsAllAfterASearch()
        Dim main = Start()
        Search(main, "Nome", "Carlos")
        ' Editar unlocks the boxes after the search narrows the list to Carlos; Refresca must
        ' restore all three and lock them again.
        main.btnEditar.PerformClick()
        main.btnRefresca.PerformClick()
        Assert.Equal("U-0260003|Bruno|Travessa D'Avila de 3", Fields(main))
        Assert.True(main.txtnome.ReadOnly And main.txtendereco.ReadOnly)
    End Sub

    <Fact>
    Public Sub PreencherDadosShowsTheErrorAndLeavesTheBoxesUnbound()
        Dim main = Start()
        ' The table does not exist, so loading fails and shows one error box.
        main.preencherDados("Select * from nowhere")
        Assert.Equal(1, messages.Count)
        Assert.StartsWith("Erro : ", messages(0))
        Assert.Contains("nowhere", messages(0))
        ' A sum of zero means no box kept a binding to the failed load.
        Assert.Equal(0, main.txtid.DataBindings.Count + main.txtnome.DataBindings.Count + main.txtendereco.DataBindings.Count)
    End Sub
End Class
