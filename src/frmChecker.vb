Imports System.Xml
''' <summary>
''' The startup form. It shows nothing of its own: its Load picks the first form to show, and that
''' form (or this Load, for frmMain) closes it.
''' </summary>
Public Class frmChecker

    Private Sub frmChecker_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Dim EcfgFname As String = "EncCFG.xml"              'Encrypted Configuration File Name
        Dim xmlDoc As New Xml.XmlDocument                   'XML Document object
        xmlDoc.Load(EcfgFname)      'Load the XML document

        Dim xnList As XmlNodeList = xmlDoc.DocumentElement.SelectNodes("/General_Config/Main_Config/CFG")

        ' Sixth CFG node shows the splash, which closes this form; else the eighth asks for the
        ' master key, whose Load closes this form.
        If Decrypt_100(xnList(5).Attributes(1).InnerText) = "YES" Then
            frmSplash.Show()
        ElseIf Decrypt_100(xnList(7).Attributes(1).InnerText) = "YES" Then
            frmMasterKey.Show()
        Else
            frmMain.Show()
            Me.Close()
        End If
    End Sub

End Class
