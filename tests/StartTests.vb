Public Class StartTests
    Inherits FormsTest

    ''' <summary>
    ''' CFG 5 (splash) and CFG 7 (ask password) pick the first window; the splash hands on after
    ''' 2.5 s. frmChecker itself is gone at once.
    ''' </summary>
    <Theory>
    <InlineData("YES", "YES", "frmSplash", "frmMasterKey")>
    <InlineData("YES", "NO", "frmSplash", "frmMain")>
    <InlineData("NO", "YES", "frmMasterKey", "frmMasterKey")>
    <InlineData("NO", "NO", "frmMain", "frmMain")>
    Public Sub Start_ShowsTheWindowsTheSettingsAskFor(Splash As String, AskPassword As String, First As String, Last As String)
        SetCFG(5, 1, Encrypt_100(Splash))
        SetCFG(7, 1, Encrypt_100(AskPassword))
        Forms.frmChecker.Show()
        Assert.Equal({First}, ShownForms())
        Pump(3000)
        Assert.Equal({Last}, ShownForms())
    End Sub

End Class
