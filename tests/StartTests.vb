Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Tests share My.Settings and the application object, so the assembly attribute runs them one at a
''' time.
''' </summary>
Public Class StartTests

    ' Makes the main form as My.Application does at the start, and shows it.
    Friend Shared Function StartMainForm() As frmHelp
        ' A fresh MyApplication gives each test its own main form.
        Dim app As New Global.Setup.My.MyApplication()
        Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
        ' The protected OnCreateMainForm builds the form and stores it in the protected MainForm
        ' property, which is read back below.
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim form = CType(app.GetType().GetProperty("MainForm", flags).GetValue(app), frmHelp)
        ' A control's Visible stays False until its form is shown, and resizing only lays out a
        ' shown form.
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub MainFormIsTheHelpWindowWithItsPictureAndIcon()
        Using form = StartMainForm()
            Assert.Equal("Installation Help", form.Text)
            ' The 595 by 842 image size is the basis of the scroll ranges checked in
            ' HelpWindowTests.
            Assert.Equal(New Drawing.Size(595, 842), form.PictureBox1.Image.Size)
            Assert.NotNull(form.Icon)
            Assert.False(form.Label1.Visible)
            Assert.False(form.Label2.Visible)
            Assert.False(form.Button1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub EachResourcePropertyReturnsABitmap()
        ' Only Bitmap-typed properties are counted, and they are Shared, so GetValue(Nothing)
        ' reads them.
        Dim bitmaps = GetType(Global.Setup.My.Resources.Resources).GetProperties().Where(Function(p) p.PropertyType Is GetType(Drawing.Bitmap))
        Assert.Equal(40, bitmaps.Count())
        For Each p In bitmaps
            Assert.NotNull(p.GetValue(Nothing))
        Next
    End Sub

    <Fact>
    Public Sub SettingsAreSavedWhenTheApplicationShutsDown()
        Dim saved = False
        AddHandler Global.Setup.My.Settings.SettingsSaving, Sub() saved = True
        Dim app = Global.Setup.My.MyProject.Application
        ' The protected OnShutdown runs as it would at exit. The flag becomes True only if that
        ' path saves the settings.
        app.GetType().GetMethod("OnShutdown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Assert.True(saved)
    End Sub
End Class
