' A ChartFX form that plots one time slice of model output as a grid of values, one series per Y
' value and one point per X value. Load reads variables.var into four list boxes (T times, X, Y
' and Z values); thRoutine then redraws through setFile, LoadOuput, setChartTitles, loadChartData
' and setSerKey in that order. setFile must run before LoadOuput, which turns fileName into a
' path, and setChartTitles must run before loadChartData, which reads the column dataInt. The
' list1, list2, rButt and rButt2 flags make the first selection or check event skip its redraw.
Imports SoftwareFX.ChartFX

Public Class RamChlorOutCountour

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' arr must hold at least four names: Load and setChartTitles read indexes 0 to 3 for radio
    ''' labels and table column names.
    ''' </summary>
    Public Sub New(ByVal p As VleachGUI.ProjectOrg, ByVal arr() As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        projorg = p
        arrName = arr
        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

#Region "Declarations"
    Public projorg As ProjectOrg
    Public fileName As String
    Public arrName() As String
    Private GridColor As System.Drawing.Color
    Private PColor As System.Drawing.Color
    Private APColor As System.Drawing.Color
    Private MinLast As Double
    Private MaxLast As Double
    Private XMinLast As Double
    Private XMaxLast As Double
    Public list1 As Boolean = True
    Public list2 As Boolean = True
    Public list3 As Boolean = True
    Public rButt As Boolean = True
    Public rButt2 As Boolean = True
    Public dataInt As Integer
#End Region

    ''' <summary>
    ''' Load runs LoadTime, whose setting of ListBox3 draws the first chart through its event
    ''' handler.
    ''' </summary>
    Private Sub RamChlorOutCountour_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With Chart1
            .MenuBar = True
            .Printer.ForceColors = True
            .ToolBar = True
            ' Toolbar index 15 is removed before index 0, so 15 still refers to the item's
            ' original position; removing 0 first would shift every later item down by one.
            .MenuBarObj.RemoveAt(4, 1)
            .ToolBarObj.RemoveAt(15, 1)
            .ToolBarObj.RemoveAt(0, 1)
            .Axis(3).Position = 0
        End With
        GridColor = Color.Green
        PColor = Color.White
        APColor = Color.Red
        Chart1.Gallery = 18
        RadioButton4.Text = arrName(0)
        RadioButton5.Text = arrName(1)
        RadioButton6.Text = arrName(2)
        RadioButton7.Text = arrName(3)
        LoadTime()
        ' These are zeroed after the first draw; thRoutine reads them back from the chart axes
        ' before every later redraw anyway.
        MinLast = 0.0
        MaxLast = 0.0
        XMinLast = 0.0
        XMaxLast = 0.0
    End Sub
    ''' <summary>
    ''' Redraws the chart for the current selections, first saving the current axis ranges so
    ''' loadChartData can restore them when CheckBox2 is checked. Any exception from the whole
    ''' sequence ends in the single "Not A Number" message.
    ''' </summary>
    Public Sub thRoutine()
        Try
            MinLast = Chart1.AxisY.Min
            MaxLast = Chart1.AxisY.Max
            XMinLast = Chart1.AxisX.Min
            XMaxLast = Chart1.AxisX.Max
            setFile()
            Me.XmlSchemaRamChlorOutput11.Clear()
            Chart1.ClearData(7)
            LoadOuput()
            setChartTitles()
            loadChartData()
            setSerKey()
        Catch
            MsgBox("Please check Model Output files for Errors", MsgBoxStyle.OkOnly, " Not A Number Error")
        End Try
    End Sub
    ''' <summary>
    ''' If neither radio button is checked, fileName keeps whatever it held before, which LoadOuput
    ''' then extends.
    ''' </summary>
    Public Sub setFile()
        Select Case True
            Case RadioButton1.Checked
                fileName = "REMChlor"
            Case RadioButton2.Checked
                fileName = "Risk"
        End Select
    End Sub
    ''' <summary>
    ''' Each dataset row is placed in series kk and point jj, with kk advancing per row and wrapping
    ''' at the Y count. With three Y values, rows 0 to 5 fill (0,0),(1,0),(2,0),(0,1),(1,1),(2,1),
    ''' so rows must list Y fastest within each X.
    ''' </summary>
    Public Sub loadChartData()
        Dim NS, NV, k, c, b As Integer
        NS = ListBox2.Items.Count ' number of series
        NV = ListBox4.Items.Count
        Chart1.OpenData(COD.Values, NS, NV)
        Chart1.OpenData(COD.XValues, NS, NV)
        Dim kk As Integer = 0
        Dim jj As Integer = 0
        Dim vv As Double = 0.0
        For Each dr As XMLSchemaRamChlorOutput1.OutputRow In XmlSchemaRamChlorOutput11.Tables(0).Rows
            ' vv starts at 0, so if every value is negative the Y axis maximum stays 0.
            If dr(dataInt) > vv Then vv = dr(dataInt)

            Chart1.Value(kk, jj) = dr(dataInt)
            Chart1.XValue(kk, jj) = dr(1)
            Chart1.Point(kk, jj).Color = GridColor

            kk = kk + 1
            If kk = ListBox2.Items.Count Then
                jj = jj + 1
                kk = 0
            End If
        Next
        Chart1.CloseData(COD.Values)
        Chart1.CloseData(COD.XValues)
        ' Unchecked: axes span from 0 to the data maximum and to the last X, and these become the
        ' saved ranges. Checked: the ranges captured by thRoutine are put back, keeping the user's
        ' current scale.
        If Not CheckBox2.Checked Then
            Chart1.AxisY.Min = 0
            Chart1.AxisY.Max = vv
            Chart1.AxisX.Min = 0
            ' The last X in the list is taken as the axis end, so X values in variables.var must
            ' be listed in ascending order. The model writes them with a point.
            Chart1.AxisX.Max = Double.Parse(ListBox4.Items(ListBox4.Items.Count - 1), Globalization.CultureInfo.InvariantCulture)
            MaxLast = vv
            MinLast = 0
            XMaxLast = Double.Parse(ListBox4.Items(ListBox4.Items.Count - 1), Globalization.CultureInfo.InvariantCulture)
            XMinLast = 0
        Else
            Chart1.AxisY.Max = MaxLast
            Chart1.AxisY.Min = MinLast
            Chart1.AxisX.Max = XMaxLast
            Chart1.AxisX.Min = XMinLast
        End If
        Chart1.Series(0).Color = PColor

        Chart1.Series(0).AlternateColor = APColor

        Chart1.UserLegendBoxObj.AutoSize = True
        Chart1.UserLegendBox = True
        Chart1.UserLegendBoxObj.AutoContourLabels = True
    End Sub
    ''' <summary>
    ''' Reads variables.var lines of the form key,value into the list boxes: T to ListBox1, X to
    ''' ListBox4, Y to ListBox2, Z to ListBox3. Lines with other keys are ignored.
    ''' </summary>
    Public Sub LoadTime()
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
        ListBox3.Items.Clear()
        ListBox4.Items.Clear()
        ' Add Items to File
        Dim strline As String
        Dim value() As String
        Dim fstrm1 As System.IO.Stream
        Dim s1 As System.IO.StreamReader
        Dim dVal As Double
        Dim k As Integer
        Try
            fileName = projorg.actFlderPath & "variables.var"
            fstrm1 = New System.IO.FileStream(fileName, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.ReadWrite)
            s1 = New System.IO.StreamReader(fstrm1)
            strline = s1.ReadLine
            ' VB treats Nothing and "" as equal, so reading stops at end of file or at the first
            ' blank line.
            Do Until strline = vbNullString And Trim(strline) = ""
                ' A line without a comma makes value(1) fail; the catch below reports it as a time
                ' variable error.
                value = strline.Split(",")

                ' A NaN value hides the chart and its panels and stops loading with the list boxes
                ' only partly filled.
                If Trim(value(1)) = "NaN" Then
                    MsgBox("Please Check Input Parameters - Run Model to Fix Output File Errors", MsgBoxStyle.OkOnly, "Not A Number - Error")

                    Chart1.Visible = False
                    TabControl1.Visible = False
                    TabControl2.Visible = False
                    Panel1.Visible = False
                    Splitter1.Visible = False

                    s1.Close()
                    fstrm1.Close()
                    Exit Sub
                End If

                Select Case value(0)

                    Case "T"

                        ListBox1.Items.Add(value(1))

                    Case "X"

                        ListBox4.Items.Add(value(1))

                    Case "Y"

                        ListBox2.Items.Add(value(1))

                    Case "Z"

                        ListBox3.Items.Add(value(1))

                End Select
                strline = s1.ReadLine
            Loop

            s1.Close()
            fstrm1.Close()
            ' Setting the flags before the selections below makes ListBox1 and ListBox2 skip their
            ' first redraw; ListBox3, which has no flag, triggers it.
            list1 = True
            list2 = True
            Chart1.Visible = True
            TabControl1.Visible = True
            TabControl2.Visible = True
            Panel1.Visible = True
            Splitter1.Visible = True
            ListBox1.SelectedIndex = 0
            ' Selects the first non-negative Y value; if there is none, ListBox2 keeps no
            ' selection.
            For k = 0 To ListBox2.Items.Count - 1 Step 1
                Dim str As String = ListBox2.Items(k)

                If CType(str, Double) >= 0 Then

                    ListBox2.SelectedIndex = k
                    Exit For
                End If
            Next
            ListBox3.SelectedIndex = 0
        Catch ex As Exception
            Try
                s1.Close()
                fstrm1.Close()
            Catch
            End Try
            MsgBox("Time Variable Error - " & ex.Message)
        End Try

        TabControl1.Visible = True
        Panel1.Visible = True
        Panel2.Visible = True
        Splitter1.Visible = True
        ' With a single Y value the side panels are hidden.
        If ListBox2.Items.Count = 1 Then
            TabControl1.Visible = False
            Panel1.Visible = False
            Panel2.Visible = False
            Splitter1.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' dataInt is the output column plotted: 4 to 7 for the four named components, 8 for the total.
    ''' RadioButton1 picks concentration wording, otherwise risk wording.
    ''' </summary>
    Public Sub setChartTitles()
        Select Case True
            Case RadioButton4.Checked
                dataInt = 4
                If RadioButton1.Checked = True Then
                    Chart1.Titles(0).Text = RadioButton4.Text & " Concentration"
                Else
                    Chart1.Titles(0).Text = RadioButton4.Text & " Cancer Risk Factor"
                End If
            Case RadioButton5.Checked
                dataInt = 5
                If RadioButton1.Checked = True Then
                    Chart1.Titles(0).Text = RadioButton5.Text & " Concentration"
                Else
                    Chart1.Titles(0).Text = RadioButton5.Text & " Cancer Risk Factor"
                End If
            Case RadioButton6.Checked
                dataInt = 6
                If RadioButton1.Checked = True Then
                    Chart1.Titles(0).Text = RadioButton6.Text & " Concentration"
                Else
                    Chart1.Titles(0).Text = RadioButton6.Text & " Cancer Risk Factor"
                End If
            Case RadioButton7.Checked
                dataInt = 7
                If RadioButton1.Checked = True Then
                    Chart1.Titles(0).Text = RadioButton7.Text & " Concentration"
                Else
                    Chart1.Titles(0).Text = RadioButton7.Text & " Cancer Risk Factor"
                End If
            Case RadioButton8.Checked
                dataInt = 8
                If RadioButton1.Checked = True Then
                    Chart1.Titles(0).Text = RadioButton8.Text & " Concentration"
                Else
                    Chart1.Titles(0).Text = RadioButton8.Text & " Cancer Risk Factor"
                End If

        End Select

        ' Table columns are renamed on each redraw so they follow arrName and the chosen output.
        If RadioButton1.Checked Then
            Chart1.UserLegendBoxObj.Titles(0).Text = "Units = µg/L"
            XmlSchemaRamChlorOutput11.Tables(0).Columns(4).ColumnName = arrName(0)
            XmlSchemaRamChlorOutput11.Tables(0).Columns(5).ColumnName = arrName(1)
            XmlSchemaRamChlorOutput11.Tables(0).Columns(6).ColumnName = arrName(2)
            XmlSchemaRamChlorOutput11.Tables(0).Columns(7).ColumnName = arrName(3)
            XmlSchemaRamChlorOutput11.Tables(0).Columns(8).ColumnName = "Total Concentration"
            Chart1.Titles(1).Text = "Time = " & Trim(ListBox1.SelectedItem) & _
            " Years,  Z = " & Trim(ListBox3.SelectedItem) & " Meters"
        Else
            Chart1.UserLegendBoxObj.Titles(0).Text = "Cancer Risk Factor"
            XmlSchemaRamChlorOutput11.Tables(0).Columns(4).ColumnName = arrName(0)
            XmlSchemaRamChlorOutput11.Tables(0).Columns(5).ColumnName = arrName(1)
            XmlSchemaRamChlorOutput11.Tables(0).Columns(6).ColumnName = arrName(2)
            XmlSchemaRamChlorOutput11.Tables(0).Columns(7).ColumnName = arrName(3)
            XmlSchemaRamChlorOutput11.Tables(0).Columns(8).ColumnName = "Total Risk"
            ' The risk branch always shows Z as 0 because LoadOuput keeps only rows with Z equal
            ' to 0 in that mode.
            Chart1.Titles(1).Text = "Time = " & Trim(ListBox1.SelectedItem) & _
             " Years,  Z = 0.000 Meters"
        End If

        Chart1.UserLegendBoxObj.Titles(0).Font = Chart1.Titles(1).Font
    End Sub
    ''' <summary>
    ''' Legend keys are the Y values, one per series; any error here is ignored.
    ''' </summary>
    Public Sub setSerKey()
        Dim k As Integer
        Try
            Chart1.RightGap = 70
            For k = 0 To ListBox2.Items.Count - 1
                Chart1.SerKey(k) = ListBox2.Items(k)
            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Appends the matching rows of fileName.csv to the dataset. The first line read is skipped as
    ''' a header. Only rows whose first field equals the selected time are kept, and reading stops
    ''' at the first non-matching row after a match.
    ''' </summary>
    Public Sub LoadOuput()
        Dim value() As String
        Dim fstrm1 As System.IO.Stream
        Dim pos As Long
        Dim orow(8) As Object
        Dim s1 As System.IO.StreamReader
        Dim indLine() As Object
        Dim track As Boolean
        Dim strline As String
        Dim Key1 As Object
        Dim dkey As Object
        Try
            fileName = projorg.actFlderPath & fileName & ".csv"
            fstrm1 = New System.IO.FileStream(fileName, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.ReadWrite)
            s1 = New System.IO.StreamReader(fstrm1)
            strline = s1.ReadLine
            dkey = 0
            ReDim indLine(8)
            If RadioButton1.Checked Then
                ' Skips every row for earlier times, assuming each time has exactly Z*Y*X rows.
                ' With 2 Z, 3 Y, 4 X and time index 2, pos is 47, so 48 lines are skipped and the
                ' next read is the first row of that time. Index 0 gives -1 and skips nothing.
                pos = (ListBox3.Items.Count * ListBox2.Items.Count * ListBox4.Items.Count * ListBox1.SelectedIndex) - 1
                For Key1 = 0 To pos Step 1
                    s1.ReadLine()
                Next
                strline = s1.ReadLine
            Else
                strline = s1.ReadLine
            End If
            track = False
            Do Until strline = vbNullString And Trim(strline) = ""
                value = strline.Split(",")
                If Trim(value(0)) = Trim(ListBox1.SelectedItem) Then
                    If RadioButton1.Checked Then
                        If CType(value(3), Double) = CType(ListBox3.SelectedItem, Double) Then
                            ' The split strings are handed straight to the dataset, so the line's
                            ' field count must fit the table's columns.
                            Me.XmlSchemaRamChlorOutput11.Tables("Output").Rows.Add(value)
                        End If
                    Else
                        If CType(value(3), Double) = 0.0 Then
                            Me.XmlSchemaRamChlorOutput11.Tables("Output").Rows.Add(value)
                        End If
                    End If
                    track = True
                Else
                    If track = True Then Exit Do
                End If
                strline = s1.ReadLine
            Loop
            s1.Close()
            fstrm1.Close()
        Catch ex As Exception
            If Not s1 Is Nothing Then s1.Close()
            If Not fstrm1 Is Nothing Then fstrm1.Close()
            MsgBox("load ouput" & ex.Message)
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' The flag is cleared on every call, so only the first change after LoadTime is skipped.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        If list1 = False Then thRoutine()
        list1 = False
    End Sub
    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        If (list2 = False) Then thRoutine()
        list2 = False
    End Sub
    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        thRoutine()
    End Sub
    ''' <summary>
    ''' The dotted line style is only set when checking; unchecking turns borders off but leaves the
    ''' style.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Try
            Dim s As SoftwareFX.ChartFX.GalleryObj.Surface = Chart1.GalleryObj
            If CheckBox1.Checked Then
                s.ShowBorders = True
                Chart1.LineStyle = Drawing2D.DashStyle.Dot
            Else
                s.ShowBorders = False

            End If
        Catch ex As Exception
        End Try
    End Sub
#Region "Visible Radio Buttons"
    ''' <summary>
    ''' Unlike RadioButton5 to 8, this handler skips its first event whatever the check state.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        Select Case True
            Case (rButt)
                rButt = False
            Case RadioButton4.Checked
                thRoutine()
        End Select
    End Sub
    ''' <summary>
    ''' CheckedChanged fires for both the newly checked and the unchecked button, so the Checked
    ''' test keeps a switch to a single redraw.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked Then thRoutine()
    End Sub
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked Then thRoutine()
    End Sub
    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        If RadioButton7.Checked Then thRoutine()
    End Sub
    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        If RadioButton8.Checked Then thRoutine()
    End Sub
#End Region
    ''' <summary>
    ''' GridColor colours each point, PColor the series colour and APColor its alternate colour;
    ''' each choice redraws at once.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            GridColor = ColorDialog1.Color
            Button2.BackColor = ColorDialog1.Color
            thRoutine()
        End If
    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If ColorDialog2.ShowDialog = Windows.Forms.DialogResult.OK Then
            PColor = ColorDialog2.Color
            Button3.BackColor = ColorDialog2.Color
            thRoutine()
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If ColorDialog3.ShowDialog = Windows.Forms.DialogResult.OK Then
            APColor = ColorDialog3.Color
            Button4.BackColor = ColorDialog3.Color
            thRoutine()
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Chart1.ShowPropertiesDialog(Chart1.AxisX, 2)
    End Sub

    ''' <summary>
    ''' RadioButton2 has no handler; switching to it is caught here as RadioButton1 unchecking, the
    ''' Else branch. Each change sets a Y label format and redraws, after rButt2 has skipped the
    ''' first event.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Select Case True
            Case (rButt2)
                rButt2 = False
            Case RadioButton1.Checked
                Chart1.AxisY.LabelsFormat.Format = 1
                thRoutine()
            Case Else
                Chart1.AxisY.LabelsFormat.Format = 3
                thRoutine()
        End Select

    End Sub

End Class
