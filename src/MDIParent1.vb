''' <summary>
''' Acts as the main window that hosts the other windows as MDI children, with menu handlers that
''' arrange or close those children and exit the application. The Open, About and Convert handlers
''' keep one window of each kind: they first close any matching child, then create a new form,
''' attach it to this parent and show it.
''' </summary>
Public Class MDIParent1
    Private m_ChildFormNumber As Integer = 0

    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Application.Exit()
    End Sub

    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CascadeToolStripMenuItem.Click
        LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub TileVerticalToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TileVerticalToolStripMenuItem.Click
        LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub TileHorizontalToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TileHorizontalToolStripMenuItem.Click
        LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub ArrangeIconsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ArrangeIconsToolStripMenuItem.Click
        ' ArrangeIcons only repositions children that are minimized and leaves open children where
        ' they are.
        LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseAllToolStripMenuItem.Click
        ' Close all child forms of the parent.
        For Each ChildForm As Form In Me.MdiChildren
            ChildForm.Close()
        Next
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        'closes the program
        Application.Exit()
    End Sub

    Private Sub OpenMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenMenu.Click
        ' Children named "OpenVCF" are closed first, so the new window stays the only copy.
        ' MdiChildren returns an array, so closing forms inside the loop is fine.
        For Each form As Form In Me.MdiChildren
            If form.Name = "OpenVCF" Then
                form.Close()
            End If
        Next
        Dim Child As New OpenVCF
        ' A freshly created form has no MdiParent, so this branch runs unless its constructor
        ' already attached it to a parent.
        If Child.IsMdiChild = False Then
            Child.MdiParent = Me
            Child.Show()
        Else
        End If
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        For Each form As Form In Me.MdiChildren
            ' About windows are matched by their caption rather than by Name as in OpenMenu_Click,
            ' so changing the About form's Text lets duplicates pile up.
            If form.Text = "About" Then
                form.Close()
            End If
        Next
        Dim Child As New About
        If Child.IsMdiChild = False Then
            ' Setting MdiParent before Show makes the form open inside this window instead of as a
            ' separate top-level window.
            Child.MdiParent = Me
            Child.Show()
        Else
        End If
    End Sub

    Private Sub ConvertToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConvertToolStripMenuItem.Click
        For Each form As Form In Me.MdiChildren
            ' The match relies on the SendVCF form's caption being exactly "SendVCF".
            If form.Text = "SendVCF" Then
                form.Close()
            End If
        Next
        Dim Child As New SendVCF
        If Child.IsMdiChild = False Then
            Child.MdiParent = Me
            Child.Show()
        Else
        End If
    End Sub
End Class
