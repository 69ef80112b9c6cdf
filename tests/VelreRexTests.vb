' Checks VelreRex in four areas: its startup builds frmVarDic as the main form, and that form lays
' out its menus, grids and formula context menu. The LogFont structure marshals with a fixed
' offset and size. Expression sorts by its root node's payload. SanComparer orders San codes
' without regard to case.
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic.ApplicationServices

Public Class VelreRexTests
    <Fact>
    Public Sub StartCreatesFrmVarDicWithItsMenusAndGrids()
        Dim app As New VelreRex.My.MyApplication()
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        ' OnCreateMainForm and MainForm are not public, so reflection creates the form without
        ' running the application's message loop.
        GetType(WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Using form = Assert.IsType(Of VelreRex.frmVarDic)(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", flags).GetValue(app))
            Assert.Equal("변수사전 편집기", form.Text)
            Assert.Same(form.ms, form.MainMenuStrip)
            Assert.Equal({"mnuFile", "mnuEdit", "mnuTool", "mnuOption", "mnuView"}, form.ms.Items.Cast(Of ToolStripItem).Select(Function(i) i.Name))
            Assert.Contains(form.spc, form.Controls.Cast(Of Control))
            ' FindForm finds the form from anywhere in the control tree, so this only proves that
            ' each grid sits somewhere inside frmVarDic.
            For Each grid In {form.grdClass, form.grdList, form.grdFormula}
                Assert.Same(form, grid.FindForm())
            Next
            Assert.Same(form.spc2.Panel2, form.grdFormula.Parent)
            Assert.Same(form.cmsFormula, form.grdFormula.ContextMenuStrip)
        End Using
    End Sub

    <Fact>
    Public Sub LogFontHasTheNativeLayout()
        ' An offset of 28 with a total size of 60 leaves exactly 32 bytes for LFFACENAME at the
        ' end.
        Assert.Equal(28, CInt(Marshal.OffsetOf(GetType(VelreRex.NativeMethods.LogFont), "LFFACENAME")))
        Assert.Equal(60, Marshal.SizeOf(GetType(VelreRex.NativeMethods.LogFont)))
    End Sub

    <Fact>
    Public Sub ExpressionsOrderByRootPayloadAndSansByCodeIgnoringCase()
        Dim none As New VelreRex.Expression()
        Dim one As New VelreRex.Expression With {._rootNode = New VelreRex.ParameterBinding With {.Payload = 1}}
        Dim two As New VelreRex.Expression With {._rootNode = New VelreRex.ParameterBinding With {.Payload = 2}}
        ' OrderBy uses the default comparer, which must place an Expression with no root node
        ' before payload 1, and payload 1 before payload 2.
        Assert.Equal({none, one, two}, {two, none, one}.OrderBy(Function(e) e))

        Dim comparerType = GetType(VelreRex.cData_SanSum).GetNestedType("SanComparer", BindingFlags.NonPublic)
        Dim comparer = CType(Activator.CreateInstance(comparerType), IComparer(Of VelreRex.cData_SanSum.San))
        Dim san = Function(code As String) New VelreRex.cData_SanSum.San With {.Code = code}
        ' Codes that differ only in case compare as equal.
        Assert.Equal(0, comparer.Compare(san("ab1"), san("AB1")))
        ' An ordinal comparison would put "B" (0x42) before "a" (0x61), so this result shows that
        ' case is ignored when ordering too.
        Assert.True(comparer.Compare(san("a"), san("B")) < 0)
    End Sub
End Class
