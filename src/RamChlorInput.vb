' Edits the input parameters of a REMChlor run, which are held in a typed XML dataset, then runs
' an external solver and loads its results. On load the dataset is read from the project's
' retrieve path, and 36 rate-constant text boxes (four components, three zones, three time
' periods) are filled from the RateConst table. Each box's TextChanged handler writes edits back
' to the matching row. A run commits pending edits and validates them, writes an .inp file and a
' batch file into the project folder, then runs the batch and waits for it. LoadOuput parses the
' solver's risk.out text into a second dataset, which saveParametersOut writes as XML, while
' senders, saveflag and cancelFlag coordinate closing with the main MDI window.
Imports System.IO
Imports System.Data
Imports ADODB
Public Class RamChlorInput
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Supplies the paths used throughout. actRetrievePath is read at load and actPath is where
    ''' saveParameters writes. actFlderPath with actName forms the folder and base name for the
    ''' .inp, .out, .BAT and risk files.
    ''' </summary>
    Public projOrg As ProjectOrg
    ''' <summary>
    ''' The main window whose menu items, file list and closeproject routine this form uses.
    ''' </summary>
    Public mdiForm As MIDImainAPP
    ''' <summary>
    ''' Read only by closeProj, where False makes it ask whether to save; Load resets it to False.
    ''' </summary>
    Public saveflag As Boolean
    ''' <summary>
    ''' Set to True when the save dialog in closeProj is cancelled.
    ''' </summary>
    Public cancelFlag As Boolean
    ''' <summary>
    ''' Holds "Me" while a close should be intercepted and routed through the main window, and "Me1"
    ''' once that has happened so the next close goes through; see RamChlorInput_Closing.
    ''' </summary>
    Public senders As String
    Public mythread As System.Threading.Thread

    Public Sub New(ByVal porg As ProjectOrg, ByVal mdi As MIDImainAPP)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        projOrg = porg
        mdiForm = mdi
        'Add any initialization after the InitializeComponent() call

    End Sub

    Public OutPut As RamChlorOuput

    Private Sub RamChlorInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        saveflag = False
        cancelFlag = False
        senders = "Me"
        ' This must come before setRateConstant, because the boxes are filled from the RateConst
        ' rows this read loads.
        readXMLdata(projOrg.actRetrievePath, XmlSchemaRamChlorINIT1)
        ' While this form is loaded, two menu items on the main window are disabled and one is
        ' enabled.
        mdiForm.MenuItem21.Enabled = False
        mdiForm.MenuItem3.Enabled = False
        mdiForm.MenuItem19.Enabled = True
        setRateConstant()
    End Sub
    ''' <summary>
    ''' Copies each RateConst row into the text box named TB followed by the component digit, the
    ''' zone and the time period; for example Component "C2", Zone 3, TimePeriod 1 goes to TB231.
    ''' Rows with another component, or with a zone or period outside 1 to 3, are skipped, and a
    ''' later duplicate row overwrites an earlier one. Each assignment raises that box's TextChanged
    ''' handler, which writes back through updateRate only if the parsed text differs from the row.
    ''' </summary>
    Public Sub setRateConstant()
        Dim curRow As VleachGUI.XMLSchemaRamChlorINIT.RateConstRow
        For Each curRow In XmlSchemaRamChlorINIT1.Tables("RateConst").Rows
            If curRow.Component = "C1" Then
                If curRow.Zone = 1 And curRow.TimePeriod = 1 Then
                    TB111.Text = curRow.RateConstant
                ElseIf curRow.Zone = 1 And curRow.TimePeriod = 2 Then
                    TB112.Text = curRow.RateConstant
                ElseIf curRow.Zone = 1 And curRow.TimePeriod = 3 Then
                    TB113.Text = curRow.RateConstant
                ElseIf curRow.Zone = 2 And curRow.TimePeriod = 1 Then
                    TB121.Text = curRow.RateConstant
                ElseIf curRow.Zone = 2 And curRow.TimePeriod = 2 Then
                    TB122.Text = curRow.RateConstant
                ElseIf curRow.Zone = 2 And curRow.TimePeriod = 3 Then
                    TB123.Text = curRow.RateConstant
                ElseIf curRow.Zone = 3 And curRow.TimePeriod = 1 Then
                    TB131.Text = curRow.RateConstant
                ElseIf curRow.Zone = 3 And curRow.TimePeriod = 2 Then
                    TB132.Text = curRow.RateConstant
                ElseIf curRow.Zone = 3 And curRow.TimePeriod = 3 Then
                    TB133.Text = curRow.RateConstant
                End If
            ElseIf curRow.Component = "C2" Then
                If curRow.Zone = 1 And curRow.TimePeriod = 1 Then
                    TB211.Text = curRow.RateConstant
                ElseIf curRow.Zone = 1 And curRow.TimePeriod = 2 Then
                    TB212.Text = curRow.RateConstant
                ElseIf curRow.Zone = 1 And curRow.TimePeriod = 3 Then
                    TB213.Text = curRow.RateConstant
                ElseIf curRow.Zone = 2 And curRow.TimePeriod = 1 Then
                    TB221.Text = curRow.RateConstant
                ElseIf curRow.Zone = 2 And curRow.TimePeriod = 2 Then
                    TB222.Text = curRow.RateConstant
                ElseIf curRow.Zone = 2 And curRow.TimePeriod = 3 Then
                    TB223.Text = curRow.RateConstant
                ElseIf curRow.Zone = 3 And curRow.TimePeriod = 1 Then
                    TB231.Text = curRow.RateConstant
                ElseIf curRow.Zone = 3 And curRow.TimePeriod = 2 Then
                    TB232.Text = curRow.RateConstant
                ElseIf curRow.Zone = 3 And curRow.TimePeriod = 3 Then
                    TB233.Text = curRow.RateConstant
                End If
            ElseIf curRow.Component = "C3" Then
                If curRow.Zone = 1 And curRow.TimePeriod = 1 Then
                    TB311.Text = curRow.RateConstant
                ElseIf curRow.Zone = 1 And curRow.TimePeriod = 2 Then
                    TB312.Text = curRow.RateConstant
                ElseIf curRow.Zone = 1 And curRow.TimePeriod = 3 Then
                    TB313.Text = curRow.RateConstant
                ElseIf curRow.Zone = 2 And curRow.TimePeriod = 1 Then
                    TB321.Text = curRow.RateConstant
                ElseIf curRow.Zone = 2 And curRow.TimePeriod = 2 Then
                    TB322.Text = curRow.RateConstant
                ElseIf curRow.Zone = 2 And curRow.TimePeriod = 3 Then
                    TB323.Text = curRow.RateConstant
                ElseIf curRow.Zone = 3 And curRow.TimePeriod = 1 Then
                    TB331.Text = curRow.RateConstant
                ElseIf curRow.Zone = 3 And curRow.TimePeriod = 2 Then
                    TB332.Text = curRow.RateConstant
                ElseIf curRow.Zone = 3 And curRow.TimePeriod = 3 Then
                    TB333.Text = curRow.RateConstant
                End If
            ElseIf curRow.Component = "C4" Then
                If curRow.Zone = 1 And curRow.TimePeriod = 1 Then
                    TB411.Text = curRow.RateConstant
                ElseIf curRow.Zone = 1 And curRow.TimePeriod = 2 Then
                    TB412.Text = curRow.RateConstant
                ElseIf curRow.Zone = 1 And curRow.TimePeriod = 3 Then
                    TB413.Text = curRow.RateConstant
                ElseIf curRow.Zone = 2 And curRow.TimePeriod = 1 Then
                    TB421.Text = curRow.RateConstant
                ElseIf curRow.Zone = 2 And curRow.TimePeriod = 2 Then
                    TB422.Text = curRow.RateConstant
                ElseIf curRow.Zone = 2 And curRow.TimePeriod = 3 Then
                    TB423.Text = curRow.RateConstant
                ElseIf curRow.Zone = 3 And curRow.TimePeriod = 1 Then
                    TB431.Text = curRow.RateConstant
                ElseIf curRow.Zone = 3 And curRow.TimePeriod = 2 Then
                    TB432.Text = curRow.RateConstant
                ElseIf curRow.Zone = 3 And curRow.TimePeriod = 3 Then
                    TB433.Text = curRow.RateConstant
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Clear runs only after the file opens. If the open fails, d keeps its earlier contents. A read
    ''' error is shown in a message, so a missing file is reported before the form shows whatever d
    ''' already held.
    ''' </summary>
    Public Sub readXMLdata(ByVal filename As String, ByVal d As DataSet)
        Dim ObjStreamReader As System.IO.Stream
        Try
            ObjStreamReader = New System.IO.FileStream(filename, System.IO.FileMode.Open)
            ' Clearing just before the read keeps rows from an earlier load from mixing with the
            ' file's rows.
            d.Clear()
            d.ReadXml(ObjStreamReader)
            ObjStreamReader.Close()
        Catch ex As Exception
            ' ObjStreamReader is still Nothing when the FileStream constructor itself threw, so it
            ' is only closed when it was opened.
            If Not ObjStreamReader Is Nothing Then ObjStreamReader.Close()
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Reads risk.out from the project folder line by line into the output dataset. A line whose
    ''' text before the first "=" trims to "variables" starts a block: the next line's 20 characters
    ''' from index 9 are parsed as a time with the invariant culture and added as an OutTime row.
    ''' Every other line is split on spaces, its empty pieces are dropped, and it is added as an
    ''' Output row whose first cell is that time. Rows are added to whatever the tables already
    ''' hold, since nothing is cleared first.
    ''' </summary>
    Public Sub LoadOuput()
        Dim str, tmp As String
        Dim txtParts() As String
        Dim j, i As Object
        Dim dum(0) As Object
        Dim OutputArray(8) As Object
        str = projOrg.actFlderPath & "risk.out"
        ' FileShare.ReadWrite lets the file be opened even while another process still has it open
        ' for writing.
        Dim fs As New FileStream(str, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
        Dim objStreamReader As New StreamReader(fs)
        Dim line As String = objStreamReader.ReadLine()
        i = 0
        Dim newArray(8) As Object

        ' In VB a String compared with Nothing is compared with "", so the loop ends at the end of
        ' the file or at the first empty line. A line of only spaces still passes, because line
        ' itself is not "".
        While line <> Nothing Or Trim(line) <> ""
            Try
                i = i + 1
                txtParts = Split(line, "=")

                If Trim(txtParts(0)) = "variables" Then
                    line = objStreamReader.ReadLine()
                    ' dum(0) keeps this time until the next "variables" line, and every data row
                    ' in between is stamped with it.
                    dum(0) = Double.Parse(line.Substring(9, 20), Globalization.CultureInfo.InvariantCulture)
                    XmlSchemaRamChlorOutput11.Tables("OutTime").Rows.Add(dum)
                Else
                    Try
                        txtParts = Split(line, " ")
                        j = 1
                        ' newArray has nine slots: the block time and up to eight values. A ninth
                        ' value throws and is reported by the inner Catch. It starts empty for each
                        ' line, so a shorter line leaves no values of the line before.
                        ReDim newArray(8)
                        newArray(0) = dum(0)
                        ' Example: " 2.5   0.1 7" splits on single spaces into pieces that include
                        ' empty strings. Those are skipped, giving newArray = {time, "2.5", "0.1",
                        ' "7", Nothing, ...}.
                        For Each tmp In txtParts
                            If Trim(tmp).Length > 0 Then
                                newArray(j) = tmp
                                j = j + 1
                            End If
                        Next
                        XmlSchemaRamChlorOutput11.Tables("Output").Rows.Add(newArray)
                    Catch ex As Exception
                        MsgBox(ex.Message, , "File Load Error")
                    End Try
                End If
                ' Reading the next line comes after both branches inside the outer Try. A failure
                ' on a data line is caught by the inner Try, so the reader still moves past that
                ' line.
                line = objStreamReader.ReadLine()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End While
        objStreamReader.Close()
        fs.Close()


    End Sub
    ''' <summary>
    ''' Splits a trimmed line on spaces into a nine-slot array: index 0 is Time, and the nonblank
    ''' pieces follow as Doubles from index 1. Example: Time 10 and "1.5  2" give {10, 1.5, 2,
    ''' Nothing, ...}. If a piece is not numeric, or there are more than eight pieces, a message is
    ''' shown and the function returns Nothing.
    ''' </summary>
    Public Function SplitForDB(ByVal Time As Double, ByVal FileLine As String) As System.Array
        Dim txtparts() As String
        Dim tmp As String
        Dim j As Object
        Dim dum(8) As Object
        Try
            Dim outputData As String = Trim(FileLine)
            txtparts = Split(outputData, " ")
            j = 1
            dum(0) = (Time)
            For Each tmp In txtparts
                If tmp.Length > 0 Then
                    dum(j) = CDbl(tmp)
                    j = j + 1
                End If
            Next
            Return dum

        Catch ex As Exception
            MsgBox(ex.Message, , "File Load Error")
        End Try


    End Function
    ''' <summary>
    ''' RamInputFile.WriteInp writes the input file. The path built here must match the one
    ''' createBAT feeds to the solver as standard input.
    ''' </summary>
    Public Sub MakeINPFile()
        Dim BioInput As New RamInputFile()
        BioInput.WriteInp(XmlSchemaRamChlorINIT1, projOrg.actFlderPath & projOrg.actName & ".inp")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        saveParameters()
    End Sub

    Public Sub saveParameters()

        ' Selecting PictureBox1 moves focus off the box being edited, so its Leave handler runs
        ' and its binding pushes the value before EndCurrentEdit commits the current row.
        PictureBox1.Select()

        Me.BindingContext(XmlSchemaRamChlorINIT1).EndCurrentEdit()
        Dim strInputFile As String = projOrg.actPath
        Dim ObjStreamWriter As System.IO.Stream
        ' FileMode.Create replaces any file at actPath. There is no Try here, so a failed write
        ' propagates to the caller.
        ObjStreamWriter = New System.IO.FileStream(strInputFile, FileMode.Create, FileAccess.Write)
        XmlSchemaRamChlorINIT1.WriteXml(ObjStreamWriter)
        ObjStreamWriter.Close()

    End Sub

    ''' <summary>
    ''' The order matters: edits are committed before CheckErrors reads the dataset, and the .inp
    ''' and .BAT files are written before RamChlorSTART runs the batch. When CheckErrors finds a
    ''' problem, nothing is written and no run starts.
    ''' </summary>
    Public Sub RunRamChlor()
        PictureBox1.Select()
        Me.BindingContext(XmlSchemaRamChlorINIT1).EndCurrentEdit()
        mdiForm.CloseGraphicOut()
        If CheckErrors() Then
            Exit Sub
        End If
        MakeINPFile()
        Me.createBAT()
        RamChlorSTART()
        mdiForm.FileListBox1.Refresh()
    End Sub
    ''' <summary>
    ''' Checks only the first RamChlor row and the RateConst rows, collecting messages and a count.
    ''' Equal remediation start and end times pass, but equal plume time periods or equal zone
    ''' distances fail. Example: t1 = 5, t2 = 3 and one negative rate give tot = 2 and a message
    ''' headed "2 Input Parameter Error(s)". Returns True when any check failed.
    ''' </summary>
    Private Function CheckErrors() As Boolean
        Dim msg As String = ""
        Dim tot As Integer = 0
        Dim error_found As Boolean = False
        Dim curRamChRow As VleachGUI.XMLSchemaRamChlorINIT.RamChlorRow
        Dim curRateConstRow As VleachGUI.XMLSchemaRamChlorINIT.RateConstRow
        Dim myTable As XMLSchemaRamChlorINIT.RamChlorDataTable = XmlSchemaRamChlorINIT1.Tables("RamChlor")
        ' Rows(0) throws if the RamChlor table has no rows.
        curRamChRow = myTable.Rows(0)
        If curRamChRow.t1 > curRamChRow.t2 Then
            msg = msg & Chr(13) & " Remediation Start Time (T1) must be smaller than Remediation End Time (T2)" & Chr(13)
            tot = tot + 1
            error_found = True
        End If
        If curRamChRow.tPlume1 >= curRamChRow.tPlume2 Then
            msg = msg & Chr(13) & " Time Period 1 must be smaller than Time Period 2" & Chr(13)
            error_found = True
            tot = tot + 1
        End If
        If curRamChRow.distZoneX1 >= curRamChRow.DistZoneX2 Then
            msg = msg & Chr(13) & " Distance X1 must be smaller than Distance X2" & Chr(13)
            error_found = True
            tot = tot + 1
        End If
        '''''''''''''checking for negative rate constant
        For Each curRateConstRow In XmlSchemaRamChlorINIT1.Tables("RateConst").Rows
            If curRateConstRow.RateConstant < 0 Then
                Dim comp As String
                Select Case curRateConstRow.Component
                    Case "C1"
                        comp = " Component 1"
                    Case "C2"
                        comp = " Component 2"
                    Case "C3"
                        comp = " Component 3"
                    Case "C4"
                        comp = " Component 4"
                End Select
                msg = msg & Chr(13) & comp & ":  Zone " & curRateConstRow.Zone & ", Time Period " & curRateConstRow.TimePeriod & " - Decay Rate Constant cannot be a negative value." & Chr(13)
                error_found = True
                tot = tot + 1
                ' Exit For stops at the first negative rate, so at most one rate error is listed
                ' and counted, however many rows are negative.
                Exit For
            End If
        Next
        If error_found Then
            msg = tot & " Input Parameter Error(s)" & Chr(13) & "----------------------------------" & Chr(13) & msg
            MsgBox(msg, MsgBoxStyle.Critical, "Source Zone Input Parameters")
        End If
        Return error_found
    End Function

    ''' <summary>
    ''' Writes a batch file that runs DNAPL_FTRN.exe from the application's SystemFiles folder, with
    ''' the .inp file as standard input and standard output redirected to the .out file. Each path
    ''' is wrapped in double quotes (myq), so folders with spaces still work.
    ''' </summary>
    Public Sub createBAT()
        Dim myq As String = """"
        Dim command As String = myq & Application.StartupPath & "\SystemFiles\" & "DNAPL_FTRN.exe" & myq & "<" & myq & projOrg.actFlderPath & projOrg.actName & ".inp" & myq & ">" & myq & projOrg.actFlderPath & projOrg.actName & ".out" & myq
        ' RamChlorSTART builds this same .BAT path on its own, so the two must change together.
        Dim myBAT As New System.IO.FileStream(projOrg.actFlderPath + "\" + projOrg.actName + ".BAT", FileMode.Create)
        Dim mySW As New System.IO.StreamWriter(myBAT)
        mySW.WriteLine("@echo off")
        mySW.WriteLine("echo REMChlor Is Running..............")
        mySW.WriteLine(command)
        mySW.Close()
        myBAT.Close()
    End Sub
    ''' <summary>
    ''' ChDir makes the project folder the current directory for the batch run. WaitForExit blocks
    ''' this thread, and with it the form, until cmd finishes. The completion message is shown
    ''' whatever the exit code was.
    ''' </summary>
    Public Sub RamChlorSTART()
        ChDir(projOrg.actFlderPath)
        Dim s As String
        s = projOrg.actFlderPath + "\" + projOrg.actName + ".BAT"
        Process.Start("cmd", "/c """ & s & """").WaitForExit()
        MsgBox("REMChlor Model Simulation has completed", MsgBoxStyle.OkOnly, "REMChlor Model")
    End Sub
    ''' <summary>
    ''' Brings the form to the front, maximized, and when saveflag is False asks through the Close
    ''' dialog. OK saves. Cancel sets cancelFlag and puts senders back to "Me", so the next close is
    ''' intercepted again. Any other result returns without saving.
    ''' </summary>
    Public Sub closeProj()
        Dim ans As System.Windows.Forms.DialogResult
        Dim clsDlg As New Close()
        Me.WindowState = FormWindowState.Maximized
        Me.Show()
        Me.Activate()
        If saveflag = False Then
            ans = clsDlg.ShowDialog(Me)
            If ans = DialogResult.OK Then
                saveParameters()
            ElseIf ans = DialogResult.Cancel Then
                cancelFlag = True
                senders = "Me"
                Exit Sub
            End If
        End If
    End Sub


    ''' <summary>
    ''' A close request while senders is "Me" is cancelled and handed to mdiForm.closeproject.
    ''' senders changes to "Me1" first, so when the close comes back through here it is let through
    ''' instead of being intercepted again.
    ''' </summary>
    Private Sub RamChlorInput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If senders = "Me" Then
            senders = "Me1"
            e.Cancel = True
            mdiForm.closeproject()
        End If

    End Sub

    ''' <summary>
    ''' AcceptChanges marks every row unchanged before writing. No EndCurrentEdit is called, so only
    ''' values already pushed into the dataset are written.
    ''' </summary>
    Public Sub SaveAS(ByVal newFileName As String)
        XmlSchemaRamChlorINIT1.AcceptChanges()
        Dim ObjStreamWriter As System.IO.Stream
        Try
            ObjStreamWriter = New System.IO.FileStream(newFileName, FileMode.Create)
            XmlSchemaRamChlorINIT1.WriteXml(ObjStreamWriter)
            ObjStreamWriter.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            If Not ObjStreamWriter Is Nothing Then ObjStreamWriter.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Writes the output dataset as XML to risk.xml in the project folder, replacing any existing
    ''' file.
    ''' </summary>
    Public Sub saveParametersOut()
        Dim strRiskFile As String = projOrg.actFlderPath & "\risk.xml"
        Dim ObjStreamWriter As System.IO.Stream
        ObjStreamWriter = New System.IO.FileStream(strRiskFile, FileMode.Create, FileAccess.Write)
        XmlSchemaRamChlorOutput11.WriteXml(ObjStreamWriter)
        ObjStreamWriter.Close()

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        readXMLdata(projOrg.actFlderPath + "Risk.out", XmlSchemaRamChlorOutput11)
    End Sub
    ''' <summary>
    ''' Restores the stored rate for one component, zone and period after bad input. If several rows
    ''' match, the last one wins; if none match, the text is left as typed. Setting Text raises
    ''' TextChanged again, this time with a number.
    ''' </summary>
    Public Sub resetDBVal(ByVal TB As System.Windows.Forms.TextBox, ByVal component As String, ByVal zone As Integer, ByVal time As Integer)
        Dim curRow As XMLSchemaRamChlorINIT.RateConstRow
        For Each curRow In XmlSchemaRamChlorINIT1.Tables("RateConst").Rows
            If curRow.Component = component And curRow.Zone = zone And curRow.TimePeriod = time Then
                TB.Text = curRow.RateConstant
            End If
        Next
    End Sub
    ''' <summary>
    ''' Assigns only when the value differs, so a box refilled with its stored value leaves the row
    ''' as it was. Every matching row is updated.
    ''' </summary>
    Public Sub updateRate(ByVal val As Double, ByVal component As String, ByVal zone As Integer, ByVal time As Integer)
        Dim curRow As XMLSchemaRamChlorINIT.RateConstRow
        For Each curRow In XmlSchemaRamChlorINIT1.Tables("RateConst").Rows
            If curRow.Component = component And curRow.Zone = zone And curRow.TimePeriod = time Then
                If Not curRow.RateConstant = val Then
                    curRow.RateConstant = val
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' A lone "." is skipped so the user can start typing a value such as ".5" without a parse
    ''' error. Other text that CDbl cannot convert, such as "-" or "abc", restores the stored value
    ''' and shows a message.
    ''' </summary>
    Public Sub TBTextChange(ByVal TB As System.Windows.Forms.TextBox, ByVal component As String, ByVal zone As Integer, ByVal time As Integer)
        If TB.Text = "." Then Exit Sub
        If Not TB.Text = "" Then
            Try
                updateRate(CDbl(TB.Text), component, zone, time)

            Catch ex As Exception
                resetDBVal(TB, component, zone, time)
                MsgBox("Decay Rate must be numeric", MsgBoxStyle.OkOnly, "Decay Rate Error")

            End Try

        Else
            ' Clearing the box writes "0". That raises TextChanged again and stores 0 as the rate.
            ' The "0" is selected, so the next digit typed replaces it.
            TB.Text = 0
            TB.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Each handler passes its box together with the component, zone and period encoded in its
    ''' name: TB, then the component digit, zone and period. For example, TB113 is "C1", zone 1,
    ''' period 3.
    ''' </summary>
    Private Sub TB113_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB113.TextChanged
        TBTextChange(TB113, "C1", 1, 3)
    End Sub

    Private Sub TB112_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB112.TextChanged
        TBTextChange(TB112, "C1", 1, 2)
    End Sub

    Private Sub TB111_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB111.TextChanged
        TBTextChange(TB111, "C1", 1, 1)
    End Sub

    Private Sub TB121_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB121.TextChanged
        TBTextChange(TB121, "C1", 2, 1)
    End Sub

    Private Sub TB122_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB122.TextChanged
        TBTextChange(TB122, "C1", 2, 2)
    End Sub

    Private Sub TB123_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB123.TextChanged
        TBTextChange(TB123, "C1", 2, 3)
    End Sub

    Private Sub TB131_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB131.TextChanged
        TBTextChange(TB131, "C1", 3, 1)
    End Sub

    Private Sub TB132_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB132.TextChanged
        TBTextChange(TB132, "C1", 3, 2)
    End Sub

    Private Sub TB133_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB133.TextChanged
        TBTextChange(TB133, "C1", 3, 3)
    End Sub

    Private Sub TB211_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB211.TextChanged
        TBTextChange(TB211, "C2", 1, 1)
    End Sub

    Private Sub TB212_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB212.TextChanged
        TBTextChange(TB212, "C2", 1, 2)
    End Sub

    Private Sub TB213_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB213.TextChanged
        TBTextChange(TB213, "C2", 1, 3)
    End Sub

    Private Sub TB221_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB221.TextChanged
        TBTextChange(TB221, "C2", 2, 1)
    End Sub

    Private Sub TB222_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB222.TextChanged
        TBTextChange(TB222, "C2", 2, 2)
    End Sub

    Private Sub TB223_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB223.TextChanged
        TBTextChange(TB223, "C2", 2, 3)
    End Sub

    Private Sub TB231_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB231.TextChanged
        TBTextChange(TB231, "C2", 3, 1)
    End Sub

    Private Sub TB232_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB232.TextChanged
        TBTextChange(TB232, "C2", 3, 2)
    End Sub

    Private Sub TB233_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB233.TextChanged
        TBTextChange(TB233, "C2", 3, 3)
    End Sub

    Private Sub TB311_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB311.TextChanged
        TBTextChange(TB311, "C3", 1, 1)
    End Sub

    Private Sub TB312_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB312.TextChanged
        TBTextChange(TB312, "C3", 1, 2)
    End Sub

    Private Sub TB313_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB313.TextChanged
        TBTextChange(TB313, "C3", 1, 3)
    End Sub

    Private Sub TB321_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB321.TextChanged
        TBTextChange(TB321, "C3", 2, 1)
    End Sub

    Private Sub TB322_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB322.TextChanged
        TBTextChange(TB322, "C3", 2, 2)
    End Sub

    Private Sub TB323_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB323.TextChanged
        TBTextChange(TB323, "C3", 2, 3)
    End Sub

    Private Sub TB331_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB331.TextChanged
        TBTextChange(TB331, "C3", 3, 1)
    End Sub

    Private Sub TB332_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB332.TextChanged
        TBTextChange(TB332, "C3", 3, 2)
    End Sub

    Private Sub TB333_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB333.TextChanged
        TBTextChange(TB333, "C3", 3, 3)
    End Sub

    Private Sub TB411_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB411.TextChanged
        TBTextChange(TB411, "C4", 1, 1)
    End Sub

    Private Sub TB412_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB412.TextChanged
        TBTextChange(TB412, "C4", 1, 2)
    End Sub

    Private Sub TB413_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB413.TextChanged
        TBTextChange(TB413, "C4", 1, 3)
    End Sub

    Private Sub TB421_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB421.TextChanged
        TBTextChange(TB421, "C4", 2, 1)
    End Sub

    Private Sub TB422_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB422.TextChanged
        TBTextChange(TB422, "C4", 2, 2)
    End Sub

    Private Sub TB423_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB423.TextChanged
        TBTextChange(TB423, "C4", 2, 3)
    End Sub

    Private Sub TB431_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB431.TextChanged
        TBTextChange(TB431, "C4", 3, 1)
    End Sub

    Private Sub TB432_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB432.TextChanged
        TBTextChange(TB432, "C4", 3, 2)
    End Sub

    Private Sub TB433_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB433.TextChanged
        TBTextChange(TB433, "C4", 3, 3)
    End Sub
    ''' <summary>
    ''' Returns the four component names from columns Component1 to Component4 of the first RamChlor
    ''' row, in that order at indexes 0 to 3.
    ''' </summary>
    Public Function getComNames() As String()
        Dim myNames(3) As String
        myNames(0) = XmlSchemaRamChlorINIT1.Tables("RamChlor").Rows(0).Item("Component1")
        myNames(1) = XmlSchemaRamChlorINIT1.Tables("RamChlor").Rows(0).Item("Component2")
        myNames(2) = XmlSchemaRamChlorINIT1.Tables("RamChlor").Rows(0).Item("Component3")
        myNames(3) = XmlSchemaRamChlorINIT1.Tables("RamChlor").Rows(0).Item("Component4")
        Return myNames
    End Function

    ''' <summary>
    ''' When focus leaves the box, an empty or blank name is replaced by its default label;
    ''' TextBox15 to TextBox17 do the same for components 2 to 4.
    ''' </summary>
    Private Sub TextBox14_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.Leave
        If Trim(TextBox14.Text) = "" Then
            TextBox14.Text = "Component 1"
        End If
    End Sub

    Private Sub TextBox15_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox15.Leave
        If Trim(TextBox15.Text) = "" Then
            TextBox15.Text = "Component 2"
        End If

    End Sub

    Private Sub TextBox16_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox16.Leave
        If Trim(TextBox16.Text) = "" Then
            TextBox16.Text = "Component 3"
        End If

    End Sub

    Private Sub TextBox17_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox17.Leave
        If Trim(TextBox17.Text) = "" Then
            TextBox17.Text = "Component 4"
        End If
    End Sub

    Private Sub TextBox57_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox57.Leave
        ' The range is 0 to 1 inclusive, and text that is not a number is out of range. Focus goes
        ' back to the box until the value is fixed.
        If Not IsNumeric(TextBox57.Text) OrElse CDbl(TextBox57.Text) > 1 OrElse CDbl(TextBox57.Text) < 0 Then
            MsgBox("Fraction Removed must be between 0 and 1", MsgBoxStyle.OkOnly, "Input Error")
            TextBox57.Select()
        End If
    End Sub

    Private Sub TextBox2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.Leave
        ' Values below 1 are raised to 1; an empty box or text that is not a number becomes 1 too.
        If Not IsNumeric(TextBox2.Text) OrElse CDbl(TextBox2.Text) < 1 Then
            TextBox2.Text = 1
        End If
    End Sub

    ''' <summary>
    ''' Same rule as TextBox2: a value below 1, an empty box or non-numeric text becomes 1.
    ''' </summary>
    Private Sub TextBox7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.Leave
        If Not IsNumeric(TextBox7.Text) OrElse CDbl(TextBox7.Text) < 1 Then
            TextBox7.Text = 1
        End If
    End Sub

    Private Sub TextBox10_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox10.Leave
        If Not IsNumeric(TextBox10.Text) OrElse CDbl(TextBox10.Text) < 1 Then
            TextBox10.Text = 1
        End If
    End Sub

    Private Sub TextBox13_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox13.Leave
        If Not IsNumeric(TextBox13.Text) OrElse CDbl(TextBox13.Text) < 1 Then
            TextBox13.Text = 1
        End If
    End Sub

    Private Sub TextBox3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.Leave
        ' Zero or negative values, and text that is not a number, are replaced by 0.1, so the value
        ' stays strictly positive.
        If Not IsNumeric(TextBox3.Text) OrElse CDbl(TextBox3.Text) <= 0 Then
            TextBox3.Text = 0.1
        End If
    End Sub

    Private Sub TextBox9_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox9.Leave
        ' Negative values, and text that is not a number, are clamped to 0; zero itself is allowed.
        If Not IsNumeric(TextBox9.Text) OrElse CDbl(TextBox9.Text) < 0 Then
            TextBox9.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' Same rule as TextBox9: a negative value or non-numeric text becomes 0.
    ''' </summary>
    Private Sub TextBox12_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox12.Leave
        If Not IsNumeric(TextBox12.Text) OrElse CDbl(TextBox12.Text) < 0 Then
            TextBox12.Text = 0
        End If
    End Sub
End Class
