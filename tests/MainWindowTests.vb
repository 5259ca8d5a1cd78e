''' <summary>
''' Checks the main MDI window: its title and the order of its top menus, that About opens only once
''' however often it is clicked, that Close All leaves no child, and that Tile Vertical places two
''' children side by side.
''' </summary>
Public Class MainWindowTests
    <Fact>
    Public Sub MainWindowShowsItsMenus()
        Using main = ShowMain()
            Assert.Equal("VCF Converter", main.Text)
            Assert.Equal({"&File", "Open", "Convert", "&Windows", "&Help"}, main.MenuStrip.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub AboutOpensOneCopy()
        Using main = ShowMain()
            main.AboutToolStripMenuItem.PerformClick()
            main.AboutToolStripMenuItem.PerformClick()
            Assert.IsType(Of About)(main.MdiChildren.Single())
        End Using
    End Sub

    <Fact>
    Public Sub CloseAllLeavesNoChild()
        Using main = ShowMain()
            main.OpenMenu.PerformClick()
            main.ConvertToolStripMenuItem.PerformClick()
            main.CloseAllToolStripMenuItem.PerformClick()
            Assert.Empty(main.MdiChildren)
        End Using
    End Sub

    <Fact>
    Public Sub TileVerticalLaysChildrenSideBySide()
        Using main = ShowMain()
            main.AboutToolStripMenuItem.PerformClick()
            main.ConvertToolStripMenuItem.PerformClick()
            main.TileVerticalToolStripMenuItem.PerformClick()
            Dim boxes = main.MdiChildren.Select(Function(f) f.Bounds).OrderBy(Function(b) b.Left).ToArray()
            Assert.Equal(boxes(0).Top, boxes(1).Top)
            Assert.True(boxes(0).Right <= boxes(1).Left)
        End Using
    End Sub
End Class
