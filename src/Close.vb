''' <summary>
''' Asks whether the open project is saved before it closes. Save answers OK, Don't Save answers
''' No and Cancel answers Cancel, as RamChlorInput.closeProj reads them.
''' </summary>
Public Class Close
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub
End Class
