Imports System.Reflection
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers the modal dialogs that a step opens, in order: the Close dialog with the given result,
''' a message box by closing it. Seen holds each dialog's title and message.
''' </summary>
Public Class DialogAnswers
    Implements IDisposable
    Private WithEvents timer As New Timer
    Private answers As Queue(Of DialogResult)
    Public Seen As New List(Of String)

    Public Sub New(ByVal ParamArray results() As DialogResult)
        answers = New Queue(Of DialogResult)(results)
        timer.Interval = 50
        timer.Start()
    End Sub

    Private Sub timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer.Tick
        For Each f As Form In Application.OpenForms
            If f.Modal And f.Visible Then
                Dim field As FieldInfo = f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Seen.Add(f.Text & ": " & If(field Is Nothing, "", field.GetValue(f)))
                f.DialogResult = If(answers.Count > 0, answers.Dequeue(), DialogResult.OK)
                Exit For
            End If
        Next
    End Sub

    Public ReadOnly Property AllSeen() As String
        Get
            Return String.Join("|", Seen.ToArray())
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class

Public Module Helpers
    Public ReadOnly Register As String = Application.StartupPath & "/SystemFiles/ProjectDir.pds"

    ''' <summary>
    ''' The test host runs from the SDK's folder, which is then Application.StartupPath, where the
    ''' program looks for SystemFiles and Projects: both are linked there to this build's copies.
    ''' </summary>
    Sub New()
        For Each name As String In New String() {"SystemFiles", "Projects"}
            Process.Start("ln", "-sfn """ & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name) & """ """ & Path.Combine(Application.StartupPath, name) & """").WaitForExit()
        Next
    End Sub

    ''' <summary>
    ''' Puts the register back as it ships: one INIT row.
    ''' </summary>
    Public Sub ShipRegister()
        File.WriteAllText(Register, "<ProjectDir><Project><Type>INIT</Type><Name>INIT</Name><Path>INIT</Path></Project></ProjectDir>")
    End Sub

    ''' <summary>
    ''' Puts the register back as it ships, then lets ProjectOrg seed it as the first start does.
    ''' </summary>
    Public Sub SeedRegister()
        ShipRegister()
        Using answers As New DialogAnswers()
            Dim org As New ProjectOrg(New TreeView, New DataSet)
        End Using
        EndExit()
    End Sub

    ''' <summary>
    ''' The seeding start calls Application.Exit, which leaves a quit message that would end the
    ''' next modal dialog at once; a throwaway dialog takes it.
    ''' </summary>
    Public Sub EndExit()
        Using answers As New DialogAnswers(), form As New Form
            form.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' The main window on a seeded register, shown as the program starts it.
    ''' </summary>
    Public Function StartMain() As MIDImainAPP
        SeedRegister()
        Dim main As New MIDImainAPP
        main.Show()
        Return main
    End Function

    ''' <summary>
    ''' A copy of a shipped project in a new folder, as folder/name.xml.
    ''' </summary>
    Public Function CopyProject(ByVal shipped As String, ByVal name As String) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim file As String = Path.Combine(folder, name & ".xml")
        System.IO.File.Copy(Application.StartupPath & "/Projects/" & shipped & "/" & shipped & ".xml", file)
        Return file
    End Function

    ''' <summary>
    ''' Calls a form's private event handler, as the event would.
    ''' </summary>
    Public Sub Raise(ByVal target As Object, ByVal handler As String)
        target.GetType.GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {target, EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Double-clicks the node with this text in one of the main window's trees.
    ''' </summary>
    Public Sub DoubleClickNode(ByVal main As MIDImainAPP, ByVal tree As TreeView, ByVal text As String)
        tree.SelectedNode = FindNode(tree.Nodes, text)
        Raise(main, tree.Name & "_DoubleClick")
    End Sub

    Public Function FindNode(ByVal nodes As TreeNodeCollection, ByVal text As String) As TreeNode
        For Each node As TreeNode In nodes
            If node.Text = text Then Return node
            Dim found As TreeNode = FindNode(node.Nodes, text)
            If Not found Is Nothing Then Return found
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Opens a copy of a shipped project in the main window and runs the model on it.
    ''' </summary>
    Public Function RunCopy(ByVal main As MIDImainAPP, ByVal shipped As String) As String
        Dim file As String = CopyProject(shipped, "Run")
        Using answers As New DialogAnswers(DialogResult.No, DialogResult.OK)
            main.openProjectFile(file)
            main.MenuItem23.PerformClick()
        End Using
        Return Path.GetDirectoryName(file)
    End Function

    ''' <summary>
    ''' The rows of a model output csv file as numbers, header left out.
    ''' </summary>
    Public Function CsvRows(ByVal file As String) As List(Of Double())
        Dim rows As New List(Of Double())
        For Each line As String In System.IO.File.ReadAllLines(file).Skip(1)
            rows.Add(Array.ConvertAll(line.Split(","c), Function(s) Double.Parse(s, Globalization.CultureInfo.InvariantCulture)))
        Next
        Return rows
    End Function

    ''' <summary>
    ''' Runs a step under a culture whose decimal separator is a comma.
    ''' </summary>
    Public Sub InCommaCulture(ByVal body As Action)
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            body()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    Public Sub CloseAll(ByVal main As MIDImainAPP)
        Using answers As New DialogAnswers(DialogResult.No)
            main.Close()
        End Using
        main.Dispose()
    End Sub
End Module
