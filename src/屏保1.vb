''' <summary>
''' A timed switcher for a form: Timer1 advances one of two cycles of controls after a random wait,
''' using the 蓝屏 cycle when PictureBox2 is visible and the FBI警告 cycle when only PictureBox1 is. The
''' two fields carry the next switch time and the last drawn interval from one tick to the next.
''' Each switch hides PictureBox3 to PictureBox6 and the current cycle through the 隐藏 helpers, then
''' shows the next control. Menu items show help or close the form, and clicking PictureBox3 steps
''' the opacity.
''' </summary>
Public Class 屏保1
    Dim 切换时间 As Date
    Dim 间隔秒数 As Long
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Switching only happens while PictureBox1 or PictureBox2 is shown. 切换时间 is kept while both
        ' are hidden.
        If PictureBox1.Visible = False And PictureBox2.Visible = False Then Exit Sub
        ' 切换时间 still holds the default Date value here, so the first switch is scheduled 3 to 10
        ' seconds after this tick.
        If 切换时间 = Date.MinValue Then
            ' Rnd returns a value in [0,1), so Int(8 * Rnd + 3) gives whole seconds from 3 to 10.
            ' For example, Rnd 0.5 gives Int(7) = 7.
            Randomize()
            间隔秒数 = Int((10 - 3 + 1) * Rnd() + 3)
            切换时间 = DateAdd(DateInterval.Second, 间隔秒数, Now)
        End If

        ' Once the time is due, the next wait is drawn from 6 to 25 seconds. For example, Rnd 0.99
        ' gives Int(25.8) = 25.
        If Now >= 切换时间 Then
            Randomize()
            间隔秒数 = Int((25 - 6 + 1) * Rnd() + 6)
            切换时间 = DateAdd(DateInterval.Second, 间隔秒数, Now)
            ' PictureBox2 is tested first, so it wins when both boxes are visible. If no 蓝屏
            ' control is visible, nothing is shown, but the time has already been rescheduled.
            If PictureBox2.Visible Then
                If 蓝屏1.Visible Then
                    隐藏加载和图片()
                    隐藏蓝屏()
                    蓝屏2.Visible = True
                ElseIf 蓝屏2.Visible Then
                    隐藏加载和图片()
                    隐藏蓝屏()
                    蓝屏3.Visible = True
                ElseIf 蓝屏3.Visible Then
                    隐藏加载和图片()
                    隐藏蓝屏()
                    蓝屏4.Visible = True
                ElseIf 蓝屏4.Visible Then
                    隐藏加载和图片()
                    隐藏蓝屏()
                    蓝屏5.Visible = True
                ElseIf 蓝屏5.Visible Then
                    隐藏加载和图片()
                    隐藏蓝屏()
                    蓝屏6.Visible = True
                ElseIf 蓝屏6.Visible Then
                    隐藏加载和图片()
                    隐藏蓝屏()
                    蓝屏7.Visible = True
                ElseIf 蓝屏7.Visible Then
                    隐藏加载和图片()
                    隐藏蓝屏()
                    蓝屏8.Visible = True
                ElseIf 蓝屏8.Visible Then
                    隐藏加载和图片()
                    隐藏蓝屏()
                    蓝屏1.Visible = True
                End If
            ElseIf PictureBox1.Visible Then
                ' This branch also clears the 蓝屏 set. If none of the four FBI警告 controls is
                ' visible, the cycle does not start.
                If FBI警告1.Visible Then
                    隐藏加载和图片()
                    隐藏蓝屏()
                    隐藏FBI警告()
                    FBI警告2.Visible = True
                ElseIf FBI警告2.Visible Then
                    隐藏加载和图片()
                    隐藏蓝屏()
                    隐藏FBI警告()
                    FBI警告3.Visible = True
                ElseIf FBI警告3.Visible Then
                    隐藏加载和图片()
                    隐藏蓝屏()
                    隐藏FBI警告()
                    FBI警告4.Visible = True
                ElseIf FBI警告4.Visible Then
                    隐藏加载和图片()
                    隐藏蓝屏()
                    隐藏FBI警告()
                    FBI警告1.Visible = True
                End If
            End If
        End If
    End Sub

    Private Sub 隐藏FBI警告()
        FBI警告1.Visible = False
        FBI警告2.Visible = False
        FBI警告3.Visible = False
        FBI警告4.Visible = False
    End Sub

    Private Sub 隐藏蓝屏()
        蓝屏1.Visible = False
        蓝屏2.Visible = False
        蓝屏3.Visible = False
        蓝屏4.Visible = False
        蓝屏5.Visible = False
        蓝屏6.Visible = False
        蓝屏7.Visible = False
        蓝屏8.Visible = False
    End Sub

    Private Sub 隐藏加载和图片()

        PictureBox3.Visible = False
        PictureBox4.Visible = False
        PictureBox5.Visible = False
        PictureBox6.Visible = False
    End Sub

    Private Sub 帮助ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 帮助ToolStripMenuItem.Click
        MsgBox("提示1：按【Win+Tab】组合键可以切换/关闭屏保窗口
提示2：选项里可以设置屏保是否置顶/是否含右键菜单

版本：2.0
作者：示例作者
微信：example_user
下载：https://downloads.example/screensaver 密码:PASSWORD", MsgBoxStyle.OkOnly, "仰天大笑出门去，我辈岂是打工人")
    End Sub

    Private Sub 停止ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 停止ToolStripMenuItem.Click
        ' Opacity is restored to 1 before the close.
        Me.Opacity = 1
        Me.Close()
        ' Form1's button is reset to its 打开 state after this form closes.
        Form1.Button1.BackColor = Color.DeepSkyBlue
        Form1.Button1.Text = "打开"
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        ' Opacity cycles 0.8, 0.9, 0.95, then back to 0.8. Any other value, such as 1, matches no
        ' branch and stays as it is.
        If Me.Opacity = 0.8 Then
            Me.Opacity = 0.9
        ElseIf Me.Opacity = 0.9 Then
            Me.Opacity = 0.95
        ElseIf Me.Opacity = 0.95 Then
            Me.Opacity = 0.8
        End If
    End Sub
End Class
