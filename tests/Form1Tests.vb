''' <summary>
''' Creates Form1 as the program's start does and checks what a person sees on each tab.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Looks up TabControl1 by name among the form's own controls and returns the page at the given
    ''' index; an index past the last page makes TabPages throw.
    ''' </summary>
    Private Shared Function Page(form As Form1, index As Integer) As TabPage
        Return CType(form.Controls("TabControl1"), TabControl).TabPages(index)
    End Function

    ''' <summary>
    ''' Casts every item to String, so a list holding any non-string item throws
    ''' InvalidCastException; item order is kept, which the ordered Equal checks in the tests rely
    ''' on.
    ''' </summary>
    Private Shared Function Items(page As TabPage, name As String) As String()
        Return CType(page.Controls(name), ListBox).Items.Cast(Of String)().ToArray()
    End Function

    <Fact>
    Public Sub MainWindowShowsTitleAndThreeTabsInOrder()
        Using form As New Form1()
            ' Only the suffix is checked, so any text before "-Löschprozess" in the title still
            ' passes.
            Assert.EndsWith("-Löschprozess", form.Text)
            Dim tabs = CType(form.Controls("TabControl1"), TabControl).TabPages.Cast(Of TabPage)().Select(Function(p) p.Text)
            ' Sequence equality compares element by element, so both the tab captions and their
            ' order must match.
            Assert.Equal({"Zu löschende Dokumente", "Verifikation", "Löschung durchführen"}, tabs)
        End Using
    End Sub

    <Fact>
    Public Sub DocumentsTabShowsDocumentTypesSearchRequestsButtonAndGrid()
        Using form As New Form1()
            Dim p = Page(form, 0)
            Assert.Equal("Dokumenttypen", p.Controls("Label1").Text)
            Assert.Equal("alle", p.Controls("TextBox1").Text)
            Assert.Equal({"11.06.2019 - alle - in Bearbeitung", "01.06.2019 - alle - Suche abgeschlossen"}, Items(p, "ListBox1"))
            Assert.Equal("Sucheanfrage auslösen", p.Controls("Button1").Text)
            ' IsType demands the exact grid type, so a control of a derived type would fail here.
            Assert.IsType(Of C1.Win.C1TrueDBGrid.C1TrueDBGrid)(p.Controls("C1Daten"))
        End Using
    End Sub

    <Fact>
    Public Sub VerificationTabShowsRequestSelectionsImageButtonAndGrid()
        Using form As New Form1()
            Dim p = Page(form, 1)
            Assert.Equal({"01.06.2019 - alle - Suche abgeschlossen"}, Items(p, "ListBox2"))
            Assert.Equal({"Zu löschende Dokumente", "Liste für Archivbereinigung UVM", "Liste für Archivbereinigung FzF"}, Items(p, "ListBox6"))
            ' Only the presence of an image is checked, not which image it is.
            Assert.NotNull(CType(p.Controls("Button2"), Button).Image)
            Assert.IsType(Of C1.Win.C1TrueDBGrid.C1TrueDBGrid)(p.Controls("C1TrueDBGrid1"))
        End Using
    End Sub

    <Fact>
    Public Sub DeletionTabShowsRequestsDeletionsSelectionsImageButtonAndGrid()
        Using form As New Form1()
            Dim p = Page(form, 2)
            Assert.Equal({"01.06.2019 - alle - Suche abgeschlossen"}, Items(p, "ListBox3"))
            ' Both entries must appear in this order, so the ListBox must not be sorted.
            Assert.Equal({"31.05.2019 - alle - Löschung in Bearbeitung", "31.03.2019 - alle - Löschung durchgeführt"}, Items(p, "ListBox4"))
            Assert.Equal({"Löschprotokoll anzeigen", "Löschauftrag OnDemand anzeigen", "Liste Archivbereinigung UVM", "Liste Archivbereinigung FzF"}, Items(p, "ListBox5"))
            Assert.NotNull(CType(p.Controls("Button3"), Button).Image)
            Assert.IsType(Of C1.Win.C1TrueDBGrid.C1TrueDBGrid)(p.Controls("C1TrueDBGrid2"))
        End Using
    End Sub
End Class
