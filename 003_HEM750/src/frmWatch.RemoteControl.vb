' Turns clicks on the form's remote-control labels into a staged remote command, and gives the
' picture boxes a pressed look while the mouse button is held. Each label click writes the same
' three pieces of shared form state: RemoteContorlFlag set to 1, a command number on
' ComCmd.RemoteControl, and WorkNum set to 8. Nothing here sends the command or clears these
' fields, so whatever code reads them decides when the command is acted on and when the flag is
' reset. The picture-box handlers only change images, swapping to a pressed resource on MouseDown
' and back on MouseUp, and stage no command.
Option Strict Off
Option Explicit On
Imports NorleNix.Common
Partial Public Class frmWatch
    Inherits System.Windows.Forms.Form

#Region "遥控按钮事件-包括按下去和弹起事件"
    ''' <summary>
    ''' Members take implicit consecutive values starting at 0: 警告报警 is 0, the nine 可编程输入口 entries
    ''' are 1 to 9, 故障报警 is 10, the ten 可编程输出口 entries are 11 to 20, the five 可编程传感器 entries are 21
    ''' to 25, and the five 维护 entries are 26 to 30. Inserting or reordering a member shifts the
    ''' value of every member after it.
    ''' </summary>
    Private Enum UseStr
        警告报警 = 0
        可编程输入口1
        可编程输入口2
        可编程输入口3
        可编程输入口4
        可编程输入口5
        可编程输入口6
        可编程输入口7
        可编程输入口8
        可编程输入口9
        故障报警
        可编程输出口1
        可编程输出口2
        可编程输出口3
        可编程输出口4
        可编程输出口5
        可编程输出口6
        可编程输出口7
        可编程输出口8
        可编程输出口9
        可编程输出口10
        可编程传感器1
        可编程传感器2
        可编程传感器3
        可编程传感器4
        可编程传感器5
        维护1剩余时间
        维护2剩余时间
        维护3剩余时间
        维护4剩余时间
        维护5剩余时间
    End Enum
    ''' <summary>
    ''' Every label handler below follows this same three-step pattern and differs only in the
    ''' command number, here 6, so two labels given the same number would stage identical state.
    ''' </summary>
    Private Sub Label123_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label123.Click
        RemoteContorlFlag = 1
        ComCmd.RemoteControl = 6
        ' WorkNum is 8 in every label handler, so the command number is the only value that tells
        ' the buttons apart.
        WorkNum = 8
    End Sub
    ''' <summary>
    ''' Stages command 11. Across these labels the numbers 1 to 6, 11 to 13, 16 and 17 are each used
    ''' once, leaving 7 to 10, 14 and 15 unused by these handlers.
    ''' </summary>
    Private Sub Label124_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label124.Click
        RemoteContorlFlag = 1
        ComCmd.RemoteControl = 11
        WorkNum = 8
    End Sub

    ''' <summary>
    ''' Stages command 12.
    ''' </summary>
    Private Sub Label125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label125.Click
        RemoteContorlFlag = 1
        ComCmd.RemoteControl = 12
        WorkNum = 8
    End Sub
    ''' <summary>
    ''' Stages command 16.
    ''' </summary>
    Private Sub Label126_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label126.Click
        RemoteContorlFlag = 1
        ComCmd.RemoteControl = 16
        WorkNum = 8
    End Sub
    ''' <summary>
    ''' Stages command 17, the highest number staged by these labels.
    ''' </summary>
    Private Sub Label157_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label157.Click
        RemoteContorlFlag = 1
        ComCmd.RemoteControl = 17
        WorkNum = 8
    End Sub
    ''' <summary>
    ''' Stages command 13, which sits between Label125's 12 and Label126's 16.
    ''' </summary>
    Private Sub Label158_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label158.Click
        RemoteContorlFlag = 1
        ComCmd.RemoteControl = 13
        WorkNum = 8
    End Sub
    ''' <summary>
    ''' Label118 to Label122 stage 1 to 5, but the order does not follow the control names: 118
    ''' gives 1, 121 gives 2, 119 gives 3, 122 gives 4 and 120 gives 5, so check each control's
    ''' number rather than inferring it from its name.
    ''' </summary>
    Private Sub Label118_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label118.Click
        RemoteContorlFlag = 1
        ComCmd.RemoteControl = 1
        WorkNum = 8
    End Sub
    Private Sub Label121_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label121.Click
        RemoteContorlFlag = 1
        ComCmd.RemoteControl = 2
        WorkNum = 8
    End Sub
    Private Sub Label119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label119.Click
        RemoteContorlFlag = 1
        ComCmd.RemoteControl = 3
        WorkNum = 8
    End Sub
    Private Sub Label122_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label122.Click
        RemoteContorlFlag = 1
        ComCmd.RemoteControl = 4
        WorkNum = 8
    End Sub
    Private Sub Label120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label120.Click
        RemoteContorlFlag = 1
        ComCmd.RemoteControl = 5
        WorkNum = 8
    End Sub
    ''' <summary>
    ''' Casting sender instead of naming PictureBox1 lets this handler be attached to other picture
    ''' boxes. It throws InvalidCastException if it is wired to a control that is not a PictureBox.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        Dim pic As PictureBox = CType(sender, PictureBox)
        pic.Image = My.Resources.open_down
    End Sub
    ''' <summary>
    ''' Restores the normal image. WinForms captures the mouse on button down, so MouseUp reaches
    ''' this control even when the button is released outside it, and the pressed image does not
    ''' stick.
    ''' </summary>
    Private Sub PictureBox1_MouseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseUp
        Dim pic As PictureBox = CType(sender, PictureBox)
        pic.Image = My.Resources.open
    End Sub
    ''' <summary>
    ''' The up and down picture boxes each swap between a resource and its _down counterpart, so a
    ''' new button needs both images to show the pressed effect.
    ''' </summary>
    Private Sub PictureBox3_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseDown
        Dim pic As PictureBox = CType(sender, PictureBox)
        pic.Image = My.Resources.ThroUU_down
    End Sub

    Private Sub PictureBox3_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseUp
        Dim pic As PictureBox = CType(sender, PictureBox)
        pic.Image = My.Resources.ThroUU
    End Sub

    Private Sub PictureBox5_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseDown
        Dim pic As PictureBox = CType(sender, PictureBox)
        pic.Image = My.Resources.ThroDD_down
    End Sub

    Private Sub PictureBox5_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseUp
        Dim pic As PictureBox = CType(sender, PictureBox)
        pic.Image = My.Resources.ThroDD
    End Sub

    ''' <summary>
    ''' The pressed and normal stop images must stay the same size as the control's layout expects,
    ''' because only the Image property changes and no resize happens here.
    ''' </summary>
    Private Sub PictureBox7_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox7.MouseDown
        Dim pic As PictureBox = CType(sender, PictureBox)
        pic.Image = My.Resources._stop_down
    End Sub

    Private Sub PictureBox7_MouseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.MouseUp
        Dim pic As PictureBox = CType(sender, PictureBox)
        pic.Image = My.Resources._stop
    End Sub

    Private Sub PictureBox9_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox9.MouseDown
        Dim pic As PictureBox = CType(sender, PictureBox)
        pic.Image = My.Resources.ThroU_down
    End Sub

    Private Sub PictureBox9_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox9.MouseUp
        Dim pic As PictureBox = CType(sender, PictureBox)
        pic.Image = My.Resources.ThroU
    End Sub

    Private Sub PictureBox11_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox11.MouseDown
        Dim pic As PictureBox = CType(sender, PictureBox)
        pic.Image = My.Resources.ThroD_down
    End Sub

    Private Sub PictureBox11_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox11.MouseUp
        Dim pic As PictureBox = CType(sender, PictureBox)
        pic.Image = My.Resources.ThroD
    End Sub

    ''' <summary>
    ''' PictureBox13, PictureBox15, PictureBox17 and PictureBox23 all share the blue and blue_down
    ''' resources, so changing either image changes all four buttons at once.
    ''' </summary>
    Private Sub PictureBox13_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox13.MouseDown
        Dim pic As PictureBox = CType(sender, PictureBox)
        pic.Image = My.Resources.blue_down
    End Sub

    Private Sub PictureBox13_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox13.MouseUp
        Dim pic As PictureBox = CType(sender, PictureBox)
        pic.Image = My.Resources.blue
    End Sub

    Private Sub PictureBox15_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox15.MouseDown
        Dim pic As PictureBox = CType(sender, PictureBox)
        pic.Image = My.Resources.blue_down
    End Sub

    Private Sub PictureBox15_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox15.MouseUp
        Dim pic As PictureBox = CType(sender, PictureBox)
        pic.Image = My.Resources.blue
    End Sub

    Private Sub PictureBox17_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox17.MouseDown
        Dim pic As PictureBox = CType(sender, PictureBox)
        pic.Image = My.Resources.blue_down
    End Sub

    Private Sub PictureBox17_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox17.MouseUp
        Dim pic As PictureBox = CType(sender, PictureBox)
        pic.Image = My.Resources.blue
    End Sub


    ''' <summary>
    ''' PictureBox21 is the only button here that uses the RedBtn and RedBtn_Down pair.
    ''' </summary>
    Private Sub PictureBox21_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox21.MouseDown
        Dim pic As PictureBox = CType(sender, PictureBox)
        pic.Image = My.Resources.RedBtn_Down
    End Sub

    ''' <summary>
    ''' As with the other buttons, releasing the mouse restores the normal image; no command is
    ''' staged from this picture box.
    ''' </summary>
    Private Sub PictureBox21_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox21.MouseUp
        Dim pic As PictureBox = CType(sender, PictureBox)
        pic.Image = My.Resources.RedBtn
    End Sub

    Private Sub PictureBox23_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox23.MouseDown
        Dim pic As PictureBox = CType(sender, PictureBox)
        pic.Image = My.Resources.blue_down
    End Sub

    Private Sub PictureBox23_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox23.MouseUp
        Dim pic As PictureBox = CType(sender, PictureBox)
        pic.Image = My.Resources.blue
    End Sub
    Private Sub Label80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label80.Click

    End Sub

    Private Sub Label78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label78.Click

    End Sub

    Private Sub Label77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label77.Click

    End Sub
#End Region

End Class
