''' <summary>
''' Borderless splash window, centred on screen, that shows only the application title in a label
''' filling the whole form.
''' </summary>
Public Class frmSplash
    Inherits Form

    Public Sub New()
        FormBorderStyle = FormBorderStyle.None
        StartPosition = FormStartPosition.CenterScreen
        Controls.Add(New Label With {.Text = My.Application.Info.Title, .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter})
    End Sub

End Class
