''' <summary>
''' Drives the configuration window from frmMain's button and checks what its controls leave in
''' EncCFG.xml. Each test opens it with OpenConf, sets controls, clicks a button and reads back the
''' file or a freshly opened window. MsgBoxOf closes dialogs and message boxes so that the clicks
''' return. The password and username tests end at the Master Key prompt to prove which credentials
''' were saved.
''' </summary>
Public Class ConfTests
    Inherits FormsTest

    ''' <summary>
    ''' Clicking Configuration disables frmMain and shows the default frmConf instance, which is
    ''' returned.
    ''' </summary>
    Private Function OpenConf() As VEAM.frmConf
        Forms.frmMain.Show()
        Forms.frmMain.btnConf.PerformClick()
        Return Forms.frmConf
    End Function

    <Fact>
    Public Sub SaveAndExit_KeepsTheSettings_ForTheNextConfiguration()
        Dim Conf As VEAM.frmConf = OpenConf()
        Conf.chboxLOFM.Checked = True
        Conf.cmbLOFM.SelectedItem = "German"
        Conf.rbtnARC8.Checked = True
        Conf.chboxSSS.Checked = False
        Conf.chboxMTNA.Checked = True
        Conf.rbtnCITC.Checked = True
        Conf.txtBrowse.Text = "/opt/vic/vpxclient.exe"
        Conf.rbtnPITC.Checked = True
        Conf.txtPuBrowse.Text = "/opt/putty/putty"
        ' Browse is clicked on each tab and its dialog is cancelled, so the typed paths must
        ' survive a cancelled browse.
        Conf.TabControl1.SelectedTab = Conf.TabPage2
        MsgBoxOf(AddressOf Conf.btnBrowse.PerformClick)
        Conf.TabControl1.SelectedTab = Conf.TabPage5
        MsgBoxOf(AddressOf Conf.btnPuBrowse.PerformClick)
        Conf.btnSnE.PerformClick()
        Assert.True(Forms.frmMain.Enabled)

        ' A second OpenConf after Save and Exit must read the values back from the file. chboxAPNT
        ' is expected checked although only chboxMTNA was set.
        Conf = OpenConf()
        Assert.Equal("German", Conf.cmbLOFM.SelectedItem)
        Assert.True(Conf.rbtnARC8.Checked)
        Assert.False(Conf.chboxSSS.Checked)
        Assert.True(Conf.chboxMTNA.Checked)
        Assert.True(Conf.chboxAPNT.Checked)
        Assert.Equal("/opt/vic/vpxclient.exe", Conf.txtBrowse.Text)
        Assert.Equal("/opt/putty/putty", Conf.txtPuBrowse.Text)
    End Sub

    <Fact>
    Public Sub Configuration_DisablesTheMainWindow_AndQuitGivesItBack_LeavingTheFile()
        ' Quit must leave the file byte for byte as it was, even after a checkbox changed.
        Dim Before As String = CFGText()
        Dim Conf As VEAM.frmConf = OpenConf()
        Assert.False(Forms.frmMain.Enabled)
        Conf.chboxSSS.Checked = False
        Conf.btnQuit.PerformClick()
        Assert.True(Forms.frmMain.Enabled)
        Assert.Equal(Before, CFGText())
    End Sub

    <Fact>
    Public Sub PuttyTab_IsThereOnlyWhilePuttyIsChecked_AndComesBackThird()
        ' The ninth node's first attribute, written with the 120 key that frmMain reads it with,
        ' hides the PuTTY tab at start.
        SetCFG(8, 0, Encrypt_120("NO"))
        Dim Conf As VEAM.frmConf = OpenConf()
        Assert.DoesNotContain(Conf.TabPage5, Conf.TabControl1.TabPages.Cast(Of TabPage)())
        Conf.chboxPSSH.Checked = True
        ' Checking the box puts the tab back at index 2 of five.
        Assert.Same(Conf.TabPage5, Conf.TabControl1.TabPages(2))
        Assert.Equal(5, Conf.TabControl1.TabPages.Count)
        Conf.chboxPSSH.Checked = False
        Assert.DoesNotContain(Conf.TabPage5, Conf.TabControl1.TabPages.Cast(Of TabPage)())
    End Sub

    <Fact>
    Public Sub ChangePassword_NeedsTheCurrentKey_ThenTheNewOneIsAsked()
        Dim Before As String = CFGText()
        Dim Conf As VEAM.frmConf = OpenConf()
        Conf.TabControl1.SelectedTab = Conf.TabPage3
        Conf.txtCMKUSR.Text = "admin"
        Conf.txtCMKPAS.Text = "wrong"
        Conf.txtNMKPAS.Text = "n3w"
        Conf.txtNMKPAS2.Text = "n3w"
        ' A wrong current password must bring the error box and leave the file untouched.
        Assert.Equal("Current username/password is not correct, try again!", MsgBoxOf(AddressOf Conf.btnCHPAS.PerformClick))
        Assert.Equal(Before, CFGText())

        Conf.txtCMKPAS.Text = "veam"
        Assert.StartsWith("Old password changed", MsgBoxOf(AddressOf Conf.btnCHPAS.PerformClick))
        Dim XDOC As New Xml.XmlDocument
        XDOC.Load("EncCFG.xml")
        ' The fifth node's second attribute now holds a salted hash that the new password matches.
        Assert.True(PasswordMatches("n3w", XDOC.SelectNodes("/General_Config/Main_Config/CFG")(4).Attributes(1).InnerText))
        Conf.btnQuit.PerformClick()
        Forms.frmMain.Close()
        Assert.False(MasterKeyOpens("admin", "veam"))
        Assert.True(MasterKeyOpens("admin", "n3w"))
    End Sub

    <Fact>
    Public Sub ChangeUsername_NeedsThePasswordTwice_ThenTheNewNameIsAsked()
        Dim Before As String = CFGText()
        Dim Conf As VEAM.frmConf = OpenConf()
        Conf.TabControl1.SelectedTab = Conf.TabPage4
        Conf.txtCUSR.Text = "admin"
        Conf.txtCPAS.Text = "veam"
        ' The two password fields differ, so the change is refused even though the first one is
        ' right.
        Conf.txtCPAS2.Text = "other"
        Conf.txtNUSR.Text = "root"
        Assert.Equal("Current username/password is not correct, try again!", MsgBoxOf(AddressOf Conf.btnCHUSR.PerformClick))
        Assert.Equal(Before, CFGText())

        Conf.txtCPAS2.Text = "veam"
        Assert.StartsWith("Old username changed", MsgBoxOf(AddressOf Conf.btnCHUSR.PerformClick))
        Conf.btnQuit.PerformClick()
        Forms.frmMain.Close()
        Assert.False(MasterKeyOpens("admin", "veam"))
        Assert.True(MasterKeyOpens("root", "veam"))
    End Sub

End Class
