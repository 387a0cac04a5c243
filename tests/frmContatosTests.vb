''' <summary>
''' Drives frmContatos and frmIncluirContato through their own controls, found by name, as a user
''' would. Each test writes the contacts file where the form reads it and removes it after.
''' </summary>
Public Class frmContatosTests
    Implements IDisposable

    ''' <summary>
    ''' The same path frmIncluirContato appends to, so contacts saved through the add form land in
    ''' the file these tests prepare and check.
    ''' </summary>
    Private ReadOnly strContatos As String = Application.StartupPath & "\contatos.txt"
    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own shown frmContatos, and
    ''' Dispose then closes it.
    ''' </summary>
    Private ReadOnly frm As New frmContatos

    Public Sub New()
        frm.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        frm.Close()
        ' File.Delete does not throw for a missing file, so this cleanup also holds for tests that
        ' never created one or already deleted it.
        File.Delete(strContatos)
        File.Delete(Application.StartupPath & "\temp.txt")
    End Sub

    Private Function Controle(ByVal form As Form, ByVal nome As String) As Control
        ' Find searches nested containers too, and Single throws when no control or several
        ' controls have the name, so a renamed control fails the test here.
        Return form.Controls.Find(nome, True).Single()
    End Function

    ''' <summary>Clicks the named button and returns the captions of the message boxes it showed, each closed.</summary>
    Private Function Clicar(ByVal form As Form, ByVal nome As String) As List(Of String)
        Dim titulos As New List(Of String)
        ' A Windows Forms timer ticks only while messages are pumped. PerformClick blocks inside
        ' any modal loop the click opens, so the ticks run there, record each modal form's caption
        ' and close it. A click that opens nothing returns before any tick, giving an empty list.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList()
                                   titulos.Add(f.Text)
                                   f.Close()
                               Next
                           End Sub
        t.Start()
        DirectCast(Controle(form, nome), Button).PerformClick()
        t.Stop()
        Return titulos
    End Function

    Private Function Grade() As List(Of String)
        ' Joins each row's cell values with commas, so a row compares directly with its
        ' "nome,email,telefone" line in the file.
        Return DirectCast(Controle(frm, "dgv1"), DataGridView).Rows.Cast(Of DataGridViewRow) _
            .Select(Function(r) String.Join(",", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))).ToList()
    End Function

    <Fact>
    Public Sub LetterListsItsContactsInFileOrder()
        File.WriteAllLines(strContatos, {"Ana,ana@x.com,111", "Bruno,bruno@x.com,222", "Alice,alice@x.com,333", "Augusto,aug@x.com,444"})
        Assert.Empty(Clicar(frm, "cbtnA"))
        ' Bruno is left out and the other three keep their file order.
        Assert.Equal({"Ana,ana@x.com,111", "Alice,alice@x.com,333", "Augusto,aug@x.com,444"}, Grade())
        Assert.Equal("A", Controle(frm, "lblLetter").Text)
    End Sub

    <Fact>
    Public Sub AllListsEveryLine()
        File.WriteAllLines(strContatos, {"Bruno,bruno@x.com,222", "ana,ana@x.com,111", "9Nove,nove@x.com,999"})
        ' Clicking B first changes the grid and the label, so the All assertions check a change
        ' rather than the state the form opened with.
        Clicar(frm, "cbtnB")
        Assert.Empty(Clicar(frm, "cbtnAll"))
        ' A lowercase name and one starting with a digit are listed too.
        Assert.Equal({"Bruno,bruno@x.com,222", "ana,ana@x.com,111", "9Nove,nove@x.com,999"}, Grade())
        Assert.Equal("ALL", Controle(frm, "lblLetter").Text)
    End Sub

    <Fact>
    Public Sub LetterWithoutContactShowsMessageAndEmptiesTheList()
        File.WriteAllLines(strContatos, {"Bruno,bruno@x.com,222"})
        Clicar(frm, "cbtnB")
        Assert.Equal({"Erro"}, Clicar(frm, "cbtnZ"))
        Assert.Empty(Grade())
    End Sub

    <Fact>
    Public Sub AllWithoutContactsFileEmptiesTheGrid()
        File.WriteAllLines(strContatos, {"Bruno,bruno@x.com,222"})
        Clicar(frm, "cbtnB")
        ' The file is removed after B filled the grid, so emptying the grid shows that All clears
        ' the old rows when there is no file.
        File.Delete(strContatos)
        Clicar(frm, "cbtnAll")
        Assert.Empty(Grade())
    End Sub

    <Fact>
    Public Sub AddedContactIsSavedAndListedUnderItsLetter()
        File.WriteAllLines(strContatos, {"Bruno,bruno@x.com,222"})
        Clicar(frm, "cbtnAddContact")
        Dim incluir As Form = Application.OpenForms.OfType(Of frmIncluirContato).Single()
        Controle(incluir, "txtNome").Text = "Carla"
        Controle(incluir, "txtEmail").Text = "carla@x.com"
        Controle(incluir, "txtTelefone").Text = "333"
        Clicar(incluir, "cbtnGravar")
        Assert.Empty(Application.OpenForms.OfType(Of frmIncluirContato))
        ' Gravar appends after the existing line instead of overwriting it.
        Assert.Equal({"Bruno,bruno@x.com,222", "Carla,carla@x.com,333"}, File.ReadAllLines(strContatos))
        Clicar(frm, "cbtnC")
        Assert.Equal({"Carla,carla@x.com,333"}, Grade())
    End Sub
End Class
