Imports System.IO
Imports System.Reflection
Imports System.Xml
''' <summary>
''' Each test runs the forms on its own copy of the shipped EncCFG.xml, in a folder that is the
''' working directory, as the program reads it. The forms are the program's default instances.
''' </summary>
Public MustInherit Class FormsTest
    Implements IDisposable

    Private ReadOnly OldDir As String = Environment.CurrentDirectory
    Protected ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Protected Sub New()
        Directory.CreateDirectory(Dir)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "EncCFG.xml"), Path.Combine(Dir, "EncCFG.xml"))
        Environment.CurrentDirectory = Dir
    End Sub

    Friend ReadOnly Property Forms As VEAM.My.MyProject.MyForms
        Get
            Return VEAM.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Writes one attribute, given already encrypted with the cipher its reader uses.</summary>
    Protected Sub SetCFG(ByVal Node As Integer, ByVal Attr As Integer, ByVal Value As String)
        Dim XDOC As New XmlDocument
        XDOC.Load("EncCFG.xml")
        XDOC.SelectNodes("/General_Config/Main_Config/CFG")(Node).Attributes(Attr).InnerText = Value
        XDOC.Save("EncCFG.xml")
    End Sub

    Protected Function CFGText() As String
        Return File.ReadAllText("EncCFG.xml")
    End Function

    Protected Function ShownForms() As String()
        Return Application.OpenForms.Cast(Of Form)().Where(Function(F) F.Visible).Select(Function(F) F.Name).ToArray()
    End Function

    Protected Sub Pump(ByVal Ms As Integer)
        Dim Until As Date = Now.AddMilliseconds(Ms)
        Do While Now < Until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Runs Act and closes the MsgBox or file dialog it opens, as Cancel would (under Mono both wait
    ''' for a click); returns the box's text, or Nothing when no MsgBox opened.
    ''' </summary>
    Protected Function MsgBoxOf(ByVal Act As Action) As String
        Dim Said As String = Nothing
        Using Closer As New Timer With {.Interval = 100}
            AddHandler Closer.Tick, Sub()
                                        For Each Box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(F) F.Modal).ToList()
                                            Dim Text As FieldInfo = Box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                            If Text IsNot Nothing Then Said = CStr(Text.GetValue(Box))
                                            Box.Close()
                                        Next
                                    End Sub
            Closer.Start()
            Act()
        End Using
        Return Said
    End Function

    ''' <summary>Fills the Master Key prompt and clicks Check: whether the main window shows.</summary>
    Protected Function MasterKeyOpens(ByVal User As String, ByVal Password As String) As Boolean
        Dim Key As VEAM.frmMasterKey = Forms.frmMasterKey
        Key.Show()
        Key.txtMKU.Text = User
        Key.txtMKP.Text = Password
        MsgBoxOf(AddressOf Key.btnCheck.PerformClick)
        Return ShownForms().Contains("frmMain")
    End Function

    ''' <summary>Copies a stand-in of stubs/ here, so that its log is this test's alone.</summary>
    Protected Function Stub(ByVal Name As String) As String
        Dim Copy As String = Path.Combine(Dir, Name)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs", Name), Copy)
        Return Copy
    End Function

    ''' <summary>The arguments the stand-in was started with, once its log is written.</summary>
    Protected Function StubLog(ByVal Name As String) As String
        Dim Log As String = Path.Combine(Dir, Name & ".log")
        For Wait As Integer = 1 To 100
            If File.Exists(Log) AndAlso New FileInfo(Log).Length > 0 Then Return File.ReadAllText(Log).Trim()
            Threading.Thread.Sleep(50)
        Next
        Return Nothing
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            Open.Close()
        Next
        Environment.CurrentDirectory = OldDir
        Directory.Delete(Dir, True)
    End Sub

End Class
