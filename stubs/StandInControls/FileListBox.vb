' Stand-in for the VB6 compatibility library's FileListBox, which cannot be had: a ListBox that
' lists the file names of the folder in Path.
Namespace Microsoft.VisualBasic.Compatibility.VB6
    Public Class FileListBox
        Inherits ListBox
        Private folder As String

        Public Property Path() As String
            Get
                Return folder
            End Get
            Set(ByVal value As String)
                folder = value
                Refresh()
            End Set
        End Property

        ''' <summary>
        ''' Lists the folder's files again, so files written since Path was set appear.
        ''' </summary>
        Public Overrides Sub Refresh()
            Items.Clear()
            If Not folder Is Nothing AndAlso System.IO.Directory.Exists(folder) Then
                For Each file As String In System.IO.Directory.GetFiles(folder)
                    Items.Add(System.IO.Path.GetFileName(file))
                Next
            End If
            MyBase.Refresh()
        End Sub
    End Class
End Namespace
