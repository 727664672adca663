Partial Class FacebookProgressBar
    Inherits UserControl

    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Name = "FacebookProgressBar"
        Me.Size = New System.Drawing.Size(401, 82)
        Me.ResumeLayout(False)

    End Sub
End Class
