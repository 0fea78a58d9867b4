''' <summary>
''' Runs two UI tests on ZenvaRel.Form1, each creating and showing its own form. One checks the menu
''' captions in order and uses reflection to confirm that every non-public property the form
''' declares holds a member that is in place; the other clicks the exit item.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub OpensWithItsMenuCommandsAndControls()
        Using f As New ZenvaRel.Form1
            f.Show()
            Dim menus = f.MainMenuStrip.Items.Cast(Of ToolStripMenuItem)().ToArray()
            Assert.Equal({"功能菜单", "报表查询"}, menus.Select(Function(m) m.Text))
            Assert.Equal({"配置数据库参数", "", "开始抓取", "停止抓取", "", "自动登录网站", "", "修改登录密码", "", "退出系统"},
                         menus(0).DropDownItems.Cast(Of ToolStripItem)().Select(Function(m) m.Text))
            Assert.Equal({"明细查询", "", "汇总查询", "", "查询关闭"},
                         menus(1).DropDownItems.Cast(Of ToolStripItem)().Select(Function(m) m.Text))
            Dim form = f.RectangleToScreen(f.ClientRectangle)
            Dim count = 0
            ' DeclaredOnly keeps inherited Form properties out, so only members that Form1 itself
            ' declares are checked and counted.
            For Each p In GetType(ZenvaRel.Form1).GetProperties(BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
                Dim value = p.GetValue(f)
                Assert.True(value IsNot Nothing, p.Name)
                count += 1
                If TypeOf value Is Control Then
                    Dim c As Control = value
                    Assert.True(c.FindForm() Is f AndAlso c.Visible, p.Name)
                    Assert.True(form.IntersectsWith(c.RectangleToScreen(c.ClientRectangle)), p.Name)
                ElseIf TypeOf value Is ToolStripItem Then
                    Assert.True(CType(value, ToolStripItem).Owner IsNot Nothing, p.Name)
                Else
                    ' A value that is neither a Control nor a ToolStripItem is cast to Timer, so
                    ' any other type throws and fails the test.
                    Assert.False(CType(value, Timer).Enabled, p.Name)
                End If
            Next
            ' Adding or removing one such property changes this total of 76.
            Assert.Equal(76, count)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        Dim f As New ZenvaRel.Form1
        f.Show()
        ' The item is looked up by its Name key, not by its caption.
        CType(f.MainMenuStrip.Items(0), ToolStripMenuItem).DropDownItems("退出系统ToolStripMenuItem").PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

End Class
