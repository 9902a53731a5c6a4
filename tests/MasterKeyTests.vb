''' <summary>
''' Only the matching username and password may show frmMain, and the prompt must be gone
''' afterwards.
''' </summary>
Public Class MasterKeyTests
    Inherits FormsTest

    <Fact>
    Public Sub MasterKey_ShowsTheMainWindow_OnlyForTheRightUsernameAndPassword()
        Assert.False(MasterKeyOpens("admin", "wrong"))
        Assert.False(MasterKeyOpens("", "veam"))
        Assert.True(MasterKeyOpens("admin", "veam"))
        Assert.DoesNotContain("frmMasterKey", ShownForms())
    End Sub

End Class
