Imports System.Reflection
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.ApplicationServices
Imports Xunit
Imports French_Dialogue_1

Public Class Form1Tests

    Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ' Job 1: the window that My.Application makes its main form opens with its resources.
    <Fact>
    Public Sub MainFormOpensWithItsResources()
        Dim app = French_Dialogue_1.My.MyProject.Application
        GetType(WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", Hidden).Invoke(app, Nothing)
        Dim form = CType(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", Hidden).GetValue(app), Form1)
        form.Show()
        Assert.Equal("AP French Prep -Sam Rivers", form.Text)
        Assert.NotNull(form.BackgroundImage)
        Assert.NotNull(form.Icon)
        Assert.NotNull(form.PictureBox1.Image)
        Assert.True(form.Button1.Visible)
        Assert.Equal("Start", form.Button1.Text)
        form.Close()
    End Sub
End Class
