' The whole program, joined: from a fresh start, every menu item opens its screen and
' closes again without an error.
Imports EvmeRel

Public Class MenuTests

    ''' <summary>
    ''' Recursively flattens the menu tree to its clickable ends; entries that aren't
    ''' ToolStripMenuItems, such as separators, are skipped, so File &gt; (New, Recent &gt; (A, B))
    ''' yields New, A, B.
    ''' </summary>
    Private Shared Function Leaves(ByVal items As ToolStripItemCollection) As IEnumerable(Of ToolStripMenuItem)
        Dim vl_List As New List(Of ToolStripMenuItem)
        For Each vl_Item As ToolStripMenuItem In items.OfType(Of ToolStripMenuItem)()
            If vl_Item.DropDownItems.Count = 0 Then vl_List.Add(vl_Item) Else vl_List.AddRange(Leaves(vl_Item.DropDownItems))
        Next
        Return vl_List
    End Function

    <Fact>
    Public Sub EveryMenuItemOpensItsScreenAndClosesAgain()
        TestDatabase.Fresh()
        StartTests.ContinueTrial(True)
        Harness.OnForm(Of AssignLic)(Sub(f) f.CmdApply.PerformClick())
        StartTests.LogOn("admin")
        Harness.OnForm(Of AssignComp)(Sub(f) f.CmdApply.PerformClick())
        Harness.CloseEverything()
        Dim vl_Silent As New List(Of String)
        Dim vl_Count As Integer
        Harness.Run(Sub()
                        Dim m As New MainMenu
                        m.Show()
                        For Each vl_Item As ToolStripMenuItem In Leaves(m.MainMenuStrip.Items)
                            If Not vl_Item.Enabled OrElse vl_Item.Name = "MnuExitEvmeRel" Then Continue For
                            Dim vl_Before As Integer = Harness.Windows.Count
                            Console.WriteLine("ITEM " & vl_Item.Name)
                            vl_Item.PerformClick()
                            ' Continues only once every open form except the main menu is hidden,
                            ' so each item's screen is closed before the next click.
                            Harness.WaitUntil(Function() Application.OpenForms.Cast(Of Form)().All(Function(f) f Is m OrElse Not f.Visible), 30)
                            ' An item whose click left the Harness.Windows count unchanged opened
                            ' nothing and is recorded as silent.
                            If Harness.Windows.Count = vl_Before Then vl_Silent.Add(vl_Item.Name)
                            vl_Count += 1
                        Next
                        m.Close()
                    End Sub, 900)
        ' Guards against a walk that found few items, which would make the empty silent list prove
        ' little.
        Assert.True(vl_Count > 100, vl_Count & " menu items")
        Assert.Empty(vl_Silent)
    End Sub
End Class
