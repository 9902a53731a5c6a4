<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.btnVIC = New System.Windows.Forms.Button()
        Me.btnPutty = New System.Windows.Forms.Button()
        Me.btnConf = New System.Windows.Forms.Button()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.SuspendLayout()
        '
        'btnVIC
        '
        Me.btnVIC.Location = New System.Drawing.Point(12, 12)
        Me.btnVIC.Name = "btnVIC"
        Me.btnVIC.Size = New System.Drawing.Size(120, 23)
        Me.btnVIC.TabIndex = 0
        Me.btnVIC.Text = "VI Client"
        Me.btnVIC.UseVisualStyleBackColor = True
        '
        'btnPutty
        '
        Me.btnPutty.Location = New System.Drawing.Point(138, 12)
        Me.btnPutty.Name = "btnPutty"
        Me.btnPutty.Size = New System.Drawing.Size(120, 23)
        Me.btnPutty.TabIndex = 1
        Me.btnPutty.Text = "Putty"
        Me.btnPutty.UseVisualStyleBackColor = True
        '
        'btnConf
        '
        Me.btnConf.Location = New System.Drawing.Point(12, 41)
        Me.btnConf.Name = "btnConf"
        Me.btnConf.Size = New System.Drawing.Size(246, 23)
        Me.btnConf.TabIndex = 2
        Me.btnConf.Text = "Configuration"
        Me.btnConf.UseVisualStyleBackColor = True
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "VEAM"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(270, 76)
        Me.Controls.Add(Me.btnVIC)
        Me.Controls.Add(Me.btnPutty)
        Me.Controls.Add(Me.btnConf)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VEAM"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnVIC As System.Windows.Forms.Button
    Friend WithEvents btnPutty As System.Windows.Forms.Button
    Friend WithEvents btnConf As System.Windows.Forms.Button
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
End Class
