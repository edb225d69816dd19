''' <summary>
''' Form1 is the launcher for 屏保1: its ComboBox1 index picks which picture controls on 屏保1 become
''' visible, and CheckBox1 and CheckBox2 set its TopMost and context menu before it is shown.
''' Button1 toggles between opening and closing 屏保1, and its own caption is the only record of which
''' state it is in.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Index 0 is selected up front so the first click always has a case to run, and index 0
        ' also sets opacity 0.8.
        ComboBox1.SelectedIndex = 0
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Button1.Text = "打开" Then
            Select Case ComboBox1.SelectedIndex
                Case 0
                    屏保1.PictureBox3.Visible = True
                    屏保1.Opacity = 0.8
                Case 1
                    屏保1.PictureBox4.Visible = True
                Case 2
                    屏保1.PictureBox5.Visible = True
                Case 3
                    屏保1.PictureBox6.Visible = True
                Case 4
                    屏保1.PictureBox1.Visible = True
                    屏保1.FBI警告1.Visible = True
                Case 5
                    屏保1.PictureBox2.Visible = True
                    屏保1.蓝屏1.Visible = True
            End Select
            屏保1.TopMost = CheckBox1.Checked
            ' Only adds the menu; an unchecked box leaves 屏保1's current ContextMenuStrip as it is.
            If CheckBox2.Checked Then 屏保1.ContextMenuStrip = 屏保1.ContextMenuStrip1
            屏保1.Show()
            Button1.BackColor = Color.OrangeRed
            Button1.Text = "关闭"
        Else
            屏保1.Close()
            Button1.BackColor = Color.DeepSkyBlue
            Button1.Text = "打开"
        End If
    End Sub
End Class
