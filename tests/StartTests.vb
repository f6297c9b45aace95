<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    <Fact>
    Public Sub Start_LabelsEveryControlAndFillsDefaults()
        Dim form = OpenMainForm()
        Try
            ' ButtonBase also covers check boxes and radio buttons, so every clickable control
            ' must have a caption too.
            Dim unlabelled = AllControls(form).Where(Function(c) (TypeOf c Is Label OrElse TypeOf c Is ButtonBase OrElse TypeOf c Is GroupBox) AndAlso String.IsNullOrEmpty(c.Text)).Select(Function(c) c.Name)
            ' pname shows the package once it is typed; GroupBox7 is captioned by Label16 inside it.
            unlabelled = unlabelled.Except({"pname", "GroupBox7"})
            Assert.Empty(unlabelled)
            ' Each top-level menu is flattened with its direct drop-down items; deeper submenus
            ' are not checked.
            Dim menus = form.MenuStrip1.Items.Cast(Of ToolStripMenuItem)().SelectMany(Function(m) m.DropDownItems.Cast(Of ToolStripItem)().Concat({m}))
            Assert.Empty(menus.Where(Function(m) String.IsNullOrEmpty(m.Text)))
            Assert.Equal("App title", form.Label2.Text)
            Assert.Equal("File", form.FileToolStripMenuItem.Text)
            Assert.Equal("This app was made from a website.", form.AboutTextBox.Text)
            Assert.NotEmpty(form.ApkOutDir.Text)
            Assert.NotNull(AppSettings.HelperInstance)
            Assert.True(AppSettings.IsLoaded)
        Finally
            form.Dispose()
        End Try
    End Sub
End Class

Public Class ExitTests
    <Fact>
    Public Sub Exit_WithUnsavedChangesAsksFirst()
        Dim form = OpenMainForm()
        ' IsSaved is set back to True before each change, so each of the three edits alone must
        ' mark the project unsaved.
        For Each change As Action In {Sub() form.AppTitleBox.Text = "Changed", Sub() form.gesturezoom.Checked = True, Sub() form.landscape.Checked = True}
            AppSettings.IsSaved = True
            change()
            Assert.False(AppSettings.IsSaved)
        Next
        ' Cancel on the unsaved-changes prompt keeps the window open, while No closes it without
        ' saving and disposes the form.
        WhenDialogOpens(Sub(d) ClickButton(d, "Cancel"))
        Raise(form, "ExitToolStripMenuItem_Click")
        Assert.False(form.IsDisposed)
        WhenDialogOpens(Sub(d) ClickButton(d, "No"))
        Raise(form, "ExitToolStripMenuItem_Click")
        Assert.True(form.IsDisposed)
    End Sub
End Class
