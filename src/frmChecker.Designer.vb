<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChecker
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'frmChecker
        '
        Me.ClientSize = New System.Drawing.Size(0, 0)
        Me.Name = "frmChecker"
        Me.ShowInTaskbar = False
        Me.ResumeLayout(False)

    End Sub

End Class
