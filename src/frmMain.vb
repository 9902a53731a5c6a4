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
        Dim VICPath As String
        ' Third CFG node: default installation, whose folder the second (x86) picks; else the
        ' fourth holds the custom path.
        If Decrypt_100(xnList(2).Attributes(1).InnerText) = "YES" Then
            If Decrypt_100(xnList(1).Attributes(1).InnerText) = "YES" Then
                VICPath = "C:\Program Files\VMware\Infrastructure\Virtual Infrastructure Client\Launcher\VpxClient.exe"
            Else
                VICPath = "C:\Program Files (x86)\VMware\Infrastructure\Virtual Infrastructure Client\Launcher\VpxClient.exe"
            End If
        Else
            VICPath = Decrypt_100(xnList(3).Attributes(1).InnerText)
        End If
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
        Dim PuttyPath As String
        If Decrypt_100(xnList(8).Attributes(1).InnerText) = "YES" Then
            If Decrypt_100(xnList(1).Attributes(1).InnerText) = "YES" Then
                PuttyPath = "C:\Program Files\PuTTY\putty.exe"
            Else
                PuttyPath = "C:\Program Files (x86)\PuTTY\putty.exe"
            End If
        Else
            PuttyPath = Decrypt_110(xnList(8).Attributes(2).InnerText)
        End If
        StartClient(PuttyPath, "")
    End Sub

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
