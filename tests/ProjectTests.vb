''' <summary>
''' Starting, opening, editing and keeping projects through the main window.
''' </summary>
Public Class ProjectTests

    ''' <summary>
    ''' On the shipped one-row register, the first window seeds it and reports Initialization
    ''' Complete. DoEvents lets that start run while the dialog answerer is still alive.
    ''' </summary>
    <Fact> Public Sub FirstStartSeedsTheRegisterAndTheNextStartListsIt()
        ShipRegister()
        Dim first As New MIDImainAPP
        Using answers As New DialogAnswers()
            first.Show()
            Application.DoEvents()
            Assert.Contains("Initialization Complete", answers.AllSeen)
        End Using
        EndExit()
        Assert.True(first.IsDisposed Or Not first.Visible)
        Dim main As New MIDImainAPP
        main.Show()
        Dim names As New List(Of String)
        For Each node As TreeNode In main.MainTREE.Nodes(0).Nodes
            names.Add(node.Text)
        Next
        ' The second start must list the nine shipped projects under the first root node, in this
        ' order.
        Assert.Equal(New String() {"Sample", "Tutorial 1", "Tutorial 2", "Tutorial 3", "Tutorial 4", "Tutorial 5", "Tutorial 6", "Tutorial 7", "Tutorial 8"}, names.ToArray())
        CloseAll(main)
    End Sub

    ''' <summary>
    ''' Double-clicking a listed project opens its parameter form, names it on the action tree and
    ''' shows its folder in the file list. MenuItem19 becomes enabled and MenuItem3 disabled while a
    ''' project is open.
    ''' </summary>
    <Fact> Public Sub OpeningAListedProjectShowsItsValues()
        Dim main As MIDImainAPP = StartMain()
        DoubleClickNode(main, main.MainTREE, "Tutorial 6")
        Dim form As RamChlorInput = main.InputForm
        Assert.Equal("Project: Tutorial 6", main.actTREE.Nodes(0).Text)
        Assert.Contains("Tutorial 6.xml", main.FileListBox1.Items.Cast(Of String)())
        Assert.Equal("PCE", form.TextBox14.Text)
        Assert.Equal("0.1", form.TextBox50.Text)
        Assert.Equal("1", form.TextBox7.Text)
        Assert.Equal("0.2", form.TB433.Text)
        Assert.True(main.MenuItem19.Enabled)
        Assert.False(main.MenuItem3.Enabled)
        ' Opening another project closes the open one first.
        Using answers As New DialogAnswers(DialogResult.No)
            ' No answers the question asked on closing Tutorial 6, after which its form must have
            ' left the MDI children.
            DoubleClickNode(main, main.MainTREE, "Sample")
        End Using
        Assert.DoesNotContain(form, main.MdiChildren)
        Assert.Equal("Project: Sample", main.actTREE.Nodes(0).Text)
        CloseAll(main)
    End Sub

    <Fact> Public Sub ParameterChecksResetOrClampWhatIsTyped()
        Dim main As MIDImainAPP = StartMain()
        main.openProjectFile(CopyProject("Sample", "Checked"))
        Dim form As RamChlorInput = main.InputForm
        Dim rate As DataRow = form.XmlSchemaRamChlorINIT1.Tables("RateConst").Select("Component = 'C3' AND Zone = 2 AND TimePeriod = 1")(0)
        ' TB321 writes the C3 zone 2 period 1 rate as soon as its text changes, with no Leave
        ' needed. Non-numeric text shows a message and restores the last good text, and empty text
        ' becomes 0.
        form.TB321.Text = "0.7"
        Assert.Equal(0.7, rate("RateConstant"))
        Using answers As New DialogAnswers()
            form.TB321.Text = "abc"
            Assert.Contains("Decay Rate must be numeric", answers.AllSeen)
        End Using
        Assert.Equal("0.7", form.TB321.Text)
        form.TB321.Text = ""
        Assert.Equal("0", form.TB321.Text)
        Assert.Equal(0.0, rate("RateConstant"))
        ' The Leave handlers are called through Raise because no focus moves here. TextBox2 turns
        ' 0 or empty into 1, TextBox3 turns -5 into 0.1, TextBox12 turns -1 into 0, and a blank
        ' TextBox16 gets its default name.
        form.TextBox2.Text = "0"
        Raise(form, "TextBox2_Leave")
        Assert.Equal("1", form.TextBox2.Text)
        form.TextBox2.Text = ""
        Raise(form, "TextBox2_Leave")
        Assert.Equal("1", form.TextBox2.Text)
        form.TextBox3.Text = "-5"
        Raise(form, "TextBox3_Leave")
        Assert.Equal("0.1", form.TextBox3.Text)
        form.TextBox12.Text = "-1"
        Raise(form, "TextBox12_Leave")
        Assert.Equal("0", form.TextBox12.Text)
        form.TextBox16.Text = " "
        Raise(form, "TextBox16_Leave")
        Assert.Equal("Component 3", form.TextBox16.Text)
        Using answers As New DialogAnswers()
            ' TextBox57 holds a fraction: a value above 1 and non-numeric text both give the same
            ' range message.
            form.TextBox57.Text = "1.5"
            Raise(form, "TextBox57_Leave")
            Assert.Contains("Fraction Removed must be between 0 and 1", answers.AllSeen)
        End Using
        Using answers As New DialogAnswers()
            form.TextBox57.Text = "abc"
            Raise(form, "TextBox57_Leave")
            Assert.Contains("Fraction Removed must be between 0 and 1", answers.AllSeen)
        End Using
        CloseAll(main)
    End Sub

    ''' <summary>
    ''' newProject copies Sample.xml unchanged to the given path, lists it tenth after the nine
    ''' shipped projects and opens it. A fresh ProjectOrg reading the register shows the new entry
    ''' was stored.
    ''' </summary>
    <Fact> Public Sub NewProjectIsACopyOfSampleThatIsListedAndOpened()
        Dim main As MIDImainAPP = StartMain()
        Dim file As String = Path.Combine(Path.GetDirectoryName(CopyProject("Sample", "x")), "Fresh.xml")
        main.newProject(file)
        Assert.Equal(System.IO.File.ReadAllText(Application.StartupPath & "/Projects/Sample/Sample.xml"), System.IO.File.ReadAllText(file))
        Assert.Equal("Fresh", main.MainTREE.Nodes(0).Nodes(9).Text)
        Assert.Equal("Project: Fresh", main.actTREE.Nodes(0).Text)
        Assert.Equal("PCE", main.InputForm.TextBox14.Text)
        Dim tree As New TreeView
        Dim org As New ProjectOrg(tree, New DataSet)
        Assert.Equal("Fresh", tree.Nodes(0).Nodes(9).Text)
        CloseAll(main)
    End Sub

    ''' <summary>
    ''' Opening a file already listed must not add it again, so after the copy, the reopen and
    ''' Sample the register holds ten entries. The queued No answers the first dialog, and any later
    ''' one gets OK.
    ''' </summary>
    <Fact> Public Sub OpenProjectListsAFileOnceAndOpensIt()
        Dim main As MIDImainAPP = StartMain()
        Dim file As String = CopyProject("Tutorial 3", "Elsewhere")
        main.openProjectFile(file)
        Assert.Equal("40", main.InputForm.TextBox59.Text)
        Using answers As New DialogAnswers(DialogResult.No)
            main.openProjectFile(file)
            main.openProjectFile(Application.StartupPath & "/Projects/Sample/Sample.xml")
        End Using
        Assert.Equal(10, main.MainTREE.Nodes(0).Nodes.Count)
        Assert.Equal("Project: Sample", main.actTREE.Nodes(0).Text)
        CloseAll(main)
    End Sub

    <Fact> Public Sub SaveKeepsTheBoxBeingEditedAndSaveAsWritesASecondFile()
        Dim main As MIDImainAPP = StartMain()
        Dim file As String = CopyProject("Sample", "Edited")
        main.openProjectFile(file)
        ' Focus stays in TextBox50, so no Leave fires before Save, yet the typed 0.25 must reach
        ' czero in the file.
        main.InputForm.TextBox50.Focus()
        main.InputForm.TextBox50.Text = "0.25"
        main.MenuItem20.PerformClick()
        Assert.Contains("<czero>0.25</czero>", System.IO.File.ReadAllText(file))
        Dim second As String = Path.Combine(Path.GetDirectoryName(file), "Second.xml")
        main.InputForm.SaveAS(second)
        Dim copy As New XMLSchemaRamChlorINIT
        copy.Namespace = "http://tempuri.org/XMLSchemaRamChlorINIT.xsd"
        copy.ReadXml(second)
        Assert.Equal(0.25, copy.Tables("RamChlor").Rows(0)("czero"))
        ' SaveAS writes the whole dataset to the new file, all 36 rate rows included.
        Assert.Equal(36, copy.Tables("RateConst").Rows.Count)
        CloseAll(main)
    End Sub

    ''' <summary>
    ''' Cancel on the Close Project question keeps the project open, whether asked from the menu,
    ''' the parameter form's window or the main window. No closes without saving, clearing the
    ''' trees, the file list and the menus, while OK writes the typed 999 before closing.
    ''' </summary>
    <Fact> Public Sub CloseProjectAsksAndCancelKeepsItOpen()
        Dim main As MIDImainAPP = StartMain()
        Dim file As String = CopyProject("Sample", "Closing")
        main.openProjectFile(file)
        main.InputForm.TextBox51.Text = "999"
        Using answers As New DialogAnswers(DialogResult.Cancel)
            main.MenuItem24.PerformClick()
            Assert.Contains("Close Project", answers.AllSeen)
        End Using
        Assert.NotNull(main.InputForm)
        Assert.True(main.MenuItem19.Enabled)
        ' Closing the parameter form's own window and the main window ask the same question.
        Using answers As New DialogAnswers(DialogResult.Cancel, DialogResult.Cancel)
            main.InputForm.Close()
            main.Close()
        End Using
        Assert.False(main.IsDisposed)
        Assert.False(main.InputForm.IsDisposed)
        Using answers As New DialogAnswers(DialogResult.No)
            main.MenuItem24.PerformClick()
        End Using
        Assert.Null(main.InputForm)
        Assert.Equal(0, main.actTREE.Nodes.Count)
        Assert.Equal(0, main.FileListBox1.Items.Count)
        Assert.True(main.MenuItem3.Enabled And main.MenuItem21.Enabled)
        Assert.False(main.MenuItem19.Enabled)
        Assert.DoesNotContain("999", System.IO.File.ReadAllText(file))
        main.openProjectFile(file)
        main.InputForm.TextBox51.Focus()
        main.InputForm.TextBox51.Text = "999"
        Using answers As New DialogAnswers(DialogResult.OK)
            main.MenuItem24.PerformClick()
        End Using
        Assert.Contains("<tzeromass>999</tzeromass>", System.IO.File.ReadAllText(file))
        CloseAll(main)
    End Sub

    ''' <summary>
    ''' MenuItem4 drops the selected Tutorial 2 from the register. A fresh ProjectOrg then reads
    ''' eight entries with Tutorial 3 moved up to index 2, and its stored path, trailing backslash
    ''' trimmed, ends in Tutorial 3, while the project file stays on disk.
    ''' </summary>
    <Fact> Public Sub RemoveTakesAProjectOutOfTheRegisterAndLeavesItsFiles()
        Dim main As MIDImainAPP = StartMain()
        main.MainTREE.SelectedNode = FindNode(main.MainTREE.Nodes, "Tutorial 2")
        main.MenuItem4.PerformClick()
        CloseAll(main)
        Dim tree As New TreeView
        Dim org As New ProjectOrg(tree, New DataSet)
        Assert.Equal(8, tree.Nodes(0).Nodes.Count)
        Assert.Null(FindNode(tree.Nodes, "Tutorial 2"))
        Assert.Equal("Tutorial 3", tree.Nodes(0).Nodes(2).Text)
        Assert.Equal("Tutorial 3", Path.GetFileName(org.retrievePath(0, 2).TrimEnd("\"c)))
        Assert.True(File.Exists(Application.StartupPath & "/Projects/Tutorial 2/Tutorial 2.xml"))
    End Sub
End Class
