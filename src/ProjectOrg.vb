' Keeps a register of projects in a DataSet that is read from and written to ProjectDir.pds under
' the startup folder, and mirrors it into two trees. MainTREE shows project names, while pathTree
' holds each project's file path at the same position, so a name picked by index maps back to its
' file. The constructor loads the register; on first run it seeds the sample and tutorial
' projects, and otherwise it fills both trees. load_dataset must run before loadTree and
' addProject, because it adds the root nodes they append under. ActProjTREE separately records the
' active project's path, name and folder and builds its fixed navigation tree.
Imports System.IO
Imports System.Data
Public Class ProjectOrg
#Region " DECLARATIONS "
    Public MainTREE As TreeView
    Private ds1 As DataSet
    Public pathTree As New TreeView
    Public actTREE As TreeView
    Public actPathTREE As New TreeView
    Public actPath, actName, actFlderPath As String
    Public vleachCT, pestanCT As Integer
#End Region
#Region " INITIALIZATION "
    Public Sub New(ByVal mainTR As TreeView, ByVal ds As DataSet)
        MainTREE = mainTR
        ds1 = ds
        load_dataset()
        ' The first run is detected when the first column of the first row reads "INIT". The table
        ' is then emptied, the sample and eight tutorial projects are added and saved, and the
        ' user is asked to restart.
        If ds1.Tables(0).Rows(0).Item(0) = "INIT" Then 'name of first val in .pds file
            ds1.Tables(0).Clear()
            ds1.AcceptChanges()
            'add sample project to the dataset
            addProject(Application.StartupPath & "\Projects\Sample\", "Sample", "RamChlor")

            'add tutorials to the Dataset
            addProject(Application.StartupPath & "\Projects\Tutorial 1\", "Tutorial 1", "RamChlor")
            addProject(Application.StartupPath & "\Projects\Tutorial 2\", "Tutorial 2", "RamChlor")
            addProject(Application.StartupPath & "\Projects\Tutorial 3\", "Tutorial 3", "RamChlor")
            addProject(Application.StartupPath & "\Projects\Tutorial 4\", "Tutorial 4", "RamChlor")
            addProject(Application.StartupPath & "\Projects\Tutorial 5\", "Tutorial 5", "RamChlor")
            addProject(Application.StartupPath & "\Projects\Tutorial 6\", "Tutorial 6", "RamChlor")
            addProject(Application.StartupPath & "\Projects\Tutorial 7\", "Tutorial 7", "RamChlor")
            addProject(Application.StartupPath & "\Projects\Tutorial 8\", "Tutorial 8", "RamChlor")
            saveDIR()
            ds1.AcceptChanges()
            MsgBox("REMChlor Initialization Complete. Please restart Application!", , "REMChlor")
            Application.Exit()
        End If

        loadTree()
    End Sub
#End Region
#Region " LOAD DATASET "
    Public Sub load_dataset()
        Dim fl As String = Application.StartupPath & "\SystemFiles\ProjectDir.pds"
        Dim temp As System.IO.Stream
        Try
            ' If the file cannot be opened, ds1 is left untouched and the error is shown.
            temp = New FileStream(fl, FileMode.Open)
            ' The register is cleared only once the file has opened, so an open failure keeps
            ' whatever ds1 already held.
            ds1.Clear()
            ds1.ReadXml(temp)
            temp.Close()
        Catch ex As Exception
            If temp IsNot Nothing Then temp.Close()
            MsgBox(ex.Message)
        End Try
        ' The root nodes are added even when reading fails, so Nodes(0) always exists for loadTree
        ' and addProject.
        MainTREE.Nodes.Add("REMChlor Projects")
        pathTree.Nodes.Add("REMChlor Projects")
    End Sub
#End Region
#Region " UPDATE TREES "
    Public Sub loadTree()
        Dim dr As DataRow

        For Each dr In ds1.Tables(0).Rows
            ' Column 1 holds the project name and column 2 the file path, the order addProject
            ' writes them (type, name, path). This keeps both trees aligned row by row.
            MainTREE.Nodes(0).Nodes.Add(dr.Item(1))
            pathTree.Nodes(0).Nodes.Add(dr.Item(2))
        Next
    End Sub
#End Region
#Region " UPDATE ACTIVE PROJECT TREE "
    ''' <summary>
    ''' Only type "RamChlor" is handled; any other type leaves the active state unchanged. For
    ''' example, "C:\P\Sample\run.inp" gives actFlderPath "C:\P\Sample\" and actName "run". The path
    ''' needs a backslash and, after it, a dot, or Substring throws.
    ''' </summary>
    Public Sub ActProjTREE(ByVal TR As TreeView, ByVal path As String, ByVal Type As String)
        Dim nname As String
        Select Case Type
            Case "RamChlor"
                actPath = path
                nname = path.Substring(0, path.LastIndexOf("\"))
                actFlderPath = nname & "\"
                nname = path.Substring(path.LastIndexOf("\") + 1)
                nname = nname.Substring(0, nname.LastIndexOf("."))
                actName = nname
                actTREE = TR
                actTREE.Nodes.Clear()
                actTREE.Nodes.Add("Project: " & nname)
                actTREE.Nodes(0).Nodes.Add("Model Parameters")
                actTREE.Nodes(0).Nodes.Add("View Model Results")
                ' Nodes(0).Nodes(1) is "View Model Results"; below, its Nodes(1) is "View
                ' Graphical Output".
                actTREE.Nodes(0).Nodes(1).Nodes.Add("View File Output")
                actTREE.Nodes(0).Nodes(1).Nodes.Add("View Graphical Output")
                actTREE.Nodes(0).Nodes(1).Nodes(1).Nodes.Add("Output vs. Distance")
                actTREE.Nodes(0).Nodes(1).Nodes(1).Nodes.Add("2D Contour")
        End Select
    End Sub
#End Region
#Region " RETRIEVE ACTIVE PROJECT PATH "
    Public Function actRetrievePath() As String
        Return actPath
    End Function
#End Region
#Region " RETRIEVE ACTIVE PROJECT NAME "
    Public Function actRetrieveName() As String
        Return actName
    End Function
#End Region
#Region " RETRIEVE ACTIVE PROJECT FOLDER PATH "
    Public Function actRetrieveFlderPath() As String
        Return actFlderPath
    End Function
#End Region
#Region "RETRIEVE PROJECT PATH"
    ''' <summary>
    ''' The indexes address pathTree, but because rows enter both trees in the same order, indexes
    ''' taken from MainTREE select the matching path.
    ''' </summary>
    Public Function retrievePath(ByVal rootIDX As Integer, ByVal itemIDX As Integer) As String
        Return pathTree.Nodes(rootIDX).Nodes(itemIDX).Text
    End Function
#End Region
#Region " DEL PROJECT "
    Public Sub del(ByVal rootIDX As Integer, ByVal itemIDX As Integer)
        pathTree.Nodes.Remove(pathTree.Nodes(rootIDX).Nodes(itemIDX))
    End Sub
#End Region
#Region " ADD PROJECT "
    Public Sub addProject(ByVal filename As String, ByVal projname As String, ByVal type As String)
        Dim strArr(2) As String
        Select Case type
            Case "RamChlor"
                strArr(0) = "RamChlor"
                strArr(1) = projname
                strArr(2) = filename
                ' Passing True accepts the new row at once, so it is not left pending as an added
                ' change.
                ds1.Tables(0).LoadDataRow(strArr, True)
                pathTree.Nodes(0).Nodes.Add(filename)
        End Select
    End Sub
#End Region
#Region " RETRIEVE PROJECT DATASET "
    Public Function getDataset() As DataSet
        Return ds1
    End Function
#End Region
#Region " SAVE DATASET "
    Public Sub saveDIR()
        ' Changes are accepted before writing, so the saved XML carries only current rows.
        ds1.AcceptChanges()
        Dim fl As String = Application.StartupPath & "\SystemFiles\ProjectDir.pds"
        Dim temp As FileStream
        Try
            ' The register is written beside the old one and then put in its place, so a failure
            ' during WriteXml leaves the old register whole, and the error is shown.
            temp = New FileStream(fl & ".new", FileMode.Create)
            ds1.WriteXml(temp)
            temp.Close()
            ' File.Replace needs the old ProjectDir.pds to exist; if it does not, the call throws
            ' and the message is shown.
            File.Replace(fl & ".new", fl, Nothing)
        Catch ex As Exception
            If temp IsNot Nothing Then temp.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region
End Class
