''' <summary>
''' Main window whose caption is set to the application title from the assembly info.
''' </summary>
Public Class frmHaupt
    Inherits Form

    Public Sub New()
        Text = My.Application.Info.Title
    End Sub

End Class
