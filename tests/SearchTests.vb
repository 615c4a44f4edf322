Imports Xunit

Public Class SearchTests

    ''' <summary>
    ''' Runs before each test, so every adapter the tests create reads this connection string to the
    ''' local database file.
    ''' </summary>
    Public Sub New()
        Ricerca.My.MySettings.Default("comuni_e_bancheConnectionString") = "Driver=SQLite3;Database=comuni e banche.db;NoCreat=1"
    End Sub

    ''' <summary>
    ''' Sorts the town names so the assertions don't depend on the order the rows come back in.
    ''' </summary>
    Private Shared Function Comuni(ByVal table As Ricerca.comuni_e_bancheDataSet.ComuniDataTable) As String()
        Return table.Select(Function(row) row.Comune).OrderBy(Function(name) name).ToArray()
    End Function

    <Fact>
    Public Sub Form2ListsAllNarrowsByPrefixAndCloses()
        Dim form As New Ricerca.Form2()
        form.Show()
        ' The form's load fills the table with all ten towns, the same count the append test
        ' builds on.
        Assert.Equal(10, form.Comuni_e_bancheDataSet.Comuni.Count)
        ' Changing the text should refill the table with only the towns that start with the
        ' prefix.
        form.TextBox1.Text = "Ro"
        Assert.Equal({"Roma", "Rovereto", "Rovigo"}, Comuni(form.Comuni_e_bancheDataSet.Comuni))
        ' An empty box brings back the full list of ten.
        form.TextBox1.Text = ""
        Assert.Equal(10, form.Comuni_e_bancheDataSet.Comuni.Count)
        form.Button1.PerformClick()
        ' Button1 closes the form, and a form shown with Show is disposed when it closes.
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub Form3MatchesWholeNameIgnoringCase()
        Dim form As New Ricerca.Form3()
        form.Show()
        form.TextBox1.Text = "roma"
        Assert.Equal({"Roma"}, Comuni(form.Comuni_e_bancheDataSet.Comuni))
        ' Unlike Form2, a partial name matches nothing here.
        form.TextBox1.Text = "rom"
        Assert.Empty(form.Comuni_e_bancheDataSet.Comuni)
        form.Close()
    End Sub

    <Fact>
    Public Sub FillAppendsWhenClearBeforeFillIsFalse()
        Dim table As New Ricerca.comuni_e_bancheDataSet.ComuniDataTable()
        Dim adapter As New Ricerca.comuni_e_bancheDataSetTableAdapters.ComuniTableAdapter()
        adapter.Fill(table)
        ' With clearing off, the query adds its single match to the ten rows already loaded: 10 +
        ' 1 = 11.
        adapter.ClearBeforeFill = False
        Assert.Equal(1, adapter.Ricerca_senza_like(table, "Tivoli"))
        Assert.Equal(11, table.Count)
    End Sub

    <Fact>
    Public Sub Form1ButtonsOpenTheSearches()
        Dim form As New Ricerca.Form1()
        form.Show()
        form.Button1.PerformClick()
        form.Button2.PerformClick()
        ' Form1 opens the default instances, so the test checks those and not new objects.
        Assert.True(Ricerca.My.MyProject.Forms.Form2.Visible)
        Assert.True(Ricerca.My.MyProject.Forms.Form3.Visible)
        ' Closes the shared instances so they don't stay open after the test.
        Ricerca.My.MyProject.Forms.Form2.Close()
        Ricerca.My.MyProject.Forms.Form3.Close()
        form.Close()
    End Sub
End Class
