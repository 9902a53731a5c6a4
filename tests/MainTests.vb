Imports System.Reflection
Public Class MainTests
    Inherits FormsTest

    <Fact>
    Public Sub VIClient_StartsTheCustomInstallation_WithTheForcedLocale()
        ' Node 0 turns the forced locale on and names it. Node 2 at NO makes ClientPath return
        ' node 3's custom path.
        SetCFG(0, 1, Encrypt_100("YES"))
        SetCFG(0, 2, Encrypt_110("German"))
        SetCFG(2, 1, Encrypt_100("NO"))
        SetCFG(3, 1, Encrypt_100(Stub("vpxclient")))
        Forms.frmMain.Show()
        Forms.frmMain.btnVIC.PerformClick()
        ' btnVIC_Click maps German to -locale de_DE, and these are the arguments the program was
        ' started with.
        Assert.Equal("-locale de_DE", StubLog("vpxclient"))
    End Sub

    <Theory>
    <InlineData("YES", """C:\Program Files\VMware\Infrastructure\Virtual Infrastructure Client\Launcher\VpxClient.exe""")>
    <InlineData("NO", """C:\Program Files (x86)\VMware\Infrastructure\Virtual Infrastructure Client\Launcher\VpxClient.exe""")>
    Public Sub VIClient_DefaultInstallation_IsLookedForWhereTheArchitectureHasIt(X86 As String, Expected As String)
        SetCFG(1, 1, Encrypt_100(X86))
        Forms.frmMain.Show()
        ' No client is expected at the default path, so StartClient's box begins with the quoted
        ' path: YES gives Program Files, NO gives Program Files (x86).
        Assert.StartsWith(Expected, MsgBoxOf(AddressOf Forms.frmMain.btnVIC.PerformClick))
    End Sub

    <Fact>
    Public Sub Putty_IsThereOnlyWhileSet_AndStartsTheCustomInstallation()
        SetCFG(8, 0, Encrypt_120("NO"))
        Forms.frmMain.Show()
        Assert.False(Forms.frmMain.btnPutty.Visible)
        Forms.frmMain.btnConf.PerformClick()
        Forms.frmConf.chboxPSSH.Checked = True
        Forms.frmConf.rbtnPITC.Checked = True
        Forms.frmConf.txtPuBrowse.Text = Stub("putty")
        ' Save and Exit enables frmMain again, whose handler rereads node 8 and shows the button.
        Forms.frmConf.btnSnE.PerformClick()
        Assert.True(Forms.frmMain.btnPutty.Visible)
        Forms.frmMain.btnPutty.PerformClick()
        ' btnPutty_Click passes empty arguments.
        Assert.Equal("", StubLog("putty"))
    End Sub

    <Fact>
    Public Sub Minimizing_GoesToTheTray_OnlyWhenSet()
        Dim Main As VEAM.frmMain = Forms.frmMain
        SetCFG(6, 1, Encrypt_100("NO"))
        Main.Show()
        ' Pump lets the window messages behind Show and WindowState run before the checks.
        Pump(500)
        Main.WindowState = FormWindowState.Minimized
        Pump(500)
        Assert.Equal(FormWindowState.Minimized, Main.WindowState)
        Assert.True(Main.Visible)
        Main.WindowState = FormWindowState.Normal
        Pump(500)

        ' frmMain_Resize reloads the file on every minimize, so YES takes effect without reopening
        ' the window.
        SetCFG(6, 1, Encrypt_100("YES"))
        Main.WindowState = FormWindowState.Minimized
        Pump(500)
        Assert.False(Main.Visible)
        Assert.True(Main.NotifyIcon1.Visible)
        ' Reflection raises the tray icon's double-click event as a real double-click would.
        GetType(NotifyIcon).GetMethod("OnMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Main.NotifyIcon1, {New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)})
        Pump(500)
        Assert.True(Main.Visible)
        Assert.False(Main.NotifyIcon1.Visible)
    End Sub

End Class
