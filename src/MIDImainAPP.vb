Imports System.IO
''' <summary>
''' The main window. MainTREE lists the registered projects, actTREE the open project and
''' FileListBox1 the files of its folder. The open project's parameter form and output forms are
''' MDI children.
''' </summary>
Public Class MIDImainAPP
    Inherits System.Windows.Forms.Form
    Public porg As ProjectOrg
    Public InputForm As RamChlorInput
    Public OutputForm As RamChlorOuput
    Public ContourForm As RamChlorOutCountour

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub MIDImainAPP_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        porg = New ProjectOrg(MainTREE, New DataSet)
        MainTREE.ExpandAll()
    End Sub

    ''' <summary>
    ''' Opens the project file, a path of the form folder\name.xml, after closing the open
    ''' project. If the user cancels that close, the open project stays.
    ''' </summary>
    Public Sub openProject(ByVal fileName As String)
        If Not InputForm Is Nothing Then closeproject()
        If Not InputForm Is Nothing Then Exit Sub
        porg.ActProjTREE(actTREE, fileName, "RamChlor")
        actTREE.ExpandAll()
        FileListBox1.Path = porg.actFlderPath
        InputForm = New RamChlorInput(porg, Me)
        InputForm.MdiParent = Me
        InputForm.Show()
        InputForm.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' Adds the project file to the register as its folder (ending in "\") and name, and opens
    ''' it. A file the register already holds is only opened.
    ''' </summary>
    Public Sub openProjectFile(ByVal fileName As String)
        Dim folder As String = Path.GetDirectoryName(fileName) & "\"
        Dim name As String = Path.GetFileNameWithoutExtension(fileName)
        Dim listed As Boolean = False
        For Each dr As DataRow In porg.getDataset.Tables(0).Rows
            If dr.Item(1) = name And dr.Item(2).Replace("\", "/") = folder.Replace("\", "/") Then listed = True
        Next
        If Not listed Then
            porg.addProject(folder, name, "RamChlor")
            MainTREE.Nodes(0).Nodes.Add(name)
            porg.saveDIR()
        End If
        openProject(folder & name & ".xml")
    End Sub

    ''' <summary>
    ''' A new project starts as a copy of the Sample project.
    ''' </summary>
    Public Sub newProject(ByVal fileName As String)
        File.Copy(Application.StartupPath & "\Projects\Sample\Sample.xml", fileName, True)
        openProjectFile(fileName)
    End Sub

    Public Sub CloseGraphicOut()
        If Not OutputForm Is Nothing Then OutputForm.Close()
        If Not ContourForm Is Nothing Then ContourForm.Close()
        OutputForm = Nothing
        ContourForm = Nothing
    End Sub

    ''' <summary>
    ''' Asks through the parameter form's Close dialog. Unless the user cancels, the output forms
    ''' and the parameter form close and the menus return to no open project.
    ''' </summary>
    Public Sub closeproject()
        InputForm.closeProj()
        If InputForm.cancelFlag Then
            InputForm.cancelFlag = False
            Exit Sub
        End If
        CloseGraphicOut()
        InputForm.senders = "Me1"
        InputForm.Close()
        InputForm = Nothing
        actTREE.Nodes.Clear()
        FileListBox1.Items.Clear()
        MenuItem3.Enabled = True
        MenuItem21.Enabled = True
        MenuItem19.Enabled = False
    End Sub

    Private Sub MainTREE_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainTREE.DoubleClick
        If MainTREE.SelectedNode Is Nothing OrElse MainTREE.SelectedNode.Parent Is Nothing Then Exit Sub
        openProject(porg.retrievePath(0, MainTREE.SelectedNode.Index) & MainTREE.SelectedNode.Text & ".xml")
    End Sub

    Private Sub actTREE_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles actTREE.DoubleClick
        If actTREE.SelectedNode Is Nothing Or InputForm Is Nothing Then Exit Sub
        Select Case actTREE.SelectedNode.Text
            Case "Model Parameters"
                InputForm.Activate()
            Case "View File Output"
                If Not File.Exists(porg.actFlderPath & "risk.out") Then
                    MsgBox("There is no model output yet. Please run the model first.", MsgBoxStyle.OkOnly, "View File Output")
                    Exit Sub
                End If
                InputForm.XmlSchemaRamChlorOutput11.Clear()
                InputForm.LoadOuput()
                InputForm.saveParametersOut()
                InputForm.TabControl2.SelectedTab = InputForm.TabPage6
                InputForm.Activate()
                FileListBox1.Refresh()
            Case "Output vs. Distance"
                If Not OutputForm Is Nothing Then OutputForm.Close()
                OutputForm = New RamChlorOuput(porg, InputForm.getComNames())
                OutputForm.MdiParent = Me
                OutputForm.WindowState = FormWindowState.Maximized
                OutputForm.Show()
            Case "2D Contour"
                If Not ContourForm Is Nothing Then ContourForm.Close()
                ContourForm = New RamChlorOutCountour(porg, InputForm.getComNames())
                ContourForm.MdiParent = Me
                ContourForm.WindowState = FormWindowState.Maximized
                ContourForm.Show()
        End Select
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        If SaveFileDialog1.ShowDialog(Me) = DialogResult.OK Then newProject(SaveFileDialog1.FileName)
    End Sub

    Private Sub MenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem21.Click
        If OpenFileDialog1.ShowDialog(Me) = DialogResult.OK Then openProjectFile(OpenFileDialog1.FileName)
    End Sub

    ''' <summary>
    ''' Takes the selected project out of the register; its files stay on disk.
    ''' </summary>
    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        If MainTREE.SelectedNode Is Nothing OrElse MainTREE.SelectedNode.Parent Is Nothing Then Exit Sub
        Dim idx As Integer = MainTREE.SelectedNode.Index
        porg.del(0, idx)
        porg.getDataset.Tables(0).Rows(idx).Delete()
        MainTREE.SelectedNode.Remove()
        porg.saveDIR()
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Me.Close()
    End Sub

    Private Sub MenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem20.Click
        InputForm.saveParameters()
    End Sub

    Private Sub MenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem22.Click
        If SaveFileDialog1.ShowDialog(Me) = DialogResult.OK Then InputForm.SaveAS(SaveFileDialog1.FileName)
    End Sub

    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        InputForm.RunRamChlor()
    End Sub

    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        closeproject()
    End Sub

    ''' <summary>
    ''' The MDI children's Closing comes first, so the parameter form has asked as Close Project
    ''' does; the program keeps running while the project stays open (Cancel).
    ''' </summary>
    Private Sub MIDImainAPP_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        e.Cancel = Not InputForm Is Nothing
    End Sub
End Class
