Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite

''' <summary>
''' Makes the test database once a run: the program's schema and TestData.sql, in the file that
''' the test config's Dorletor connection string names.
''' </summary>
Public Class DatabaseFixture
    Public Sub New()
        Dim settings As New Common.DbConnectionStringBuilder()
        settings.ConnectionString = GetDorletorConnectionString()
        Dim file As String = CStr(settings("Data Source"))
        If IO.File.Exists(file) Then IO.File.Delete(file)
        Using conn As New SqliteConnection("Data Source=" & file)
            conn.Open()
            For Each script As String In {"Dorletor.sql", "TestData.sql"}
                Using cmd As New SqliteCommand(IO.File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, script)), conn)
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub
End Class

<CollectionDefinition("Program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of DatabaseFixture)
End Class

''' <summary>
''' Starts the program as Sub Main does, without the message loop, and finds its forms.
''' </summary>
Friend Module TestProgram

    Function Start() As Form
        Dim main As Form = ShowMainMenu()
        main.Show()
        Return main
    End Function

    Function Child(Of T As Form)(ByVal main As Form) As T
        Return main.MdiChildren.OfType(Of T)().Single()
    End Function

    Function OpenGeoInfo(ByVal main As Form) As frmGeoInfo
        Child(Of frmSwb)(main).cmdViewG.PerformClick()
        Return Child(Of frmGeoInfo)(main)
    End Function

    Function OpenSearch(ByVal main As Form) As frmSearchDB
        Child(Of frmSwb)(main).cmdSearchG.PerformClick()
        Return Child(Of frmSearchDB)(main)
    End Function

    ''' <summary>
    ''' Searches by first author and double-clicks a row of the results.
    ''' </summary>
    Function OpenResult(ByVal main As Form, ByVal author As String, ByVal row As Integer) As frmDataDisplay
        Dim search As frmSearchDB = OpenSearch(main)
        search.Firstauthor.Text = author
        search.cmdSearch.PerformClick()
        search.lsvResults.Items(row).Selected = True
        DoubleClick(search.lsvResults)
        Return Child(Of frmDataDisplay)(main)
    End Function

    Sub AssertClosedBy(Of T As Form)(ByVal main As Form, ByVal button As Button)
        Dim form As Form = button.FindForm()
        button.PerformClick()
        Application.DoEvents()
        Assert.False(form.Visible)
        Assert.Empty(main.MdiChildren.OfType(Of T)())
    End Sub

    ''' <summary>
    ''' Chooses the row whose first column is text, as a click in the drop-down does.
    ''' </summary>
    Sub Choose(ByVal combo As MTGCComboBox, ByVal text As String)
        combo.SelectedIndex = combo.FindStringExact(text)
        Assert.NotEqual(-1, combo.SelectedIndex)
    End Sub

    Sub DoubleClick(ByVal control As Control)
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    Function Column(ByVal list As ListView, ByVal index As Integer) As String()
        Return list.Items.Cast(Of ListViewItem)().Select(Function(item) item.SubItems(index).Text).ToArray()
    End Function

    Function Texts(ByVal combo As ComboBox) As String()
        Return combo.Items.Cast(Of Object)().Select(Function(item) combo.GetItemText(item)).ToArray()
    End Function

End Module
