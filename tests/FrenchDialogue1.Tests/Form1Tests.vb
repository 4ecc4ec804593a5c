Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices
Imports Xunit
Imports French_Dialogue_1

Public Class Form1Tests

    Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ' The window that My.Application makes its main form opens with its resources.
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

    ' The Start button and the play icon each begin a session; the play icon does nothing
    ' while one runs.
    <Theory>
    <InlineData("Button1")>
    <InlineData("PictureBox1")>
    Public Sub StartBeginsASession(control As String)
        Using form As New Form1()
            form.Show()
            Raise(form.Controls.Find(control, True).Single(), "OnClick")
            Assert.Equal("Stop", form.Button1.Text)
            Assert.True(form.Label1.Visible)
            Assert.True(form.Timer1.Enabled)
            Assert.True(form.PictureBox2.Visible)

            Raise(form.Timer1, "OnTick")
            Raise(form.PictureBox1, "OnClick")
            Assert.False(form.Label1.Visible)
            Assert.False(form.Timer1.Enabled)
            Assert.True(form.Timertime.Enabled)
        End Using
    End Sub

    ' Each prompt is followed by a 20-second answer window, then the next prompt; after the
    ' fifth answer window the window is back at Start.
    <Fact>
    Public Sub AnswerWindowsLeadThroughFivePromptsBackToStart()
        Using form As New Form1()
            form.Show()
            form.Button1.PerformClick()
            For prompt = 1 To 5
                Raise(form.Timer1, "OnTick")
                Assert.False(form.Label1.Visible)
                Assert.True(form.Label2.Visible)
                Assert.Equal("20", form.Label2.Text)
                Assert.True(form.Timertime.Enabled)
                Assert.False(form.Timer1.Enabled)
                For remaining = 19 To 1 Step -1
                    Raise(form.Timertime, "OnTick")
                    Assert.Equal(CStr(remaining), form.Label2.Text)
                Next
                Raise(form.Timertime, "OnTick")
                Assert.False(form.Label2.Visible)
                Assert.Equal("20", form.Label2.Text)
                Assert.False(form.Timertime.Enabled)
                If prompt < 5 Then
                    Assert.Equal(CStr(prompt + 1), form.TextBox1.Text)
                    Assert.True(form.Label1.Visible)
                    Assert.True(form.Timer1.Enabled)
                End If
            Next
            Assert.Equal("Start", form.Button1.Text)
            Assert.Equal("1", form.TextBox1.Text)
            Assert.False(form.PictureBox2.Visible)
            Assert.False(form.Timer1.Enabled)
        End Using
    End Sub

    ' The Stop button and the stop icon each end a session at once, so that the next Start
    ' begins at prompt 1 with a full answer window.
    <Theory>
    <InlineData("Button1")>
    <InlineData("PictureBox2")>
    Public Sub StopEndsASessionAtOnce(control As String)
        Using form As New Form1()
            form.Show()
            form.Button1.PerformClick()
            Raise(form.Timer1, "OnTick")
            For tick = 1 To 20
                Raise(form.Timertime, "OnTick")
            Next
            Raise(form.Timer1, "OnTick")
            For tick = 1 To 3
                Raise(form.Timertime, "OnTick")
            Next
            Raise(form.Controls.Find(control, True).Single(), "OnClick")
            Assert.False(form.Timer1.Enabled)
            Assert.False(form.Timertime.Enabled)
            Assert.False(form.Label1.Visible)
            Assert.False(form.Label2.Visible)
            Assert.Equal("Start", form.Button1.Text)
            Assert.Equal("1", form.TextBox1.Text)
            Assert.False(form.PictureBox2.Visible)
            Assert.Equal("20", form.Label2.Text)
        End Using
    End Sub

    ' Raises a control's or timer's event through its protected On... method, as a click or a tick would.
    Private Shared Sub Raise(target As Object, method As String)
        target.GetType().GetMethod(method, Hidden).Invoke(target, {EventArgs.Empty})
    End Sub
End Class
