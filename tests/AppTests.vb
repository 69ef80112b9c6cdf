''' <summary>
''' Checks three separate things, each test building its own objects. The first is that ItemGridForm
''' lays out its menus, tool strip, status bar, split panes and grid context menu as declared. The
''' second is that the nested OsVersionInfo structure marshals to a fixed native size. The third is
''' that ItemEnumerator walks a list starting before its first item and can restart after Reset.
''' </summary>
Public Class AppTests
    <Fact>
    Public Sub ItemGridFormLaysOutItsDeclaredControls()
        ' Only constructing the form is needed to check its layout; it is never shown, and Using
        ' disposes it.
        Using form As New ItemGridForm()
            Assert.Same(form.MainMenu, form.MainMenuStrip)
            Assert.Equal({"EditMenu", "ToolMenu"}, form.MainMenu.Items.Cast(Of ToolStripItem).Select(Function(i) i.Name))
            Assert.Equal(5, form.EditMenu.DropDownItems.Count)
            Assert.Equal(4, form.ToolMenu.DropDownItems.Count)
            Assert.Contains(form.MainToolStrip, form.Controls.Cast(Of Control))
            Assert.Equal(5, form.MainToolStrip.Items.Count)
            Assert.Contains(form.StatusBar, form.Controls.Cast(Of Control))
            Assert.Equal(5, form.StatusBar.Items.Count)
            Assert.Same(form.ItemTree, form.MainSplit.Panel1.Controls(0))
            Assert.Same(form.ItemGrid, form.MainSplit.Panel2.Controls(0))
            ' Index 0 is the front of the form's z-order, so MainSplit must be added after the
            ' tool strip and status bar, or be brought forward.
            Assert.Same(form.MainSplit, form.Controls(0))
            Assert.Same(form.GridMenu, form.ItemGrid.ContextMenuStrip)
            Assert.Equal({"GridAddItemMenu", "GridSeparator1", "GridDeleteItemMenu"}, form.GridMenu.Items.Cast(Of ToolStripItem).Select(Function(i) i.Name))
        End Using
    End Sub

    <Fact>
    Public Sub OsVersionInfoHasTheWideNativeSize()
        Dim versionInfo = GetType(NativeVersionApi).GetNestedType("OsVersionInfo", Reflection.BindingFlags.NonPublic)
        ' Marshal.SizeOf must report 284 bytes, so changing a field's type, order or character set
        ' breaks this test.
        Assert.Equal(284, Runtime.InteropServices.Marshal.SizeOf(versionInfo))
    End Sub

    <Fact>
    Public Sub ItemEnumeratorStartsBeforeTheFirstItemAndResets()
        Dim items = {New TableDefinition("a"), New TableDefinition("b")}
        Dim enumerator As New ItemEnumerator(items)
        ' A second pass proves that Reset goes back to before the first item. If Reset left the
        ' enumerator on item 0, the first MoveNext of pass 2 would land on "b".
        For pass = 1 To 2
            Assert.True(enumerator.MoveNext())
            Assert.Same(items(0), enumerator.Current)
            Assert.True(enumerator.MoveNext())
            Assert.Same(items(1), enumerator.Current)
            Assert.False(enumerator.MoveNext())
            enumerator.Reset()
        Next
    End Sub
End Class
