''' <summary>
''' Checks, in one xUnit test, the control tree of a shown MainForm. It covers the menu bar and its
''' submenus in order, the toolbar items in order and their visibility, and the list columns. It
''' also covers the eight group boxes on the second panel, each holding one text box and two radio
''' buttons, and which panels start visible.
''' </summary>
Public Class MainFormTests

    <Fact>
    Public Sub StartOpensTheMainWindowAsInitializeComponentBuildsIt()
        Using form As New MainForm()
            ' Showing the form matters for the Visible asserts, since a control's Visible reads
            ' false while its form is hidden.
            form.Show()

            ' Assert.Same checks reference identity, so MenuBar must be the very strip assigned as
            ' the form's main menu.
            Assert.Same(form.MenuBar, form.MainMenuStrip)
            Assert.Equal({form.FileMenu, form.ExportMenuItem, form.OptionsMenuItem}, form.MenuBar.Items.Cast(Of ToolStripItem)())
            Assert.Equal({form.ExitMenuItem, form.HelpMenuItem, form.FileSeparator, form.ReportMenuItem}, form.FileMenu.DropDownItems.Cast(Of ToolStripItem)())
            Assert.Equal({form.ImportMenuItem}, form.ExportMenuItem.DropDownItems.Cast(Of ToolStripItem)())
            Assert.Equal({form.AboutMenuItem, form.HelpTopicMenuItem, form.ToolsSeparator, form.ViewMenuItem}, form.OptionsMenuItem.DropDownItems.Cast(Of ToolStripItem)())

            ' Sequence equality compares element by element, which fixes both membership and order
            ' of all twelve toolbar items.
            Assert.Equal(New ToolStripItem() {form.GetToolStripButton1, form.GetToolStripButton2, form.SetToolStripButton3, form.GetToolStripButton4, form.SetToolStripSeparator1, form.GetToolStripButton5, form.GetToolStripSeparator2, form.SetToolStripButton6, form.SetToolStripSeparator3, form.GetToolStripButton7, form.SetToolStripSplitButton1, form.SetToolStripSeparator6}, form.GetMainToolStrip.Items.Cast(Of ToolStripItem)())
            Assert.True(form.GetToolStripButton7.Visible)
            ' The split button sits in the Items list yet stays hidden.
            Assert.False(form.SetToolStripSplitButton1.Visible)

            Assert.Equal({form.NameColumn, form.SizeColumn, form.DateColumn}, form.ItemList.Columns.Cast(Of ColumnHeader)())

            ' Controls holds only direct children, so group boxes nested deeper are not counted.
            Dim groups = form.GetPanel2.Controls.OfType(Of GroupBox)().ToList()
            Assert.Equal(8, groups.Count)
            For Each group In groups
                Assert.Single(group.Controls.OfType(Of TextBox)())
                Assert.Equal(2, group.Controls.OfType(Of RadioButton)().Count())
            Next

            Assert.True(form.ToolbarPanel.Visible)
            Assert.False(form.GetPanel2.Visible)
            Assert.False(form.PreviewPanel.Visible)
        End Using
    End Sub

End Class
