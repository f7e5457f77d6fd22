' Shows the results of a model run, stored as CSV files in the project's active folder, as line
' charts against distance X in three views picked by radio buttons: concentration, cancer risk and
' mass discharge. LoadTime reads variables.var to fill the time, X, Y and Z list boxes. A change
' of view or selection runs thRoutine, which picks the file through setFile, clears the shared
' dataset, relabels the chart and columns in setChartAxis, reads matching rows with LoadOuput and
' binds the table to the active chart and DataGrid4. Each view remembers its own list indices, and
' guard flags stop selections and check changes made in code from starting reloads.
Option Strict Off
Option Explicit On 
Imports SoftwareFX.ChartFX

Public Class RamChlorOuput
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Supplies actFlderPath, which is joined directly to file names, so it needs a trailing
    ''' separator.
    ''' </summary>
    Public projorg As ProjectOrg
    ''' <summary>
    ''' Holds a base name ("REMChlor", "Risk", "Discharge"), but LoadTime and LoadOuput overwrite it
    ''' with a full path, so setFile must reset it before each LoadOuput.
    ''' </summary>
    Private fileName As String
    ''' <summary>
    ''' Makes the first setFile call return without changing fileName.
    ''' </summary>
    Private flagFirst As Boolean = True
    ''' <summary>
    ''' Makes the ItemCheck handler ignore the first check event once the list holds its five items.
    ''' </summary>
    Private Firstflag As Boolean = True
    ''' <summary>
    ''' While True, a ListBox1 selection change only clears this flag instead of reloading; LoadTime
    ''' sets it before choosing the starting index.
    ''' </summary>
    Private list1 As Boolean = True
    ''' <summary>
    ''' Same guard as list1, for ListBox2.
    ''' </summary>
    Private list2 As Boolean = True
    ''' <summary>
    ''' True while checkSeriesVisible copies series visibility into CheckedListBox1, so ItemCheck
    ''' does not act on those changes.
    ''' </summary>
    Private setCheck As Boolean = False
    ''' <summary>
    ''' Becomes 1 after Chart1's Y minimum is set to 0.01, so that is done only once.
    ''' </summary>
    Private axisYMinSet As Integer = 0
    ''' <summary>
    ''' Remembered ListBox1 (time) index for the concentration, risk and discharge views, in that
    ''' order.
    ''' </summary>
    Private yrIDX1 As Integer = 0
    Private yrIDX2 As Integer = 0
    Private yrIDX3 As Integer = 0
    ''' <summary>
    ''' Remembered ListBox2 (Y) index per view, all first set to the first non-negative Y in
    ''' LoadTime.
    ''' </summary>
    Private yIDX1 As Integer = 0
    Private yIDX2 As Integer = 0
    Private yIDX3 As Integer = 0
    ''' <summary>
    ''' Remembered ListBox3 (Z) index per view.
    ''' </summary>
    Private zIDX1 As Integer = 0
    Private zIDX2 As Integer = 0
    Private zIDX3 As Integer = 0
    Private Ytab As System.Windows.Forms.TabPage
    Private Ztab As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Component names for the four series; indices 0 to 3 are read, so at least four entries are
    ''' needed.
    ''' </summary>
    Private arrName() As String
#Region " Windows Form Designer generated code "

    Public Sub New(ByVal p As ProjectOrg, ByVal arr() As String)
        MyBase.New()
        projorg = p
        arrName = arr
        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region


    Private Sub RamChlorOuput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        fileName = "REMChlor"
        setCHart(Chart1)
        setCHart(Chart2)
        setCHart(Chart3)
        LoadTime()
    End Sub

    Private Sub setCHart(ByVal cht As Chart)
        cht.MenuBar = True
        cht.ToolBar = True
        cht.AngleX = 10
        cht.AngleY = 10
        cht.Printer.ForceColors = True
        ' The toolbar item at index 15 is removed before the one at index 0, so the first removal
        ' does not shift the second target.
        cht.MenuBarObj.RemoveAt(4, 1)
        cht.ToolBarObj.RemoveAt(15, 1)
        cht.ToolBarObj.RemoveAt(0, 1)
        cht.Gallery = Gallery.Lines
    End Sub

    ''' <summary>
    ''' Sets titles for the active view and renames the dataset columns that feed the chart's series
    ''' and legend. Columns 4 to 8 of table 0 (or 2 to 6 of table 1 for discharge) get the four
    ''' component names plus a total.
    ''' </summary>
    Public Sub setChartAxis()
        If RadioButton1.Checked Then
            Chart1.AxisX.Title.Text = "Distance X (Meters)"
            Chart1.AxisY.Title.Text = "Concentration (µg/L)"
            Chart1.AxisX.Gridlines = True
            Chart1.AxisY.Gridlines = True
            Chart1.Titles(0).Text = "Concentration  vs. Distance at Time =" + Trim(ListBox1.SelectedItem) + " Years"
            Label2.Text = "Concentration  vs. Distance at Time =" & ListBox1.SelectedItem & " Years"
            ' The Y/Z subtitle shows only when either coordinate is nonzero. Otherwise subtitle 1
            ' is removed, and the Try swallows the error if it is already gone.
            If CDbl(ListBox2.SelectedItem) <> 0 Or CDbl(ListBox3.SelectedItem) <> 0 Then
                Chart1.Titles(1).Text = "Y Direction = " + Trim(ListBox2.SelectedItem) + " Meters ; Z Direction = " + Trim(ListBox3.SelectedItem) + " Meters"

            Else
                Try
                    Chart1.Titles.RemoveAt(1)
                Catch
                End Try
            End If
            XmlSchemaRamChlorOutput11.Tables(0).Columns(4).ColumnName = arrName(0)
            XmlSchemaRamChlorOutput11.Tables(0).Columns(5).ColumnName = arrName(1)
            XmlSchemaRamChlorOutput11.Tables(0).Columns(6).ColumnName = arrName(2)
            XmlSchemaRamChlorOutput11.Tables(0).Columns(7).ColumnName = arrName(3)
            XmlSchemaRamChlorOutput11.Tables(0).Columns(8).ColumnName = "Total Concentration"
        ElseIf RadioButton2.Checked Then
            Chart2.AxisX.Title.Text = "Distance X (Meters)"
            Chart2.AxisY.Title.Text = "Cancer Risk Factor"
            Chart2.AxisX.Gridlines = True
            Chart2.AxisY.Gridlines = True
            Chart2.Titles(0).Text = "Risk Factor  vs. Distance at Time =" & ListBox1.SelectedItem & " Years"
            Label2.Text = "Risk Factor  vs. Distance at Time =" & ListBox1.SelectedItem & " Years"
            If CDbl(ListBox2.SelectedItem) <> 0 Then
                ' Risk rows are only loaded at Z = 0 (see LoadOuput), so Z is shown as a fixed
                ' 0.000.
                Chart2.Titles(1).Text = "Y Direction = " + Trim(ListBox2.SelectedItem) + " Meters ; Z Direction = " + "0.000" + " Meters"
            Else
                Try
                    Chart2.Titles.RemoveAt(1)
                Catch
                End Try
            End If
            XmlSchemaRamChlorOutput11.Tables(0).Columns(4).ColumnName = arrName(0)
            XmlSchemaRamChlorOutput11.Tables(0).Columns(5).ColumnName = arrName(1)
            XmlSchemaRamChlorOutput11.Tables(0).Columns(6).ColumnName = arrName(2)
            XmlSchemaRamChlorOutput11.Tables(0).Columns(7).ColumnName = arrName(3)
            XmlSchemaRamChlorOutput11.Tables(0).Columns(8).ColumnName = "Total Risk"

        Else
            Chart3.AxisX.Title.Text = "Distance X (Meters)"
            Chart3.AxisY.Title.Text = "Mass Discharge (Kg/yr)"
            Chart3.AxisX.Gridlines = True
            Chart3.AxisY.Gridlines = True
            Chart3.Titles(0).Text = "Mass Discharge  vs. Distance at Time =" & ListBox1.SelectedItem & " Years"
            XmlSchemaRamChlorOutput11.Tables(1).Columns(2).ColumnName = arrName(0)
            XmlSchemaRamChlorOutput11.Tables(1).Columns(3).ColumnName = arrName(1)
            XmlSchemaRamChlorOutput11.Tables(1).Columns(4).ColumnName = arrName(2)
            XmlSchemaRamChlorOutput11.Tables(1).Columns(5).ColumnName = arrName(3)
            XmlSchemaRamChlorOutput11.Tables(1).Columns(6).ColumnName = "Total Discharge"
        End If
        ' Fills the series checklist once, all checked; the count guard stops repeat calls from
        ' adding duplicates.
        If CheckedListBox1.Items.Count < 5 Then
            CheckedListBox1.Items.Add(arrName(0), True)
            CheckedListBox1.Items.Add(arrName(1), True)
            CheckedListBox1.Items.Add(arrName(2), True)
            CheckedListBox1.Items.Add(arrName(3), True)
            CheckedListBox1.Items.Add("Total", True)
        End If
    End Sub

    ''' <summary>
    ''' The order matters: setFile resets fileName, the dataset is cleared so rows from the last
    ''' selection do not stay, columns are renamed, rows are read, and only then is the table bound.
    ''' Any exception in these steps ends in the "Not A Number" message.
    ''' </summary>
    Public Sub thRoutine()
        Try
            setFile()
            XmlSchemaRamChlorOutput11.Clear()
            setChartAxis()
            LoadOuput()
            If RadioButton3.Checked Then
                ' Column 0 is not plotted, column 1 gives the X labels, and columns 2 to 6 are the
                ' four components and the total.
                Chart3.DataType(0) = DataType.NotUsed
                Chart3.DataType(1) = DataType.Label
                Chart3.DataType(2) = DataType.Value
                Chart3.DataType(3) = DataType.Value
                Chart3.DataType(4) = DataType.Value
                Chart3.DataType(5) = DataType.Value
                Chart3.DataType(6) = DataType.Value
                Chart3.DataSource = XmlSchemaRamChlorOutput11.Tables(1)
                DataGrid4.DataSource = XmlSchemaRamChlorOutput11.Tables(1)
                ' With fewer than two rows there is no line to draw, so the table is emptied.
                If XmlSchemaRamChlorOutput11.Tables(1).Rows.Count < 2 Then XmlSchemaRamChlorOutput11.Tables(1).Clear()

            Else
                If RadioButton1.Checked Then
                    ' In table 0, columns 2 and 3 hold the Y and Z of each row, used only for
                    ' filtering in LoadOuput, so they are not plotted.
                    Chart1.DataType(0) = DataType.NotUsed
                    Chart1.DataType(1) = DataType.Label
                    Chart1.DataType(2) = DataType.NotUsed
                    Chart1.DataType(3) = DataType.NotUsed
                    Chart1.DataType(4) = DataType.Value
                    Chart1.DataType(5) = DataType.Value
                    Chart1.DataType(6) = DataType.Value
                    Chart1.DataType(7) = DataType.Value
                    Chart1.DataType(8) = DataType.Value
                    Chart1.DataSource = XmlSchemaRamChlorOutput11.Tables(0)
                    DataGrid4.DataSource = XmlSchemaRamChlorOutput11.Tables(0)
                    If XmlSchemaRamChlorOutput11.Tables(0).Rows.Count < 2 Then
                        XmlSchemaRamChlorOutput11.Tables(0).Clear()
                    ElseIf axisYMinSet = 0 Then
                        Chart1.AxisY.Min = 0.01
                        axisYMinSet = 1
                    End If

                Else
                    Chart2.DataType(0) = DataType.NotUsed
                    Chart2.DataType(1) = DataType.Label
                    Chart2.DataType(2) = DataType.NotUsed
                    Chart2.DataType(3) = DataType.NotUsed
                    Chart2.DataType(4) = DataType.Value
                    Chart2.DataType(5) = DataType.Value
                    Chart2.DataType(6) = DataType.Value
                    Chart2.DataType(7) = DataType.Value
                    Chart2.DataType(8) = DataType.Value
                    Chart2.DataSource = XmlSchemaRamChlorOutput11.Tables(0)
                    DataGrid4.DataSource = XmlSchemaRamChlorOutput11.Tables(0)
                    If XmlSchemaRamChlorOutput11.Tables(0).Rows.Count < 2 Then XmlSchemaRamChlorOutput11.Tables(0).Clear()
                End If
            End If
        Catch
            MsgBox("Please check Model Output files for Errors", , " Not A Number Error")
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Reads variables.var, one "key,value" line each, into the list boxes: T to ListBox1 (time), X
    ''' to ListBox4, Y to ListBox2, Z to ListBox3; other keys are ignored. A value of NaN hides the
    ''' chart area and stops. A line with no comma throws and lands in the Catch.
    ''' </summary>
    Public Sub LoadTime()
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
        ListBox3.Items.Clear()
        ListBox4.Items.Clear()
        Dim fs As System.IO.Stream
        Dim r As System.IO.StreamReader
        Dim s As String
        Dim arr As String()

        Try
            fileName = projorg.actFlderPath + "variables.var"
            '******************************************************************************************************************************
            '************************Open File for Reading of Components*********************************************************
            '***********************************************************************************************************************
            fs = New System.IO.FileStream(fileName, IO.FileMode.OpenOrCreate, IO.FileAccess.Read, IO.FileShare.ReadWrite)
            r = New System.IO.StreamReader(fs)

            s = r.ReadLine
            ' Strings compared with Nothing act as empty in VB, so the loop ends at end of file or
            ' at the first blank line.
            While s <> Nothing Or Trim(s) <> ""
                arr = s.Split(","c)
                If Trim(arr(1)) = "NaN" Then

                    MsgBox("Please Check Input Parameters - Run Model to Fix Output File Errors", , "Not A Number - Error")
                    Chart1.Visible = False
                    TabControl1.Visible = False
                    TabControl2.Visible = False
                    Panel3.Visible = False
                    Splitter1.Visible = False
                    Splitter2.Visible = False
                    r.Close()
                    fs.Close()
                    Exit Sub
                End If
                Select Case arr(0)
                    Case "T"
                        ListBox1.Items.Add(arr(1))
                    Case "X"
                        ListBox4.Items.Add(arr(1))
                    Case "Y"
                        ListBox2.Items.Add(arr(1))
                    Case "Z"
                        ListBox3.Items.Add(arr(1))
                End Select
                s = r.ReadLine
            End While
            r.Close()
            fs.Close()
            ' Both guards are set so that choosing the starting time and Y below does not reload.
            ' ListBox3's handler has no guard, so choosing Z last runs the first thRoutine.
            list1 = True
            list2 = True
            Chart1.Visible = True
            TabControl1.Visible = True
            TabControl2.Visible = True
            Panel3.Visible = True
            Splitter1.Visible = True
            Splitter2.Visible = True
            ListBox1.SelectedIndex = 0
            Dim i As Integer
            Dim temp As String
            ' Picks the first Y value that is zero or more and stores it for all three views; CDbl
            ' throws on a non-numeric entry.
            For i = 0 To ListBox2.Items.Count - 1
                temp = ListBox2.Items(i)
                If CDbl(temp) >= 0 Then
                    ListBox2.SelectedIndex = i
                    yIDX1 = i
                    yIDX2 = i
                    yIDX3 = i
                    Exit For
                End If
            Next
            ListBox3.SelectedIndex = 0
        Catch ex As Exception
            ' The nested Try covers a failure before the reader or stream was created.
            Try
                r.Close()
                fs.Close()
            Catch
            End Try
            MsgBox("Time Variable Error - " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads rows for the selected time from the active view's CSV into the shared dataset.
    ''' Discharge rows go to "Output1" whole; concentration rows must also match the selected Y and
    ''' Z numerically. Risk rows must match the Y text and have Z = 0. Rows.Add takes the split
    ''' fields in column order.
    ''' </summary>
    Public Sub LoadOuput()
        Dim fs As System.IO.Stream
        Dim r As System.IO.StreamReader
        Dim s As String
        Dim arr As String()
        Dim valuesToLoad As Boolean
        Try
            fileName = projorg.actFlderPath + fileName + ".csv"

            fs = New System.IO.FileStream(fileName, IO.FileMode.OpenOrCreate, IO.FileAccess.Read, IO.FileShare.ReadWrite)
            r = New System.IO.StreamReader(fs)

            ' The first line is read as the header. For concentration and risk it is replaced
            ' below by a data line; for discharge it stays in s and is tested like a data row.
            s = r.ReadLine
            Dim i As Object
            Dim rowcount As Long

            If RadioButton3.Checked = False Then
                If RadioButton1.Checked Then
                    rowcount = ListBox3.Items.Count * ListBox2.Items.Count * ListBox4.Items.Count * ListBox1.SelectedIndex - 1
                    For i = 0 To rowcount
                        r.ReadLine()

                    Next

                    s = r.ReadLine()

                Else
                    s = r.ReadLine()
                End If
            End If
            valuesToLoad = False

            While s <> Nothing Or Trim(s) <> ""
                arr = s.Split(","c)

                ' Times are compared as trimmed text, so the CSV time must be written like the
                ' entry in variables.var.
                If Trim(arr(0)) = Trim(ListBox1.SelectedItem) Then
                    If RadioButton3.Checked Then

                        XmlSchemaRamChlorOutput11.Tables("Output1").Rows.Add(arr)
                    Else
                        If RadioButton1.Checked Then
                            If CDbl(arr(2)) = CDbl(ListBox2.SelectedItem) And CDbl(arr(3)) = CDbl(ListBox3.SelectedItem) Then
                                XmlSchemaRamChlorOutput11.Tables("Output").Rows.Add(arr)
                            End If
                        Else
                            If Trim(arr(2)) = Trim(ListBox2.SelectedItem) And CDbl(Trim(arr(3))) = 0 Then
                                XmlSchemaRamChlorOutput11.Tables("Output").Rows.Add(arr)

                            End If
                        End If

                    End If
                    valuesToLoad = True
                Else
                    ' The scan stops at the first row after the selected time block. Rows for
                    ' one time must be contiguous.
                    If valuesToLoad Then Exit While
                End If

                s = r.ReadLine
            End While
            r.Close()
            fs.Close()

        Catch ex As Exception
            If Not r Is Nothing Then r.Close()
            If Not fs Is Nothing Then fs.Close()
            MsgBox("load ouput" + ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Picks the CSV base name from the active view. The first call only clears flagFirst and
    ''' leaves fileName unchanged.
    ''' </summary>
    Public Sub setFile()

        If flagFirst Then
            flagFirst = False
            Exit Sub
        End If
        If RadioButton1.Checked Then
            fileName = "REMChlor"
        ElseIf RadioButton2.Checked Then
            fileName = "Risk"
        Else
            fileName = "Discharge"
        End If

    End Sub

    ''' <summary>
    ''' Copies the visibility of the chart's first five series into the checklist, with setCheck
    ''' raised so ItemCheck ignores these changes. It does nothing until the checklist has its five
    ''' items.
    ''' </summary>
    Public Sub checkSeriesVisible(ByRef cht As Chart)

        If CheckedListBox1.Items.Count < 5 Then Exit Sub
        setCheck = True
        CheckedListBox1.SetItemChecked(0, cht.Series(0).Visible)
        CheckedListBox1.SetItemChecked(1, cht.Series(1).Visible)
        CheckedListBox1.SetItemChecked(2, cht.Series(2).Visible)
        CheckedListBox1.SetItemChecked(3, cht.Series(3).Visible)
        CheckedListBox1.SetItemChecked(4, cht.Series(4).Visible)
        setCheck = False


    End Sub

    ''' <summary>
    ''' CheckedChanged fires for both the button being cleared and the one being set, so only the
    ''' newly checked button acts. After the first load, it restores this view's Y, Z and time
    ''' indices. It calls thRoutine directly only when the time index is already right; otherwise
    ''' setting ListBox1's index reloads through that list's handler.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            Chart2.Visible = True
            Chart1.Visible = False
            Chart3.Visible = False
            checkSeriesVisible(Chart2)
            setFile()
            If list1 = False Then
                ListBox2.SelectedIndex = yIDX2
                ListBox3.SelectedIndex = zIDX2
                If ListBox1.SelectedIndex = yrIDX2 Then
                    thRoutine()
                Else
                    ListBox1.SelectedIndex = yrIDX2

                End If
            End If
        End If

    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then
            Chart2.Visible = False
            Chart1.Visible = False
            Chart3.Visible = True
            checkSeriesVisible(Chart3)
            setFile()
            If list1 = False Then
                ListBox2.SelectedIndex = yIDX3
                ListBox3.SelectedIndex = zIDX3
                If ListBox1.SelectedIndex = yrIDX3 Then
                    thRoutine()
                Else
                    ListBox1.SelectedIndex = yrIDX3
                End If
            End If
        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            Chart2.Visible = False
            Chart1.Visible = True
            Chart3.Visible = False
            checkSeriesVisible(Chart1)
            setFile()
            If list1 = False Then
                ListBox2.SelectedIndex = yIDX1
                ListBox3.SelectedIndex = zIDX1
                If ListBox1.SelectedIndex = yrIDX1 Then
                    thRoutine()
                Else
                    ListBox1.SelectedIndex = yrIDX1
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' After the first change, reloads the data and stores the new time index for the active view;
    ''' the first change, made by LoadTime, only clears list1.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        If list1 = False Then
            thRoutine()
            If RadioButton1.Checked Then
                yrIDX1 = ListBox1.SelectedIndex
            ElseIf RadioButton2.Checked Then
                yrIDX2 = ListBox1.SelectedIndex
            ElseIf RadioButton3.Checked Then
                yrIDX3 = ListBox1.SelectedIndex
            End If
        End If
        list1 = False
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        If list2 = False Then
            thRoutine()
            If RadioButton1.Checked Then
                yIDX1 = ListBox2.SelectedIndex
            ElseIf RadioButton2.Checked Then
                yIDX2 = ListBox2.SelectedIndex
            ElseIf RadioButton3.Checked Then
                yIDX3 = ListBox2.SelectedIndex
            End If
        End If
        list2 = False
    End Sub

    ''' <summary>
    ''' With no guard flag, any Z change reloads, including the first selection made by LoadTime.
    ''' </summary>
    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        thRoutine()
        If RadioButton1.Checked Then
            zIDX1 = ListBox3.SelectedIndex
        ElseIf RadioButton2.Checked Then
            zIDX2 = ListBox3.SelectedIndex
        ElseIf RadioButton3.Checked Then
            zIDX3 = ListBox3.SelectedIndex
        End If
    End Sub

    ''' <summary>
    ''' ItemCheck is raised before the check state changes, so an Unchecked state here means the
    ''' item is about to be checked and its series is shown.
    ''' </summary>
    Private Sub setDataChecked(ByVal cht As Chart, ByVal itm As Integer)
        If CheckedListBox1.GetItemCheckState(itm) = CheckState.Unchecked Then
            cht.Series(itm).Visible = True
        Else
            cht.Series(itm).Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Toggles a series on the active view's chart. The series is taken from the list's selected
    ''' index, which matches the clicked row when a click both selects and checks it.
    ''' </summary>
    Private Sub CheckedListBox1_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles CheckedListBox1.ItemCheck
        If setCheck = True Then Exit Sub
        If CheckedListBox1.Items.Count = 5 Then
            If Firstflag = True Then
                Firstflag = False
                Exit Sub
            End If

            Select Case CheckedListBox1.SelectedIndex
                Case 0
                    If RadioButton1.Checked Then
                        setDataChecked(Chart1, 0)

                    ElseIf RadioButton2.Checked Then
                        setDataChecked(Chart2, 0)


                    ElseIf RadioButton3.Checked Then
                        setDataChecked(Chart3, 0)


                    End If
                Case 1
                    If RadioButton1.Checked Then
                        setDataChecked(Chart1, 1)


                    ElseIf RadioButton2.Checked Then
                        setDataChecked(Chart2, 1)


                    ElseIf RadioButton3.Checked Then
                        setDataChecked(Chart3, 1)


                    End If
                Case 2
                    If RadioButton1.Checked Then
                        setDataChecked(Chart1, 2)

                    ElseIf RadioButton2.Checked Then
                        setDataChecked(Chart2, 2)

                    ElseIf RadioButton3.Checked Then
                        setDataChecked(Chart3, 2)

                    End If
                Case 3
                    If RadioButton1.Checked Then
                        setDataChecked(Chart1, 3)

                    ElseIf RadioButton2.Checked Then
                        setDataChecked(Chart2, 3)

                    ElseIf RadioButton3.Checked Then
                        setDataChecked(Chart3, 3)

                    End If
                Case 4
                    If RadioButton1.Checked Then
                        setDataChecked(Chart1, 4)

                    ElseIf RadioButton2.Checked Then
                        setDataChecked(Chart2, 4)

                    ElseIf RadioButton3.Checked Then
                        setDataChecked(Chart3, 4)

                    End If
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Print colors are set only on Chart1, not on the risk or discharge charts.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            Chart1.Printer.ForceColors = True
        Else
            Chart1.Printer.ForceColors = False
        End If

    End Sub

End Class
