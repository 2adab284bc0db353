''' <summary>
''' Checks that start-up shows the main menu as an MDI child, that its buttons open the reference
''' and search forms inside the same parent, and that its exit button closes the parent.
''' </summary>
<Collection("Program")>
Public Class StartTests

    <Fact>
    Public Sub StartShowsTheMainMenuInsideTheMdiParent()
        Using main As Form = Start()
            Assert.True(main.IsMdiContainer)
            Dim menu As frmSwb = Child(Of frmSwb)(main)
            Assert.True(menu.Visible)
            ' The trailing space is part of the expected caption.
            Assert.Equal("Main Menu ", menu.Text)
            Assert.Equal(FormBorderStyle.FixedSingle, menu.FormBorderStyle)
        End Using
    End Sub

    <Fact>
    Public Sub ViewGeologicalInfoOpensTheFormInTheSameParent()
        Using main As Form = Start()
            Dim form As frmGeoInfo = OpenGeoInfo(main)
            Assert.Same(main, form.MdiParent)
            Assert.True(form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub SearchGeologicalInfoOpensTheSearchMaximizedInTheSameParent()
        Using main As Form = Start()
            Dim form As frmSearchDB = OpenSearch(main)
            Assert.Same(main, form.MdiParent)
            Assert.Equal(FormWindowState.Maximized, form.WindowState)
        End Using
    End Sub

    <Fact>
    Public Sub ExitApplicationClosesTheParent()
        ' There is no Using block because the exit button must close and dispose the parent
        ' itself; the FormClosed handler records that it did.
        Dim main As Form = Start()
        Dim closed As Boolean
        AddHandler main.FormClosed, Sub() closed = True
        Child(Of frmSwb)(main).cmdExit.PerformClick()
        Assert.True(closed)
        Assert.True(main.IsDisposed)
    End Sub

End Class
