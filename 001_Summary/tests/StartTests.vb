''' <summary>
''' Runs the program's startup through reflection on My.MyApplication and checks the main form it
''' builds: its type, visibility, title, tab page count, image list keys, and that every picture box
''' and every button whose name starts with Button has an image. AllControls walks the form's
''' control tree, and the Using block disposes the form after the checks.
''' </summary>
Public Class StartTests
    ''' <summary>
    ''' Without Instance, GetMethod, GetProperty and GetField find nothing; without NonPublic they
    ''' skip the non-public members read here.
    ''' </summary>
    Private Const Hidden = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>
    ''' All controls of a parent, and theirs, and so on.
    ''' </summary>
    Private Shared Iterator Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        ' Depth first: each control is yielded before its own children, so a nested button is
        ' found however deep it sits.
        For Each c As Control In parent.Controls
            Yield c
            For Each inner In AllControls(c)
                Yield inner
            Next
        Next
    End Function

    <Fact>
    Public Sub Start_OpensFormMainWithItsPagesAndImages()
        ' What the program's start runs: My.MyApplication creates its main form.
        Dim appType = GetType(Global.Summary.ExcelErrorHelper).Assembly.GetType("My.MyApplication")
        ' True lets Activator use a non-public constructor.
        Dim app = Activator.CreateInstance(appType, True)
        ' MainForm is read only after this call has built it.
        appType.GetMethod("OnCreateMainForm", Hidden).Invoke(app, Nothing)
        Dim form As Form = appType.GetProperty("MainForm", Hidden).GetValue(app)

        Using form
            form.Show()
            Assert.IsType(Of Global.Summary.FormMain)(form)
            Assert.True(form.Visible)
            Assert.Equal("数据汇总助手", form.Text)
            Assert.Equal(16, CType(form.Controls.Find("TabControl1", True).Single(), TabControl).TabPages.Count)

            Dim images As ImageList = GetType(Global.Summary.FormMain).GetField("ImageList1", Hidden).GetValue(form)
            Assert.Equal({"Red0.ico", "Red1.ico", "Red2.ico", "Red3.ico", "Red4.ico", "Red5.ico", "Red6.ico",
                          "Star.ico", "Blue0.ico", "Blue1.ico", "Blue2.ico", "2.ico"}, images.Images.Keys.Cast(Of String)())
            Assert.NotNull(images.Images("Star.ico"))

            Dim pictures = AllControls(form).OfType(Of PictureBox)().ToList()
            Dim buttons = AllControls(form).OfType(Of Button)().Where(Function(b) b.Name.StartsWith("Button")).ToList()
            Assert.Equal(15, pictures.Count)
            Assert.Equal(18, buttons.Count)
            Assert.All(pictures, Sub(p) Assert.NotNull(p.Image))
            Assert.All(buttons, Sub(b) Assert.NotNull(b.Image))
        End Using
    End Sub
End Class
