''' <summary>
''' Running the model, its input file format and the model output in the parameter form.
''' </summary>
Public Class ModelTests

    ''' <summary>
    ''' Runs the copied Sample twice through MenuItem23. The first run must end with the completion
    ''' message and leave each listed file on disk and in the main window's file list. The second
    ''' run, after czero is raised, must rewrite REMChlor.csv in the same folder.
    ''' </summary>
    <Fact> Public Sub RunModelWritesTheInputTheBatchAndTheOutputs()
        Dim main As MIDImainAPP = StartMain()
        Dim file As String = CopyProject("Sample", "Run")
        main.openProjectFile(file)
        Dim folder As String = Path.GetDirectoryName(file)
        ' With nothing queued, every dialog the run opens is answered OK, and its title and text
        ' are kept so the completion message can be checked.
        Using answers As New DialogAnswers()
            main.MenuItem23.PerformClick()
            Assert.Contains("REMChlor Model Simulation has completed", answers.AllSeen)
        End Using
        For Each name As String In New String() {"Run.inp", "Run.BAT", "Run.out", "variables.var", "REMChlor.csv", "Risk.csv", "Discharge.csv", "risk.out"}
            Assert.True(System.IO.File.Exists(Path.Combine(folder, name)), name)
            Assert.Contains(name, main.FileListBox1.Items.Cast(Of String)())
        Next
        Dim before As List(Of Double()) = CsvRows(Path.Combine(folder, "REMChlor.csv"))
        Assert.Equal(5 * 2 * 20 * 5, before.Count)
        ' The new czero goes straight into the form's dataset without saving the project, and the
        ' second run must still use it.
        main.InputForm.XmlSchemaRamChlorINIT1.Tables("RamChlor").Rows(0)("czero") = 0.2
        Using answers As New DialogAnswers()
            main.MenuItem23.PerformClick()
        End Using
        Dim after As List(Of Double()) = CsvRows(Path.Combine(folder, "REMChlor.csv"))
        ' Column 8 of the first output row is expected to double, to four decimal places, once
        ' czero is 0.2.
        Assert.Equal(2.0, after(0)(8) / before(0)(8), 4)
        CloseAll(main)
    End Sub

    ''' <summary>
    ''' Five fields are put out of order or range and two rate constants made negative, yet exactly
    ''' four errors must be reported. The C2 zone 3 period 2 rate is listed, while the C4 zone 1
    ''' period 1 rate is not.
    ''' </summary>
    <Fact> Public Sub RunModelStopsOnInputErrorsAndListsEach()
        Dim main As MIDImainAPP = StartMain()
        Dim file As String = CopyProject("Sample", "Wrong")
        main.openProjectFile(file)
        Dim data As DataSet = main.InputForm.XmlSchemaRamChlorINIT1
        Dim row As DataRow = data.Tables("RamChlor").Rows(0)
        row("t1") = 5
        row("t2") = 2
        row("tPlume1") = 10
        row("tPlume2") = 10
        row("distZoneX1") = 300
        data.Tables("RateConst").Select("Component = 'C2' AND Zone = 3 AND TimePeriod = 2")(0)("RateConstant") = -1
        data.Tables("RateConst").Select("Component = 'C4' AND Zone = 1 AND TimePeriod = 1")(0)("RateConstant") = -1
        Using answers As New DialogAnswers()
            main.MenuItem23.PerformClick()
            Dim message As String = answers.AllSeen
            Assert.Contains("4 Input Parameter Error(s)", message)
            Assert.Contains("(T1) must be smaller", message)
            Assert.Contains("Time Period 1 must be smaller", message)
            Assert.Contains("Distance X1 must be smaller", message)
            Assert.Contains("Component 2:  Zone 3, Time Period 2", message)
            Assert.DoesNotContain("Component 4", message)
        End Using
        ' With no Wrong.inp in the copy's folder, the run stopped before writing its input file.
        Assert.False(System.IO.File.Exists(Path.Combine(Path.GetDirectoryName(file), "Wrong.inp")))
        CloseAll(main)
    End Sub

    ''' <summary>
    ''' Db formats reals for the model input: whole numbers keep a trailing point, as in 12., tiny
    ''' values use E notation, as in 1E-05, and the point stays a point under de-DE.
    ''' </summary>
    <Fact> Public Sub InputFileWritesRealsWithAPointAndFindsRates()
        Dim writer As New RamInputFile
        Assert.Equal("12.", writer.Db(12))
        Assert.Equal("2.5", writer.Db(2.5))
        Assert.Equal("1E-05", writer.Db(0.00001))
        InCommaCulture(Sub() Assert.Equal("2.5", writer.Db(2.5)))
        Dim data As New XMLSchemaRamChlorINIT
        data.Namespace = "http://tempuri.org/XMLSchemaRamChlorINIT.xsd"
        data.ReadXml(Application.StartupPath & "/Projects/Tutorial 4/Tutorial 4.xml")
        ' The added C2 zone 1 period 2 row holds 99, yet findRate must give 0.5 from the matching
        ' row read from Tutorial 4, so the later duplicate is not the one used. An absent C5 rate
        ' gives 0.
        data.Tables("RateConst").Rows.Add("C2", 1, 2, 99.0)
        Assert.Equal(0.5, writer.findRate(data, "C2", 1, 2))
        Assert.Equal(0.0, writer.findRate(data, "C5", 1, 1))
        Dim file As String = Path.Combine(Path.GetDirectoryName(CopyProject("Sample", "x")), "t.inp")
        writer.WriteInp(data, file)
        Dim lines() As String = System.IO.File.ReadAllLines(file)
        ' The file must have 72 lines. The sampled lines show reals with a point, as in 1620. and
        ' 0., while counts such as 1 and 20 are written without one.
        Assert.Equal(72, lines.Length)
        Assert.Equal("0.1, 1620., 1., 0.9, 1., 3.", lines(2))
        Assert.Equal("0.33, 2., 0., 0.1, 3., 1, 0.5, 0.01", lines(8))
        Assert.Equal("0.1, 1., 0.1", lines(26))
        Assert.Equal("0.05, 0.5, 0.05", lines(35))
        Assert.Equal("20, 0., 400.", lines(62))
    End Sub

    ''' <summary>
    ''' Before any run, the View File Output node only reports that there is no model output. After
    ''' a run, it fills OutTime and Output from risk.out, writes risk.xml and selects TabPage6.
    ''' </summary>
    <Fact> Public Sub ViewFileOutputFillsTheTablesFromRiskOut()
        Dim main As MIDImainAPP = StartMain()
        main.openProjectFile(CopyProject("Sample", "Before"))
        Using answers As New DialogAnswers()
            DoubleClickNode(main, main.actTREE, "View File Output")
            Assert.Contains("no model output", answers.AllSeen)
        End Using
        Dim folder As String = RunCopy(main, "Sample")
        Dim output As XMLSchemaRamChlorOutput1 = main.InputForm.XmlSchemaRamChlorOutput11
        DoubleClickNode(main, main.actTREE, "View File Output")
        Assert.Equal(5, output.Tables("OutTime").Rows.Count)
        Assert.Equal(50.0, output.Tables("OutTime").Rows(4)(0))
        Assert.Equal(5 * 20 * 5, output.Output.Rows.Count)
        Dim risk As List(Of Double()) = CsvRows(Path.Combine(folder, "Risk.csv"))
        For i As Integer = 1 To 8
            ' Row 137 of the filled Output table must match row 137 of Risk.csv in columns 1 to 8,
            ' so both keep the same row order.
            Assert.Equal(risk(137)(i), CDbl(output.Output.Rows(137)(i)), 6)
        Next
        Assert.True(System.IO.File.Exists(Path.Combine(folder, "risk.xml")))
        Assert.Same(main.InputForm.TabPage6, main.InputForm.TabControl2.SelectedTab)
        ' The model writes times with a point, also where the user's culture has a comma.
        File.WriteAllText(Path.Combine(folder, "risk.out"), "variables = x y z r1 r2 r3 r4 total" & vbLf & "zone, t= " & "2.5".PadLeft(20) & vbLf & "0 0 0 1 2 3 4 10" & vbLf)
        ' Under de-DE a culture-aware parse takes the point as a group separator and reads 25, so
        ' getting 2.5 shows the time is read with a point.
        InCommaCulture(Sub() DoubleClickNode(main, main.actTREE, "View File Output"))
        Assert.Equal(2.5, output.Tables("OutTime").Rows(0)(0))
        CloseAll(main)
    End Sub

    ''' <summary>
    ''' SplitForDB gives nine values: the number passed first, then each whitespace-separated number
    ''' of the text, E notation included, with the rest left Nothing. A token that is not a number
    ''' makes it show File Load Error and return Nothing.
    ''' </summary>
    <Fact> Public Sub SplitForDBReadsNumbersAndRejectsText()
        Dim main As MIDImainAPP = StartMain()
        main.openProjectFile(CopyProject("Sample", "Split"))
        Dim values As Object() = main.InputForm.SplitForDB(10, "  1.5   2  3E-2 ")
        Assert.Equal(New Object() {10.0, 1.5, 2.0, 0.03, Nothing, Nothing, Nothing, Nothing, Nothing}, values)
        Using answers As New DialogAnswers()
            Assert.Null(main.InputForm.SplitForDB(10, "1 two 3"))
            Assert.Contains("File Load Error", answers.AllSeen)
        End Using
        CloseAll(main)
    End Sub
End Class
