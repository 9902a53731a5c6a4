Imports System.Xml
Public NotInheritable Class frmSplash

    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        frmChecker.Close()
        ' Set up the dialog text at runtime according to the application's assembly information.  

        'Application title
        If My.Application.Info.Title <> "" Then
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            'If the application title is missing, use the application name, without the extension
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        Copyright.Text = My.Application.Info.Copyright

        Timer.Start()

    End Sub

    ''' <summary>
    ''' Fires 2500 ms after Load starts the timer; both branches stop it so the choice is made a
    ''' single time.
    ''' </summary>
    Private Sub Timer_Tick(sender As System.Object, e As System.EventArgs) Handles Timer.Tick
        Dim EcfgFname As String = "EncCFG.xml"              'Encrypted Configuration File Name
        Dim xmlDoc As New Xml.XmlDocument                   'XML Document object
        xmlDoc.Load(EcfgFname)      'Load the XML document

        Dim xnList As XmlNodeList = xmlDoc.DocumentElement.SelectNodes("/General_Config/Main_Config/CFG")

        Dim IsAskMasterKey As String = ""
        ' Eighth CFG node, second attribute; only an exact "YES" asks for the master key, any
        ' other value opens frmMain directly.
        IsAskMasterKey = Decrypt_100(xnList(7).Attributes(1).InnerText)
        If IsAskMasterKey = "YES" Then
            frmMasterKey.Show()
            Me.Timer.Stop()
            Me.Close()
        Else
            frmMain.Show()
            Me.Timer.Stop()
            Me.Close()
        End If
    End Sub

End Class
