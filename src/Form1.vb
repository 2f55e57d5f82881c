''' <summary>
''' A Windows Forms window whose constructor only sets its title-bar text.
''' </summary>
Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "LFS Fuel Warning"
    End Sub
End Class
