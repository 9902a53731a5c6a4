<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConf
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConf))
        Me.chboxLOFM = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rbtnARC8 = New System.Windows.Forms.RadioButton()
        Me.rbtnARC6 = New System.Windows.Forms.RadioButton()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.txtBrowse = New System.Windows.Forms.TextBox()
        Me.rbtnCITC = New System.Windows.Forms.RadioButton()
        Me.rbtnCITD = New System.Windows.Forms.RadioButton()
        Me.btnSnE = New System.Windows.Forms.Button()
        Me.btnQuit = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblPromptVICP = New System.Windows.Forms.Label()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.cmbLOFM = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.chboxPSSH = New System.Windows.Forms.CheckBox()
        Me.chboxAPNT = New System.Windows.Forms.CheckBox()
        Me.chboxMTNA = New System.Windows.Forms.CheckBox()
        Me.chboxSSS = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.btnPuBrowse = New System.Windows.Forms.Button()
        Me.txtPuBrowse = New System.Windows.Forms.TextBox()
        Me.rbtnPITC = New System.Windows.Forms.RadioButton()
        Me.rbtnPITD = New System.Windows.Forms.RadioButton()
        Me.lblPuttyP = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.btnCHPAS = New System.Windows.Forms.Button()
        Me.txtNMKPAS2 = New System.Windows.Forms.TextBox()
        Me.txtNMKPAS = New System.Windows.Forms.TextBox()
        Me.txtCMKUSR = New System.Windows.Forms.TextBox()
        Me.txtCMKPAS = New System.Windows.Forms.TextBox()
        Me.lblNMKPAS2 = New System.Windows.Forms.Label()
        Me.lblCMKUSR = New System.Windows.Forms.Label()
        Me.lblNMKPAS = New System.Windows.Forms.Label()
        Me.lblCMKPAS = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.btnCHUSR = New System.Windows.Forms.Button()
        Me.txtNUSR = New System.Windows.Forms.TextBox()
        Me.txtCPAS2 = New System.Windows.Forms.TextBox()
        Me.txtCUSR = New System.Windows.Forms.TextBox()
        Me.txtCPAS = New System.Windows.Forms.TextBox()
        Me.lblNUSR = New System.Windows.Forms.Label()
        Me.lblCUSR = New System.Windows.Forms.Label()
        Me.lblCPAS2 = New System.Windows.Forms.Label()
        Me.lblCPAS = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'chboxLOFM
        '
        Me.chboxLOFM.AutoSize = True
        Me.chboxLOFM.Location = New System.Drawing.Point(6, 32)
        Me.chboxLOFM.Name = "chboxLOFM"
        Me.chboxLOFM.Size = New System.Drawing.Size(122, 17)
        Me.chboxLOFM.TabIndex = 2
        Me.chboxLOFM.Text = "Locale forcing mode"
        Me.ToolTip1.SetToolTip(Me.chboxLOFM, "Support VMware vSphere 4.1 Update 1 or later.")
        Me.chboxLOFM.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Host OS Arcitecture"
        '
        'rbtnARC8
        '
        Me.rbtnARC8.AutoSize = True
        Me.rbtnARC8.Location = New System.Drawing.Point(240, 6)
        Me.rbtnARC8.Name = "rbtnARC8"
        Me.rbtnARC8.Size = New System.Drawing.Size(42, 17)
        Me.rbtnARC8.TabIndex = 2
        Me.rbtnARC8.Text = "x86"
        Me.rbtnARC8.UseVisualStyleBackColor = True
        '
        'rbtnARC6
        '
        Me.rbtnARC6.AutoSize = True
        Me.rbtnARC6.Location = New System.Drawing.Point(168, 6)
        Me.rbtnARC6.Name = "rbtnARC6"
        Me.rbtnARC6.Size = New System.Drawing.Size(42, 17)
        Me.rbtnARC6.TabIndex = 1
        Me.rbtnARC6.Text = "x64"
        Me.rbtnARC6.UseVisualStyleBackColor = True
        '
        'btnBrowse
        '
        Me.btnBrowse.Location = New System.Drawing.Point(264, 78)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(75, 23)
        Me.btnBrowse.TabIndex = 3
        Me.btnBrowse.Text = "Browse"
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'txtBrowse
        '
        Me.txtBrowse.Location = New System.Drawing.Point(11, 79)
        Me.txtBrowse.Name = "txtBrowse"
        Me.txtBrowse.Size = New System.Drawing.Size(247, 20)
        Me.txtBrowse.TabIndex = 4
        '
        'rbtnCITC
        '
        Me.rbtnCITC.AutoSize = True
        Me.rbtnCITC.Location = New System.Drawing.Point(129, 51)
        Me.rbtnCITC.Name = "rbtnCITC"
        Me.rbtnCITC.Size = New System.Drawing.Size(113, 17)
        Me.rbtnCITC.TabIndex = 2
        Me.rbtnCITC.Text = "Custom Installation"
        Me.rbtnCITC.UseVisualStyleBackColor = True
        '
        'rbtnCITD
        '
        Me.rbtnCITD.AutoSize = True
        Me.rbtnCITD.Location = New System.Drawing.Point(11, 51)
        Me.rbtnCITD.Name = "rbtnCITD"
        Me.rbtnCITD.Size = New System.Drawing.Size(112, 17)
        Me.rbtnCITD.TabIndex = 1
        Me.rbtnCITD.Text = "Default Installation"
        Me.rbtnCITD.UseVisualStyleBackColor = True
        '
        'btnSnE
        '
        Me.btnSnE.Location = New System.Drawing.Point(272, 160)
        Me.btnSnE.Name = "btnSnE"
        Me.btnSnE.Size = New System.Drawing.Size(75, 23)
        Me.btnSnE.TabIndex = 5
        Me.btnSnE.Text = "Save && Exit"
        Me.btnSnE.UseVisualStyleBackColor = True
        '
        'btnQuit
        '
        Me.btnQuit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQuit.Location = New System.Drawing.Point(16, 160)
        Me.btnQuit.Name = "btnQuit"
        Me.btnQuit.Size = New System.Drawing.Size(75, 23)
        Me.btnQuit.TabIndex = 6
        Me.btnQuit.Text = "Quit"
        Me.btnQuit.UseVisualStyleBackColor = True
        '
        'lblPromptVICP
        '
        Me.lblPromptVICP.Location = New System.Drawing.Point(8, 8)
        Me.lblPromptVICP.Name = "lblPromptVICP"
        Me.lblPromptVICP.Size = New System.Drawing.Size(320, 40)
        Me.lblPromptVICP.TabIndex = 4
        Me.lblPromptVICP.Text = "Specify the installation type of VI/vSphere Client." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "In case of custome in" & _
    "stallation, browse to the ""vpxclient.exe"" file."
        Me.ToolTip1.SetToolTip(Me.lblPromptVICP, resources.GetString("lblPromptVICP.ToolTip"))
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "OpenFileDialog"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(352, 144)
        Me.TabControl1.TabIndex = 4
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.cmbLOFM)
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Controls.Add(Me.chboxPSSH)
        Me.TabPage1.Controls.Add(Me.chboxAPNT)
        Me.TabPage1.Controls.Add(Me.chboxMTNA)
        Me.TabPage1.Controls.Add(Me.chboxSSS)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.chboxLOFM)
        Me.TabPage1.Controls.Add(Me.rbtnARC6)
        Me.TabPage1.Controls.Add(Me.rbtnARC8)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(344, 118)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'cmbLOFM
        '
        Me.cmbLOFM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLOFM.FormattingEnabled = True
        Me.cmbLOFM.Items.AddRange(New Object() {"English (Defualt)", "German", "Japanese", "Korean", "Simplified Chinese", "France"})
        Me.cmbLOFM.Location = New System.Drawing.Point(168, 30)
        Me.cmbLOFM.Name = "cmbLOFM"
        Me.cmbLOFM.Size = New System.Drawing.Size(133, 21)
        Me.cmbLOFM.TabIndex = 6
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(168, 30)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 6
        '
        'chboxPSSH
        '
        Me.chboxPSSH.AutoSize = True
        Me.chboxPSSH.Location = New System.Drawing.Point(6, 63)
        Me.chboxPSSH.Name = "chboxPSSH"
        Me.chboxPSSH.Size = New System.Drawing.Size(104, 17)
        Me.chboxPSSH.TabIndex = 5
        Me.chboxPSSH.Text = "Putty SSH Client"
        Me.chboxPSSH.UseVisualStyleBackColor = True
        '
        'chboxAPNT
        '
        Me.chboxAPNT.AutoSize = True
        Me.chboxAPNT.Location = New System.Drawing.Point(6, 94)
        Me.chboxAPNT.Name = "chboxAPNT"
        Me.chboxAPNT.Size = New System.Drawing.Size(137, 17)
        Me.chboxAPNT.TabIndex = 4
        Me.chboxAPNT.Text = "Ask password next time"
        Me.chboxAPNT.UseVisualStyleBackColor = True
        '
        'chboxMTNA
        '
        Me.chboxMTNA.AutoSize = True
        Me.chboxMTNA.Location = New System.Drawing.Point(168, 63)
        Me.chboxMTNA.Name = "chboxMTNA"
        Me.chboxMTNA.Size = New System.Drawing.Size(133, 17)
        Me.chboxMTNA.TabIndex = 3
        Me.chboxMTNA.Text = "Minimize to system tray"
        Me.chboxMTNA.UseVisualStyleBackColor = True
        '
        'chboxSSS
        '
        Me.chboxSSS.AutoSize = True
        Me.chboxSSS.Location = New System.Drawing.Point(168, 94)
        Me.chboxSSS.Name = "chboxSSS"
        Me.chboxSSS.Size = New System.Drawing.Size(121, 17)
        Me.chboxSSS.TabIndex = 3
        Me.chboxSSS.Text = "Show splash screen"
        Me.chboxSSS.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.lblPromptVICP)
        Me.TabPage2.Controls.Add(Me.btnBrowse)
        Me.TabPage2.Controls.Add(Me.rbtnCITD)
        Me.TabPage2.Controls.Add(Me.txtBrowse)
        Me.TabPage2.Controls.Add(Me.rbtnCITC)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(344, 118)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "VI Client"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.btnPuBrowse)
        Me.TabPage5.Controls.Add(Me.txtPuBrowse)
        Me.TabPage5.Controls.Add(Me.rbtnPITC)
        Me.TabPage5.Controls.Add(Me.rbtnPITD)
        Me.TabPage5.Controls.Add(Me.lblPuttyP)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(344, 118)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Putty"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'btnPuBrowse
        '
        Me.btnPuBrowse.Location = New System.Drawing.Point(264, 78)
        Me.btnPuBrowse.Name = "btnPuBrowse"
        Me.btnPuBrowse.Size = New System.Drawing.Size(75, 23)
        Me.btnPuBrowse.TabIndex = 3
        Me.btnPuBrowse.Text = "Browse"
        Me.btnPuBrowse.UseVisualStyleBackColor = True
        '
        'txtPuBrowse
        '
        Me.txtPuBrowse.Location = New System.Drawing.Point(11, 79)
        Me.txtPuBrowse.Name = "txtPuBrowse"
        Me.txtPuBrowse.Size = New System.Drawing.Size(247, 20)
        Me.txtPuBrowse.TabIndex = 2
        '
        'rbtnPITC
        '
        Me.rbtnPITC.AutoSize = True
        Me.rbtnPITC.Location = New System.Drawing.Point(129, 51)
        Me.rbtnPITC.Name = "rbtnPITC"
        Me.rbtnPITC.Size = New System.Drawing.Size(113, 17)
        Me.rbtnPITC.TabIndex = 1
        Me.rbtnPITC.Text = "Custom Installation"
        Me.rbtnPITC.UseVisualStyleBackColor = True
        '
        'rbtnPITD
        '
        Me.rbtnPITD.AutoSize = True
        Me.rbtnPITD.Location = New System.Drawing.Point(11, 51)
        Me.rbtnPITD.Name = "rbtnPITD"
        Me.rbtnPITD.Size = New System.Drawing.Size(112, 17)
        Me.rbtnPITD.TabIndex = 1
        Me.rbtnPITD.Text = "Default Installation"
        Me.rbtnPITD.UseVisualStyleBackColor = True
        '
        'lblPuttyP
        '
        Me.lblPuttyP.Location = New System.Drawing.Point(8, 8)
        Me.lblPuttyP.Name = "lblPuttyP"
        Me.lblPuttyP.Size = New System.Drawing.Size(320, 40)
        Me.lblPuttyP.TabIndex = 0
        Me.lblPuttyP.Text = "Specify the installation type of Putty SSH Client." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "In case of c" & _
    "ustome installation, browse to the ""putty.exe"" file."
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.btnCHPAS)
        Me.TabPage3.Controls.Add(Me.txtNMKPAS2)
        Me.TabPage3.Controls.Add(Me.txtNMKPAS)
        Me.TabPage3.Controls.Add(Me.txtCMKUSR)
        Me.TabPage3.Controls.Add(Me.txtCMKPAS)
        Me.TabPage3.Controls.Add(Me.lblNMKPAS2)
        Me.TabPage3.Controls.Add(Me.lblCMKUSR)
        Me.TabPage3.Controls.Add(Me.lblNMKPAS)
        Me.TabPage3.Controls.Add(Me.lblCMKPAS)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(344, 118)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Change Password"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'btnCHPAS
        '
        Me.btnCHPAS.Location = New System.Drawing.Point(264, 79)
        Me.btnCHPAS.Name = "btnCHPAS"
        Me.btnCHPAS.Size = New System.Drawing.Size(75, 23)
        Me.btnCHPAS.TabIndex = 5
        Me.btnCHPAS.Text = "Change Password"
        Me.btnCHPAS.UseVisualStyleBackColor = True
        '
        'txtNMKPAS2
        '
        Me.txtNMKPAS2.Location = New System.Drawing.Point(104, 80)
        Me.txtNMKPAS2.Name = "txtNMKPAS2"
        Me.txtNMKPAS2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtNMKPAS2.Size = New System.Drawing.Size(152, 20)
        Me.txtNMKPAS2.TabIndex = 4
        '
        'txtNMKPAS
        '
        Me.txtNMKPAS.Location = New System.Drawing.Point(104, 56)
        Me.txtNMKPAS.Name = "txtNMKPAS"
        Me.txtNMKPAS.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtNMKPAS.Size = New System.Drawing.Size(152, 20)
        Me.txtNMKPAS.TabIndex = 3
        '
        'txtCMKUSR
        '
        Me.txtCMKUSR.Location = New System.Drawing.Point(104, 8)
        Me.txtCMKUSR.Name = "txtCMKUSR"
        Me.txtCMKUSR.Size = New System.Drawing.Size(152, 20)
        Me.txtCMKUSR.TabIndex = 1
        '
        'txtCMKPAS
        '
        Me.txtCMKPAS.Location = New System.Drawing.Point(104, 32)
        Me.txtCMKPAS.Name = "txtCMKPAS"
        Me.txtCMKPAS.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtCMKPAS.Size = New System.Drawing.Size(152, 20)
        Me.txtCMKPAS.TabIndex = 2
        '
        'lblNMKPAS2
        '
        Me.lblNMKPAS2.AutoSize = True
        Me.lblNMKPAS2.Location = New System.Drawing.Point(8, 84)
        Me.lblNMKPAS2.Name = "lblNMKPAS2"
        Me.lblNMKPAS2.Size = New System.Drawing.Size(94, 13)
        Me.lblNMKPAS2.TabIndex = 0
        Me.lblNMKPAS2.Text = "Confirm Password:"
        '
        'lblCMKUSR
        '
        Me.lblCMKUSR.AutoSize = True
        Me.lblCMKUSR.Location = New System.Drawing.Point(8, 12)
        Me.lblCMKUSR.Name = "lblCMKUSR"
        Me.lblCMKUSR.Size = New System.Drawing.Size(58, 13)
        Me.lblCMKUSR.TabIndex = 0
        Me.lblCMKUSR.Text = "Username:"
        '
        'lblNMKPAS
        '
        Me.lblNMKPAS.AutoSize = True
        Me.lblNMKPAS.Location = New System.Drawing.Point(8, 60)
        Me.lblNMKPAS.Name = "lblNMKPAS"
        Me.lblNMKPAS.Size = New System.Drawing.Size(81, 13)
        Me.lblNMKPAS.TabIndex = 0
        Me.lblNMKPAS.Text = "New Password:"
        '
        'lblCMKPAS
        '
        Me.lblCMKPAS.AutoSize = True
        Me.lblCMKPAS.Location = New System.Drawing.Point(8, 36)
        Me.lblCMKPAS.Name = "lblCMKPAS"
        Me.lblCMKPAS.Size = New System.Drawing.Size(93, 13)
        Me.lblCMKPAS.TabIndex = 0
        Me.lblCMKPAS.Text = "Current Password:"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.btnCHUSR)
        Me.TabPage4.Controls.Add(Me.txtNUSR)
        Me.TabPage4.Controls.Add(Me.txtCPAS2)
        Me.TabPage4.Controls.Add(Me.txtCUSR)
        Me.TabPage4.Controls.Add(Me.txtCPAS)
        Me.TabPage4.Controls.Add(Me.lblNUSR)
        Me.TabPage4.Controls.Add(Me.lblCUSR)
        Me.TabPage4.Controls.Add(Me.lblCPAS2)
        Me.TabPage4.Controls.Add(Me.lblCPAS)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(344, 118)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Change Username"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'btnCHUSR
        '
        Me.btnCHUSR.Location = New System.Drawing.Point(264, 79)
        Me.btnCHUSR.Name = "btnCHUSR"
        Me.btnCHUSR.Size = New System.Drawing.Size(75, 23)
        Me.btnCHUSR.TabIndex = 5
        Me.btnCHUSR.Text = "Change Username"
        Me.btnCHUSR.UseVisualStyleBackColor = True
        '
        'txtNUSR
        '
        Me.txtNUSR.Location = New System.Drawing.Point(104, 80)
        Me.txtNUSR.Name = "txtNUSR"
        Me.txtNUSR.Size = New System.Drawing.Size(152, 20)
        Me.txtNUSR.TabIndex = 4
        '
        'txtCPAS2
        '
        Me.txtCPAS2.Location = New System.Drawing.Point(104, 56)
        Me.txtCPAS2.Name = "txtCPAS2"
        Me.txtCPAS2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtCPAS2.Size = New System.Drawing.Size(152, 20)
        Me.txtCPAS2.TabIndex = 3
        '
        'txtCUSR
        '
        Me.txtCUSR.Location = New System.Drawing.Point(104, 8)
        Me.txtCUSR.Name = "txtCUSR"
        Me.txtCUSR.Size = New System.Drawing.Size(152, 20)
        Me.txtCUSR.TabIndex = 1
        '
        'txtCPAS
        '
        Me.txtCPAS.Location = New System.Drawing.Point(104, 32)
        Me.txtCPAS.Name = "txtCPAS"
        Me.txtCPAS.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtCPAS.Size = New System.Drawing.Size(152, 20)
        Me.txtCPAS.TabIndex = 2
        '
        'lblNUSR
        '
        Me.lblNUSR.AutoSize = True
        Me.lblNUSR.Location = New System.Drawing.Point(8, 84)
        Me.lblNUSR.Name = "lblNUSR"
        Me.lblNUSR.Size = New System.Drawing.Size(83, 13)
        Me.lblNUSR.TabIndex = 7
        Me.lblNUSR.Text = "New Username:"
        '
        'lblCUSR
        '
        Me.lblCUSR.AutoSize = True
        Me.lblCUSR.Location = New System.Drawing.Point(8, 12)
        Me.lblCUSR.Name = "lblCUSR"
        Me.lblCUSR.Size = New System.Drawing.Size(58, 13)
        Me.lblCUSR.TabIndex = 6
        Me.lblCUSR.Text = "Username:"
        '
        'lblCPAS2
        '
        Me.lblCPAS2.AutoSize = True
        Me.lblCPAS2.Location = New System.Drawing.Point(8, 60)
        Me.lblCPAS2.Name = "lblCPAS2"
        Me.lblCPAS2.Size = New System.Drawing.Size(94, 13)
        Me.lblCPAS2.TabIndex = 9
        Me.lblCPAS2.Text = "Confirm Password:"
        '
        'lblCPAS
        '
        Me.lblCPAS.AutoSize = True
        Me.lblCPAS.Location = New System.Drawing.Point(8, 36)
        Me.lblCPAS.Name = "lblCPAS"
        Me.lblCPAS.Size = New System.Drawing.Size(56, 13)
        Me.lblCPAS.TabIndex = 8
        Me.lblCPAS.Text = "Password:"
        '
        'frmConf
        '
        Me.AcceptButton = Me.btnSnE
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnQuit
        Me.ClientSize = New System.Drawing.Size(369, 193)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnQuit)
        Me.Controls.Add(Me.btnSnE)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmConf"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configuration"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rbtnARC8 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnARC6 As System.Windows.Forms.RadioButton
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents txtBrowse As System.Windows.Forms.TextBox
    Friend WithEvents rbtnCITC As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnCITD As System.Windows.Forms.RadioButton
    Friend WithEvents btnSnE As System.Windows.Forms.Button
    Friend WithEvents btnQuit As System.Windows.Forms.Button
    Friend WithEvents chboxLOFM As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents chboxSSS As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents lblCMKPAS As System.Windows.Forms.Label
    Friend WithEvents lblPromptVICP As System.Windows.Forms.Label
    Friend WithEvents btnCHPAS As System.Windows.Forms.Button
    Friend WithEvents txtNMKPAS2 As System.Windows.Forms.TextBox
    Friend WithEvents txtNMKPAS As System.Windows.Forms.TextBox
    Friend WithEvents txtCMKUSR As System.Windows.Forms.TextBox
    Friend WithEvents txtCMKPAS As System.Windows.Forms.TextBox
    Friend WithEvents lblNMKPAS2 As System.Windows.Forms.Label
    Friend WithEvents lblCMKUSR As System.Windows.Forms.Label
    Friend WithEvents lblNMKPAS As System.Windows.Forms.Label
    Friend WithEvents chboxMTNA As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents btnCHUSR As System.Windows.Forms.Button
    Friend WithEvents txtNUSR As System.Windows.Forms.TextBox
    Friend WithEvents txtCPAS2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCUSR As System.Windows.Forms.TextBox
    Friend WithEvents txtCPAS As System.Windows.Forms.TextBox
    Friend WithEvents lblNUSR As System.Windows.Forms.Label
    Friend WithEvents lblCUSR As System.Windows.Forms.Label
    Friend WithEvents lblCPAS2 As System.Windows.Forms.Label
    Friend WithEvents lblCPAS As System.Windows.Forms.Label
    Friend WithEvents chboxAPNT As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents lblPuttyP As System.Windows.Forms.Label
    Friend WithEvents rbtnPITC As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnPITD As System.Windows.Forms.RadioButton
    Friend WithEvents btnPuBrowse As System.Windows.Forms.Button
    Friend WithEvents txtPuBrowse As System.Windows.Forms.TextBox
    Friend WithEvents cmbLOFM As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents chboxPSSH As System.Windows.Forms.CheckBox
End Class
