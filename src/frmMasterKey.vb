' Gate form that shows frmMain only after the typed username and password match values read from
' the fifth CFG node of EncCFG.xml. On load it reads the sixth CFG node and closes frmChecker when
' that value decodes to exactly "NO". Each handler reloads the file, so changes to it apply on the
' next click.
Imports System.Xml
Public Class frmMasterKey

    Private Sub PassMeNow()
        frmMain.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' End stops the whole application at once, not just this form.
    ''' </summary>
    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        End
    End Sub

    Private Sub btnCheck_Click(sender As System.Object, e As System.EventArgs) Handles btnCheck.Click

        Dim EcfgFname As String = "EncCFG.xml"              'Encrypted Configuration File Name

        Dim xmlDoc As New Xml.XmlDocument                   'XML Document object

        xmlDoc.Load(EcfgFname)      'Load the XML document
        Dim xnList As XmlNodeList = xmlDoc.DocumentElement.SelectNodes("/General_Config/Main_Config/CFG")
        ' Index 4 is the fifth CFG node in document order; only the username attribute is decoded,
        ' while the password attribute is handed to PasswordMatches as stored.
        Dim Allow_Me_Pass_MKU As String = Decrypt_120(xnList(4).Attributes(0).InnerText)
        Dim Allow_Me_Pass_MKP As String = xnList(4).Attributes(1).InnerText

        If txtMKU.Text <> "" And txtMKP.Text <> "" Then
            ' VB's And does not short-circuit, so PasswordMatches runs even when the username
            ' differs.
            If txtMKU.Text = Allow_Me_Pass_MKU And PasswordMatches(txtMKP.Text, Allow_Me_Pass_MKP) Then
                frmMain.Show()
                Me.Close()
            Else
                MsgBox("Username or Password is incorrect", MsgBoxStyle.Critical, "Incorrect Info")
                txtMKU.Focus()
            End If
        Else
            MsgBox("Please enter Username or Password", MsgBoxStyle.OkOnly, "No proper info")
        End If

    End Sub

    Private Sub frmMasterKey_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        Dim EcfgFname As String = "EncCFG.xml"              'Encrypted Configuration File Name
        Dim xmlDoc As New Xml.XmlDocument                   'XML Document object
        xmlDoc.Load(EcfgFname)      'Load the XML document

        Dim xnList As XmlNodeList = xmlDoc.DocumentElement.SelectNodes("/General_Config/Main_Config/CFG")

        Dim IsShowSplash As String = ""
        ' Second attribute of the sixth CFG node; the comparison is case-sensitive, so "no" keeps
        ' frmChecker open.
        IsShowSplash = Decrypt_100(xnList(5).Attributes(1).InnerText)
        If IsShowSplash = "NO" Then
            frmChecker.Close()
        End If

    End Sub
End Class
