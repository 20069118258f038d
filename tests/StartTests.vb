''' <summary>
''' Builds the main form the way the application framework does at start-up and checks that it is
''' the shared default instance. It also checks the form's title, five tab captions, 22 list boxes,
''' images and help labels.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainFormOpensWithItsTabsImagesAndLabels()
        Dim app As Object = EZ_Guide_Name_Tool.My.MyProject.Application
        ' OnCreateMainForm is non-public, so reflection calls it to set the framework's MainForm.
        app.GetType().GetMethod("OnCreateMainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(app, Nothing)
        Dim frmMain As configurator = Ui.MainForm()

        ' The default instance from Ui.MainForm is the one the framework made.
        Assert.Same(frmMain, app.GetType().GetProperty("MainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(app))
        Assert.Equal("EZ-Guide 250 / 500 Name Creation Utility", frmMain.Text)
        Assert.Equal({"CFFE Names", "Operator / Vehicle / Implement", "Weather / Soil", "Crop / Application / Pests", "Custom"},
                     frmMain.tabTabs.TabPages.Cast(Of TabPage).Select(Function(t) t.Text))
        Assert.Equal(22, Ui.Lists(frmMain).Count)
        Assert.NotNull(frmMain.Icon)
        Assert.NotNull(frmMain.PictureBox5.Image)
        Assert.NotNull(frmMain.btn_Implement_Down.Image)
        Assert.StartsWith("Add up to 20 Clients, 20 Farms && 20 Events, and up to 60 Fields.", frmMain.Label1.Text)
        Assert.Contains("Sky Conditions", frmMain.Label2.Text)
        Assert.Contains("Pests", frmMain.Label4.Text)
        Assert.Contains("Farm Location", frmMain.Label5.Text)
    End Sub

End Class
