''' <summary>
''' Output vs. Distance and 2D Contour after a model run.
''' </summary>
Public Class OutputTests

    ''' <summary>
    ''' Keeps, in file order, the csv rows whose column 0 equals time and column 3 equals z, and
    ''' whose column 2 equals y unless y is NaN, which matches every y.
    ''' </summary>
    Private Function RowsAt(ByVal rows As List(Of Double()), ByVal time As Double, ByVal y As Double, ByVal z As Double) As List(Of Double())
        Return rows.Where(Function(r) r(0) = time And (Double.IsNaN(y) OrElse r(2) = y) And r(3) = z).ToList()
    End Function

    ''' <summary>
    ''' By default the form charts time 10 at y 0 and z 0. Series s, point p, is taken from column
    ''' 4+s of the p-th matching row, and index 2 of ListBox1 must bring time 30.
    ''' </summary>
    <Fact> Public Sub OutputVsDistanceChartsTheChosenTimeAndDataSet()
        Dim main As MIDImainAPP = StartMain()
        Dim folder As String = RunCopy(main, "Sample")
        DoubleClickNode(main, main.actTREE, "Output vs. Distance")
        Dim form As RamChlorOuput = main.OutputForm
        Assert.Equal(5, form.ListBox1.Items.Count)
        Assert.Equal("0", form.ListBox2.SelectedItem)
        Assert.Equal(0, form.ListBox3.SelectedIndex)
        Dim conc As List(Of Double()) = CsvRows(Path.Combine(folder, "REMChlor.csv"))
        Dim expected As List(Of Double()) = RowsAt(conc, 10, 0, 0)
        Assert.Equal(5, form.Chart1.NSeries)
        Assert.Equal(20, form.Chart1.NValues)
        For p As Integer = 0 To 19
            For s As Integer = 0 To 4
                Assert.Equal(expected(p)(4 + s), form.Chart1.Value(s, p), 6)
            Next
        Next
        Assert.Equal("PCE", form.XmlSchemaRamChlorOutput11.Tables(0).Columns(4).ColumnName)
        form.ListBox1.SelectedIndex = 2
        Assert.Equal(RowsAt(conc, 30, 0, 0)(7)(8), form.Chart1.Value(4, 7), 6)
        ' RadioButton3 swaps Chart1 for Chart3, whose first series is compared with column 2 of
        ' the Discharge.csv rows at time 10.
        form.RadioButton3.Checked = True
        Dim discharge As List(Of Double()) = CsvRows(Path.Combine(folder, "Discharge.csv")).Where(Function(r) r(0) = 10).ToList()
        Assert.True(form.Chart3.Visible And Not form.Chart1.Visible)
        Assert.Equal(20, form.Chart3.NValues)
        Assert.Equal(discharge(5)(2), form.Chart3.Value(0, 5), 6)
        form.RadioButton1.Checked = True
        form.CheckedListBox1.SelectedIndex = 1
        ' Unchecking item 1 must hide series 1 and leave series 0 shown.
        form.CheckedListBox1.SetItemChecked(1, False)
        Assert.False(form.Chart1.Series(1).Visible)
        Assert.True(form.Chart1.Series(0).Visible)
        CloseAll(main)
    End Sub

    ''' <summary>
    ''' A NaN value in variables.var, whose lines are a name and a value joined by a comma, must
    ''' bring a Not A Number message and leave the view's tabs hidden.
    ''' </summary>
    <Fact> Public Sub ANotANumberInTheVariablesHidesTheView()
        Dim main As MIDImainAPP = StartMain()
        Dim folder As String = RunCopy(main, "Sample")
        File.WriteAllText(Path.Combine(folder, "variables.var"), "T,10" & vbLf & "X,NaN" & vbLf)
        Using answers As New DialogAnswers()
            DoubleClickNode(main, main.actTREE, "Output vs. Distance")
            Assert.Contains("Not A Number", answers.AllSeen)
        End Using
        Assert.False(main.OutputForm.TabControl1.Visible)
        CloseAll(main)
    End Sub

    ''' <summary>
    ''' The contour charts time 10 at z 0 across every y. Point j of series k comes from row j*5+k,
    ''' its value from column 4 and its X from column 1, and the Y axis takes the largest value as
    ''' its maximum.
    ''' </summary>
    <Fact> Public Sub ContourChartsOneComponentOrTheTotalAndFreezesTheScale()
        Dim main As MIDImainAPP = StartMain()
        Dim folder As String = RunCopy(main, "Sample")
        DoubleClickNode(main, main.actTREE, "2D Contour")
        Dim form As RamChlorOutCountour = main.ContourForm
        Dim conc As List(Of Double()) = CsvRows(Path.Combine(folder, "REMChlor.csv"))
        Dim expected As List(Of Double()) = RowsAt(conc, 10, Double.NaN, 0)
        Assert.Equal(5, form.Chart1.NSeries)
        Assert.Equal(20, form.Chart1.NValues)
        For j As Integer = 0 To 19
            For k As Integer = 0 To 4
                Assert.Equal(expected(j * 5 + k)(4), form.Chart1.Value(k, j), 6)
                Assert.Equal(expected(j * 5 + k)(1), form.Chart1.XValue(k, j), 6)
            Next
        Next
        Assert.Equal(expected.Max(Function(r) r(4)), form.Chart1.AxisY.Max, 6)
        form.RadioButton8.Checked = True
        ' RadioButton8 charts column 8, and RadioButton2 the same column of Risk.csv. Row 23 is
        ' point 4 of series 3, as 4*5+3 = 23.
        Assert.Equal(expected(23)(8), form.Chart1.Value(3, 4), 6)
        Assert.Equal("VC", form.XmlSchemaRamChlorOutput11.Tables(0).Columns(7).ColumnName)
        form.RadioButton2.Checked = True
        Dim risk As List(Of Double()) = RowsAt(CsvRows(Path.Combine(folder, "Risk.csv")), 10, Double.NaN, 0)
        Assert.Equal(risk(23)(8), form.Chart1.Value(3, 4), 6)
        Dim frozen As Double = form.Chart1.AxisY.Max
        ' With CheckBox2 checked, moving to time index 4, which is time 50, must redraw the values
        ' but keep the Y maximum. The NotEqual check makes sure the data did change.
        form.CheckBox2.Checked = True
        form.ListBox1.SelectedIndex = 4
        Assert.Equal(frozen, form.Chart1.AxisY.Max)
        Dim later As List(Of Double()) = RowsAt(CsvRows(Path.Combine(folder, "Risk.csv")), 50, Double.NaN, 0)
        Assert.Equal(later(98)(8), form.Chart1.Value(3, 19), 6)
        Assert.NotEqual(risk(98)(8), later(98)(8))
        ' The model writes X with a point, also where the user's culture has a comma.
        File.AppendAllText(Path.Combine(folder, "variables.var"), "X,400.5" & vbLf)
        ' The appended X of 400.5 must become the X axis maximum when the contour is opened again.
        InCommaCulture(Sub() DoubleClickNode(main, main.actTREE, "2D Contour"))
        Assert.Equal(400.5, main.ContourForm.Chart1.AxisX.Max)
        CloseAll(main)
    End Sub

    ''' <summary>
    ''' Tutorial 6 runs a one-dimensional model, for which the contour form hides its tabs and shows
    ''' only Label9.
    ''' </summary>
    <Fact> Public Sub ContourOfAOneDimensionalModelShowsOnlyItsMessage()
        Dim main As MIDImainAPP = StartMain()
        RunCopy(main, "Tutorial 6")
        DoubleClickNode(main, main.actTREE, "2D Contour")
        Assert.False(main.ContourForm.TabControl1.Visible)
        Assert.True(main.ContourForm.Label9.Visible)
        CloseAll(main)
    End Sub
End Class
