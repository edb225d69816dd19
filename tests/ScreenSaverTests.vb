' The forms run under Xvfb on one thread at a time: My.Forms keeps a default instance per thread.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class ScreenSaverTests
    Implements IDisposable

    ''' <summary>
    ''' Flags for reaching 屏保1's private field and handler, and Control's protected OnClick.
    ''' </summary>
    Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
    ' 屏保1's private due time of the next switch, 切换时间.
    Private Shared ReadOnly NextSwitch As FieldInfo = GetType(屏保1).GetField("切换时间", Hidden)

    ' The program's default instances (My.Forms) on this thread.
    Private Shared ReadOnly Property Forms As 摸鱼屏保.My.MyProject.MyForms
        Get
            Return 摸鱼屏保.My.MyProject.Forms
        End Get
    End Property

    ' Form1 shown, as the start shows it.
    Private Function Main() As Form1
        ' Reading a My.Forms property creates that thread's default instance if none exists, so
        ' each test gets a fresh Form1 after Dispose.
        Dim f = Forms.Form1
        f.Show()
        Return f
    End Function

    ' Picks a screen and the options on Form1 and presses Button1, as a user does.
    Private Function Open(screen As Integer, Optional topMost As Boolean = False, Optional menu As Boolean = False) As 屏保1
        Dim f = Main()
        f.ComboBox1.SelectedIndex = screen
        f.CheckBox1.Checked = topMost
        f.CheckBox2.Checked = menu
        ' PerformClick runs Form1's Button1_Click, which configures and shows the 屏保1 default
        ' instance, the same one returned below.
        f.Button1.PerformClick()
        Return Forms.屏保1
    End Function

    ' A Timer1 tick, made due first unless due is False.
    Private Shared Sub Tick(s As 屏保1, Optional due As Boolean = True)
        ' A due time one second in the past makes the next tick switch pictures; with due False
        ' the field keeps whatever value it had.
        If due Then NextSwitch.SetValue(s, Now.AddSeconds(-1))
        ' The private handler is invoked directly, so tests never wait on the real timer interval.
        GetType(屏保1).GetMethod("Timer1_Tick", Hidden).Invoke(s, {s.Timer1, EventArgs.Empty})
    End Sub

    Private Shared Function Shown(s As 屏保1) As String()
        ' Names are sorted so each assertion can list the expected visible pictures in a fixed
        ' order.
        Return s.Controls.OfType(Of PictureBox)().Where(Function(p) p.Visible).Select(Function(p) p.Name).OrderBy(Function(n) n).ToArray()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Setting a My.Forms property to Nothing disposes that form, so no test sees another
        ' test's windows.
        Forms.屏保1 = Nothing
        Forms.Form1 = Nothing
    End Sub

    <Fact>
    Public Sub EveryPictureAndTheIconAreThere()
        Using s As New 屏保1
            Assert.Equal(16, s.Controls.OfType(Of PictureBox)().Count(Function(p) p.Image IsNot Nothing))
            Assert.NotNull(s.帮助ToolStripMenuItem.Image)
            Assert.NotNull(s.Icon)
        End Using
    End Sub

    ''' <summary>
    ''' Subclasses the generated application only to reach the protected OnCreateMainForm and read
    ''' the MainForm it sets.
    ''' </summary>
    Private Class Start
        Inherits 摸鱼屏保.My.MyApplication
        Function MainFormMade() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub TheStartMakesForm1TheMainForm()
        Dim f = Assert.IsType(Of Form1)(New Start().MainFormMade())
        Assert.Equal("打开", f.Button1.Text)
    End Sub

    <Fact>
    Public Sub Button1OpensAndClosesTheScreenSaver()
        Dim s = Open(1)
        Dim b = Forms.Form1.Button1
        Assert.True(s.Visible)
        Assert.Equal("关闭", b.Text)
        ' Only checks the colour changed from the closed-state blue, without fixing which colour.
        Assert.NotEqual(Color.DeepSkyBlue, b.BackColor)
        b.PerformClick()
        ' Close on a form shown with Show disposes it, which the next Open relies on to build a
        ' new 屏保1.
        Assert.True(s.IsDisposed)
        Assert.Equal("打开", b.Text)
        Assert.Equal(Color.DeepSkyBlue, b.BackColor)
    End Sub

    <Fact>
    Public Sub EachScreenShowsItsPicture()
        Dim expected = {({"PictureBox3"}), ({"PictureBox4"}), ({"PictureBox5"}), ({"PictureBox6"}),
                        ({"FBI警告1", "PictureBox1"}), ({"PictureBox2", "蓝屏1"})}
        For i = 0 To 5
            Dim s = Open(i)
            Assert.Equal(expected(i), Shown(s))
            ' Only screen 0 sets opacity; every other screen keeps the default of 1.
            Assert.Equal(If(i = 0, 0.8, 1), s.Opacity)
            Forms.Form1.Button1.PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub TheFbiSlideshowCycles()
        Dim s = Open(4)
        ' Four ticks walk the FBI slideshow from 1 through 4 and wrap back to 1, while PictureBox1
        ' stays shown.
        For Each n In {"FBI警告2", "FBI警告3", "FBI警告4", "FBI警告1"}
            Tick(s)
            Assert.Equal({n, "PictureBox1"}, Shown(s))
        Next
    End Sub

    <Fact>
    Public Sub TheBlueScreenSlideshowCycles()
        Dim s = Open(5)
        For i = 2 To 9
            Tick(s)
            ' Eight ticks go 蓝屏2 to 蓝屏8, then wrap to 蓝屏1 when i is 9.
            Assert.Equal({"PictureBox2", "蓝屏" & If(i = 9, 1, i)}, Shown(s))
        Next
    End Sub

    <Fact>
    Public Sub ClicksOnTheLoadingPictureCycleOpacityAndLeaveOneAlone()
        Dim s = Open(0)
        Dim click = GetType(Control).GetMethod("OnClick", Hidden)
        ' Clicks step 0.8 to 0.9 to 0.95 and back to 0.8; an opacity outside that cycle, such as
        ' 1, is left alone.
        For Each o In {0.9, 0.95, 0.8}
            click.Invoke(s.PictureBox3, {EventArgs.Empty})
            Assert.Equal(o, s.Opacity)
        Next
        s.Opacity = 1
        click.Invoke(s.PictureBox3, {EventArgs.Empty})
        Assert.Equal(1.0, s.Opacity)
    End Sub

    <Fact>
    Public Sub TheOptionsSetTopMostAndTheMenu()
        Dim s = Open(1, True, True)
        Assert.True(s.TopMost)
        Assert.Same(s.ContextMenuStrip1, s.ContextMenuStrip)
        Forms.Form1.Button1.PerformClick()
        s = Open(1)
        Assert.False(s.TopMost)
        Assert.Null(s.ContextMenuStrip)
    End Sub

    <Fact>
    Public Sub HelpShowsTheHelpBox()
        Dim s = Open(1, menu:=True)
        Dim title As String = Nothing
        Dim closer As New Timer With {.Interval = 200}
        ' Every 200 ms the handler looks for a form other than 屏保1 and Form1, records its caption,
        ' closes it and stops itself, so the click below can return.
        AddHandler closer.Tick, Sub()
                                    Dim box = Application.OpenForms.OfType(Of Form)().FirstOrDefault(Function(f) f IsNot s AndAlso f IsNot Forms.Form1)
                                    If box Is Nothing Then Return
                                    closer.Stop()
                                    title = box.Text
                                    box.Close()
                                End Sub
        closer.Start()
        s.ContextMenuStrip.Items("帮助ToolStripMenuItem").PerformClick()
        Assert.Equal("仰天大笑出门去，我辈岂是打工人", title)
    End Sub

    <Fact>
    Public Sub StopClosesTheScreenSaverAndRestoresButton1()
        Dim s = Open(4, menu:=True)
        s.ContextMenuStrip.Items("停止ToolStripMenuItem").PerformClick()
        Dim b = Forms.Form1.Button1
        Assert.True(s.IsDisposed)
        Assert.Equal("打开", b.Text)
        Assert.Equal(Color.DeepSkyBlue, b.BackColor)
    End Sub

    ' The rules the slideshows rest on.

    <Fact>
    Public Sub TheFirstSwitchIsDueIn3To10SecondsAndLaterOnesIn6To25()
        Dim s = Open(4)
        Dim before = Now
        ' With due False the first tick only sets a due time and shows nothing new, so FBI警告1
        ' stays.
        Tick(s, due:=False)
        ' before and Now bracket the tick, so the 3 to 10 second window holds whatever instant the
        ' code used.
        Assert.InRange(CDate(NextSwitch.GetValue(s)), before.AddSeconds(3), Now.AddSeconds(10))
        Assert.Equal({"FBI警告1", "PictureBox1"}, Shown(s))
        before = Now
        Tick(s)
        Assert.InRange(CDate(NextSwitch.GetValue(s)), before.AddSeconds(6), Now.AddSeconds(25))
    End Sub

    <Fact>
    Public Sub NoSwitchWhileNeitherSlideshowIsShownAndTheDueTimeIsKept()
        Dim s = Open(4)
        ' With PictureBox1 hidden neither slideshow counts as shown, so the tick must leave the
        ' due time untouched.
        s.PictureBox1.Visible = False
        Dim kept = Now.AddSeconds(-1)
        NextSwitch.SetValue(s, kept)
        Tick(s, due:=False)
        Assert.Equal({"FBI警告1"}, Shown(s))
        Assert.Equal(kept, CDate(NextSwitch.GetValue(s)))
    End Sub

    <Fact>
    Public Sub NothingNewIsShownWithoutASlideshowPicture()
        Dim s = Open(5)
        ' Even when due, a tick with no visible 蓝屏 picture adds no new one.
        s.蓝屏1.Visible = False
        Tick(s)
        Assert.Equal({"PictureBox2"}, Shown(s))
    End Sub

    <Fact>
    Public Sub TheFbiSwitchHidesTheStillsAndTheBlueScreens()
        Dim s = Open(4)
        ' A still and a blue screen are made visible to show the FBI switch hides both.
        s.PictureBox4.Visible = True
        s.蓝屏3.Visible = True
        Tick(s)
        Assert.Equal({"FBI警告2", "PictureBox1"}, Shown(s))
    End Sub

    <Fact>
    Public Sub TheBlueScreenWinsAndHidesTheStillsButNotTheFbiPictures()
        Dim s = Open(5)
        s.PictureBox1.Visible = True
        s.FBI警告1.Visible = True
        s.PictureBox5.Visible = True
        Tick(s)
        ' The blue screen advances and hides PictureBox5, yet the FBI pictures stay.
        Assert.Equal({"FBI警告1", "PictureBox1", "PictureBox2", "蓝屏2"}, Shown(s))
    End Sub
End Class
