' Edits the settings kept in EncCFG.xml through this form's controls. The form addresses the CFG
' nodes under /General_Config/Main_Config and their attributes by position: Load decodes each
' value into a checkbox, radio button or text box, and btnSnE writes the controls back through the
' matching Encrypt_ variant. Each setting must therefore keep the same node index, attribute index
' and Encrypt_/Decrypt_ pair in both handlers. Node 4 holds the username and password, which only
' btnCHPAS and btnCHUSR change. Each handler reloads the file from disk. Every exit path refocuses
' frmMain and re-enables it.
Imports System.Xml
Public Class frmConf
    Public LOFM As String
    Public ARC8 As String
    Public CITD As String
    Public CITC As String
    ''' <summary>
    ''' The browse handlers assign CITC and PITC, but btnSnE saves the text box contents rather than
    ''' these fields.
    ''' </summary>
    Public PITD As String
    Public PITC As String
    Public AR86 As String
    Public AR64 As String
    Public LF As String
    Public CD As String
    Public CC As String
    ''' <summary>
    ''' Holds TabPage5 after chboxPSSH_CheckedChanged removes it, so the page can be inserted again
    ''' later.
    ''' </summary>
    Public TP5C As New List(Of TabPage)

    ''' <summary>
    ''' This runs on every close, including the Me.Close calls in btnQuit_Click and btnSnE_Click, so
    ''' frmMain is re-enabled even if the form is closed from its title bar.
    ''' </summary>
    Private Sub frmConf_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frmMain.Focus()
        frmMain.Enabled = True
    End Sub

    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        frmMain.Focus()
        frmMain.Enabled = True
        Me.Close()
    End Sub

    Private Sub frmConf_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim LOFMC_CONF As String
        Dim LOFML_CONF As String
        Dim ARC86_CONF As String
        Dim CITD_CONF As String
        Dim CITC_CONF As String
        Dim PITD_CONF As String
        Dim PITC_CONF As String
        Dim SSS_CONF As String
        Dim MTNA_CONF As String
        Dim APNT_CONF As String

        ' A bare file name resolves against the process's current working directory.
        Dim CFGF As String = "EncCFG.xml"
        Dim XDOC As New XmlDocument
        XDOC.Load(CFGF)
        Dim XDOCNODE As XmlNodeList
        ' The nodes are indexed in document order, and the code below reads up to index 8. With
        ' fewer than nine CFG nodes, or fewer attributes than the indexes used, the load throws an
        ' exception.
        XDOCNODE = XDOC.DocumentElement.SelectNodes("/General_Config/Main_Config/CFG")
        ' Attribute 0 of nodes 0 to 7 is never read here. Node 4 is skipped because it holds the
        ' credentials used by the change handlers.
        LOFMC_CONF = Decrypt_100(XDOCNODE(0).Attributes(1).InnerText)
        LOFML_CONF = Decrypt_110(XDOCNODE(0).Attributes(2).InnerText)
        ARC86_CONF = Decrypt_100(XDOCNODE(1).Attributes(1).InnerText)
        CITD_CONF = Decrypt_100(XDOCNODE(2).Attributes(1).InnerText)
        CITC_CONF = Decrypt_100(XDOCNODE(3).Attributes(1).InnerText)
        SSS_CONF = Decrypt_100(XDOCNODE(5).Attributes(1).InnerText)
        MTNA_CONF = Decrypt_100(XDOCNODE(6).Attributes(1).InnerText)
        APNT_CONF = Decrypt_100(XDOCNODE(7).Attributes(1).InnerText)
        ' Node 8 mixes encodings: attribute 0 goes through Decrypt_120, attribute 1 through
        ' Decrypt_100 and attribute 2 through Decrypt_110.
        Dim PSSHC_CONF As String = Decrypt_120(XDOCNODE(8).Attributes(0).InnerText)
        PITD_CONF = Decrypt_100(XDOCNODE(8).Attributes(1).InnerText)
        PITC_CONF = Decrypt_110(XDOCNODE(8).Attributes(2).InnerText)
        ' The comparison is exact and case-sensitive, so a decoded "yes", "" or any other value
        ' counts as off.
        If LOFMC_CONF = "YES" Then
            chboxLOFM.Checked = True
            cmbLOFM.Enabled = True
            ' If setting Checked raises chboxLOFM_CheckedChanged, that handler selects index 0
            ' first, and this line then replaces that choice.
            cmbLOFM.SelectedItem = LOFML_CONF
        Else
            chboxLOFM.Checked = False
            cmbLOFM.Enabled = False
        End If
        If ARC86_CONF = "YES" Then
            rbtnARC6.Checked = False
            rbtnARC8.Checked = True
        Else
            rbtnARC6.Checked = True
            rbtnARC8.Checked = False
        End If
        ' "YES" means the default option is in use, so the stored path in node 3 is ignored and
        ' the path box stays empty and disabled.
        If CITD_CONF = "YES" Then
            rbtnCITD.Checked = True
            rbtnCITC.Checked = False
            btnBrowse.Enabled = False
            txtBrowse.Text = ""
            txtBrowse.Enabled = False
        Else
            rbtnCITD.Checked = False
            rbtnCITC.Checked = True
            btnBrowse.Enabled = True
            txtBrowse.Enabled = True
            txtBrowse.Text = CITC_CONF
        End If
        ' Only exact "YES" and "NO" are acted on. Any other value leaves the checkbox and TabPage5
        ' as the designer set them.
        If PSSHC_CONF = "YES" Then
            chboxPSSH.Checked = True
        ElseIf PSSHC_CONF = "NO" Then
            chboxPSSH.Checked = False
            TabControl1.Controls.Remove(TabPage5)
        End If

        If PITD_CONF = "YES" Then
            rbtnPITD.Checked = True
            rbtnPITC.Checked = False
            btnPuBrowse.Enabled = False
            txtPuBrowse.Text = ""
            txtPuBrowse.Enabled = False
        Else
            rbtnPITD.Checked = False
            rbtnPITC.Checked = True
            btnPuBrowse.Enabled = True
            txtPuBrowse.Enabled = True
            txtPuBrowse.Text = PITC_CONF
        End If
        If SSS_CONF = "YES" Then
            chboxSSS.Checked = True
        Else
            chboxSSS.Checked = False
        End If
        If MTNA_CONF = "YES" Then
            chboxMTNA.Checked = True
        Else
            chboxMTNA.Checked = False
        End If
        If APNT_CONF = "YES" Then
            chboxAPNT.Checked = True
        Else
            chboxAPNT.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Because CITD and CITC form a radio pair, choosing CITD unchecks CITC and this handler
    ''' disables the browse controls. Their text is kept.
    ''' </summary>
    Private Sub rbtnCITC_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rbtnCITC.CheckedChanged
        If rbtnCITC.Checked = True Then
            btnBrowse.Enabled = True
            txtBrowse.Enabled = True
        Else
            btnBrowse.Enabled = False
            txtBrowse.Enabled = False
        End If
    End Sub

    Private Sub rbtnPITD_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnPITD.CheckedChanged
        If rbtnPITC.Checked = True Then
            btnPuBrowse.Enabled = True
            txtPuBrowse.Enabled = True
        Else
            btnPuBrowse.Enabled = False
            txtPuBrowse.Enabled = False
        End If
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        ' Cancelling the dialog leaves both the field and the text box unchanged.
        If OpenFileDialog.ShowDialog() = DialogResult.OK Then
            CITC = OpenFileDialog.FileName
            txtBrowse.Text = CITC
        End If
    End Sub

    Private Sub btnPuBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPuBrowse.Click
        If OpenFileDialog.ShowDialog() = DialogResult.OK Then
            PITC = OpenFileDialog.FileName
            txtPuBrowse.Text = PITC
        End If
    End Sub

    ''' <summary>
    ''' Only the attributes set below are overwritten. Node 4 and attribute 0 of nodes 0 to 7 keep
    ''' whatever the file held when it was reloaded.
    ''' </summary>
    Private Sub btnSnE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSnE.Click
        Dim CFGF As String = "EncCFG.xml"
        Dim XDOC As New XmlDocument
        XDOC.Load(CFGF)
        Dim XDOCNODE As XmlNodeList
        XDOCNODE = XDOC.DocumentElement.SelectNodes("/General_Config/Main_Config/CFG")
        If chboxLOFM.Checked = True Then
            XDOCNODE.Item(0).Attributes(1).InnerText = Encrypt_100("YES")
            XDOCNODE.Item(0).Attributes(2).InnerText = Encrypt_110(CStr(cmbLOFM.SelectedItem))
        Else
            XDOCNODE.Item(0).Attributes(1).InnerText = Encrypt_100("NO")
            XDOCNODE.Item(0).Attributes(2).InnerText = Encrypt_110("")
        End If
        If rbtnARC8.Checked = True Then
            XDOCNODE.Item(1).Attributes(1).InnerText = Encrypt_100("YES")
        Else
            XDOCNODE.Item(1).Attributes(1).InnerText = Encrypt_100("NO")
        End If
        If rbtnCITD.Checked = True Then
            XDOCNODE.Item(2).Attributes(1).InnerText = Encrypt_100("YES")
            ' The default option stores an encoded "" in node 3, so the next Load shows an empty
            ' path. Otherwise whatever is typed in txtBrowse is saved, not only paths chosen
            ' through the dialog.
            XDOCNODE.Item(3).Attributes(1).InnerText = Encrypt_100("")
        Else
            XDOCNODE.Item(2).Attributes(1).InnerText = Encrypt_100("NO")
            XDOCNODE.Item(3).Attributes(1).InnerText = Encrypt_100(txtBrowse.Text)
        End If
        If chboxSSS.Checked = True Then
            XDOCNODE(5).Attributes(1).InnerText = Encrypt_100("YES")
        Else
            XDOCNODE(5).Attributes(1).InnerText = Encrypt_100("NO")
        End If
        If chboxMTNA.Checked = True Then
            XDOCNODE(6).Attributes(1).InnerText = Encrypt_100("YES")
        Else
            XDOCNODE(6).Attributes(1).InnerText = Encrypt_100("NO")
        End If
        If chboxAPNT.Checked = True Then
            XDOCNODE(7).Attributes(1).InnerText = Encrypt_100("YES")
        Else
            XDOCNODE(7).Attributes(1).InnerText = Encrypt_100("NO")
        End If
        If chboxPSSH.Checked = True Then
            XDOCNODE(8).Attributes(0).InnerText = Encrypt_120("YES")
        Else
            XDOCNODE(8).Attributes(0).InnerText = Encrypt_120("NO")
        End If
        If rbtnPITD.Checked = True Then
            XDOCNODE(8).Attributes(1).InnerText = Encrypt_100("YES")
            XDOCNODE(8).Attributes(2).InnerText = Encrypt_110("")
        Else
            XDOCNODE(8).Attributes(1).InnerText = Encrypt_100("NO")
            XDOCNODE(8).Attributes(2).InnerText = Encrypt_110(txtPuBrowse.Text)
        End If

        ' An exception from Load or Save ends the handler before frmMain is refocused and the form
        ' closes.
        XDOC.Save(CFGF)
        frmMain.Focus()
        frmMain.Enabled = True
        Me.Close()
    End Sub

    Private Sub btnCHPAS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCHPAS.Click
        Dim CFGF As String = "EncCFG.xml"
        Dim XDOC As New XmlDocument
        Dim CMKUSER As String = txtCMKUSR.Text
        Dim CMKPASS As String = txtCMKPAS.Text
        Dim NMKPASS As String = txtNMKPAS.Text
        Dim NMKPASS2 As String = txtNMKPAS2.Text
        XDOC.Load(CFGF)
        Dim XDOCNODE As XmlNodeList
        XDOCNODE = XDOC.DocumentElement.SelectNodes("/General_Config/Main_Config/CFG")
        ' The username is compared exactly after decoding attribute 0. The password is checked
        ' with PasswordMatches against attribute 1, which HashPassword writes. Because this uses
        ' And rather than AndAlso, PasswordMatches runs even when the username does not match.
        If CMKUSER = Decrypt_120(XDOCNODE(4).Attributes(0).InnerText) And PasswordMatches(CMKPASS, XDOCNODE(4).Attributes(1).InnerText) Then
            ' If either new password box is empty, or the two boxes differ, nothing is saved, no
            ' message appears and the boxes keep their text.
            If NMKPASS <> "" And NMKPASS2 <> "" Then
                If NMKPASS = NMKPASS2 Then
                    ' Only the stored password is replaced. Attribute 0 keeps the current
                    ' username.
                    XDOCNODE(4).Attributes(1).InnerText = HashPassword(NMKPASS)
                    XDOC.Save(CFGF)
                    txtCMKUSR.Text = ""
                    txtCMKPAS.Text = ""
                    txtNMKPAS.Text = ""
                    txtNMKPAS2.Text = ""
                    MsgBox("Old password changed, use new password for access to this application in future", MsgBoxStyle.Information, "Old password changed successfully")
                End If
            End If
        Else
            MsgBox("Current username/password is not correct, try again!", MsgBoxStyle.Exclamation, "Incorrect username/password")
            txtCMKUSR.Focus()
        End If
    End Sub

    Private Sub btnCHUSR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCHUSR.Click
        Dim CFGF As String = "EncCFG.xml"
        Dim XDOC As New XmlDocument
        Dim CUSER As String = txtCUSR.Text
        Dim CPASS As String = txtCPAS.Text
        Dim CPASS2 As String = txtCPAS2.Text
        ' NUSER is not checked, so an empty new username is encoded and stored as it stands.
        Dim NUSER As String = txtNUSR.Text
        XDOC.Load(CFGF)
        Dim XDOCNODE As XmlNodeList
        XDOCNODE = XDOC.DocumentElement.SelectNodes("/General_Config/Main_Config/CFG")
        ' A mismatched confirmation and a wrong username or password both show the "incorrect"
        ' message.
        If CPASS <> "" And CPASS2 <> "" And CPASS = CPASS2 And CUSER = Decrypt_120(XDOCNODE(4).Attributes(0).InnerText) And PasswordMatches(CPASS, XDOCNODE(4).Attributes(1).InnerText) Then
            ' The password attribute is left untouched, so the current password stays valid under
            ' the new username.
            XDOCNODE(4).Attributes(0).InnerText = Encrypt_120(NUSER)
            XDOC.Save(CFGF)
            txtCUSR.Text = ""
            txtCPAS.Text = ""
            txtCPAS2.Text = ""
            txtNUSR.Text = ""
            MsgBox("Old username changed, use new username for access to this application in future", MsgBoxStyle.Information, "Old username changed successfully")
        Else
            MsgBox("Current username/password is not correct, try again!", MsgBoxStyle.Exclamation, "Incorrect username/password")
            txtCUSR.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Checking the box reinserts TP5C(0) at tab index 2, so the page returns as the third tab
    ''' whatever its earlier position.
    ''' </summary>
    Private Sub chboxPSSH_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chboxPSSH.CheckedChanged
        If chboxPSSH.Checked = False Then
            TP5C.Add(TabPage5)
            TabControl1.TabPages.Remove(TabPage5)
        Else
            TP5C.Add(TabPage5)
            TabControl1.TabPages.Remove(TabPage5)
            TabControl1.TabPages.Insert(2, TP5C(0))
        End If
    End Sub

    Private Sub chboxLOFM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chboxLOFM.CheckedChanged
        If chboxLOFM.Checked = True Then
            cmbLOFM.Enabled = True
            ' Re-checking the box always resets the choice to the first item. If cmbLOFM has no
            ' items, this line throws an ArgumentOutOfRangeException.
            cmbLOFM.SelectedIndex = 0
        Else
            cmbLOFM.Enabled = False
        End If
    End Sub

End Class
