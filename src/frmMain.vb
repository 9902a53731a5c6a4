Imports System.Xml
Public Class frmMain

    ''' <summary>
    ''' EncCFG.xml is loaded afresh on each use, so what frmConf saved is what counts.
    ''' </summary>
    Private Function LoadCFG() As XmlNodeList
        Dim EcfgFname As String = "EncCFG.xml"              'Encrypted Configuration File Name
        Dim xmlDoc As New Xml.XmlDocument                   'XML Document object
        xmlDoc.Load(EcfgFname)      'Load the XML document
        Return xmlDoc.DocumentElement.SelectNodes("/General_Config/Main_Config/CFG")
    End Function

    ''' <summary>
    ''' The Putty button is there only while the ninth CFG node's first attribute is YES; frmConf
    ''' gives this form back by enabling it, so the setting is read again then.
    ''' </summary>
    Private Sub frmMain_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load, MyBase.EnabledChanged
        If Me.Enabled Then
            btnPutty.Visible = Decrypt_120(LoadCFG()(8).Attributes(0).InnerText) = "YES"
        End If
    End Sub

    Private Sub btnConf_Click(sender As System.Object, e As System.EventArgs) Handles btnConf.Click
        Me.Enabled = False
        frmConf.Show()
    End Sub

    Private Sub btnVIC_Click(sender As System.Object, e As System.EventArgs) Handles btnVIC.Click
        Dim xnList As XmlNodeList = LoadCFG()
        ' Third CFG node: default installation YES/NO; the fourth holds the custom path.
        Dim VICPath As String = ClientPath(xnList, Decrypt_100(xnList(2).Attributes(1).InnerText), "VMware\Infrastructure\Virtual Infrastructure Client\Launcher\VpxClient.exe", Decrypt_100(xnList(3).Attributes(1).InnerText))
        Dim VICArgs As String = ""
        If Decrypt_100(xnList(0).Attributes(1).InnerText) = "YES" Then
            Select Case Decrypt_110(xnList(0).Attributes(2).InnerText)
                Case "German" : VICArgs = "-locale de_DE"
                Case "Japanese" : VICArgs = "-locale ja_JP"
                Case "Korean" : VICArgs = "-locale ko_KR"
                Case "Simplified Chinese" : VICArgs = "-locale zh_CN"
                Case "France" : VICArgs = "-locale fr_FR"
                Case Else : VICArgs = "-locale en_US"
            End Select
        End If
        StartClient(VICPath, VICArgs)
    End Sub

    Private Sub btnPutty_Click(sender As System.Object, e As System.EventArgs) Handles btnPutty.Click
        Dim xnList As XmlNodeList = LoadCFG()
        StartClient(ClientPath(xnList, Decrypt_100(xnList(8).Attributes(1).InnerText), "PuTTY\putty.exe", Decrypt_110(xnList(8).Attributes(2).InnerText)), "")
    End Sub

    ''' <summary>
    ''' A default installation lies under Program Files for x86 (second CFG node YES) and under
    ''' Program Files (x86) for x64; else the custom path counts.
    ''' </summary>
    Private Function ClientPath(ByVal xnList As XmlNodeList, ByVal IsDefault As String, ByVal Folder As String, ByVal CustomPath As String) As String
        If IsDefault <> "YES" Then Return CustomPath
        If Decrypt_100(xnList(1).Attributes(1).InnerText) = "YES" Then Return "C:\Program Files\" & Folder
        Return "C:\Program Files (x86)\" & Folder
    End Function

    Private Sub StartClient(ByVal ClientPath As String, ByVal ClientArgs As String)
        If System.IO.File.Exists(ClientPath) Then
            Process.Start(ClientPath, ClientArgs)
        Else
            MsgBox("""" & ClientPath & """ is not found, check the installation in Configuration", MsgBoxStyle.Exclamation, "Client not found")
        End If
    End Sub

    ''' <summary>
    ''' With the seventh CFG node at YES a minimized window hides behind the tray icon. While the
    ''' icon shows, the window is in the tray already: restoring it fires this too.
    ''' </summary>
    Private Sub frmMain_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize
        If Me.WindowState = FormWindowState.Minimized And Not NotifyIcon1.Visible Then
            If Decrypt_100(LoadCFG()(6).Attributes(1).InnerText) = "YES" Then
                NotifyIcon1.Visible = True
                Me.Hide()
            End If
        End If
    End Sub

    Private Sub NotifyIcon1_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        Me.Show()
        Me.WindowState = FormWindowState.Normal
        NotifyIcon1.Visible = False
    End Sub

End Class
