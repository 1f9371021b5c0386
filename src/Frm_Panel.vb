''' <summary>
''' Mirrors shared real-time data onto a panel drawn over a picture, and turns label clicks into
''' remote-control command codes. Load moves the labels, Panel2 and the nine LED picture boxes into
''' PictureBox1 and then starts Timer1, while FormClosed stops it. Each tick checks the two
''' communication error flags. When either is set, it disables the panels and shows every LED as
''' unlit. Otherwise it fills in the state texts, the countdowns and the LEDs from
''' Define.RealTimeData and Define.BitData. Clicks write a code into Define.ComCmd.RemoteControl,
''' overwriting whatever code was there before.
''' </summary>
Public Class Frm_Panel

    Private Sub Frm_Panel_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Stopping the timer keeps later ticks from touching controls of a form that has already
        ' closed.
        Timer1.Enabled = False
    End Sub

    Private Sub Frm_Panel_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Adding these controls to PictureBox1 makes it their parent, so their positions are
        ' relative to it and they draw over its image.
        PictureBox1.Controls.Add(Panel2)
        PictureBox1.Controls.Add(Label1)
        PictureBox1.Controls.Add(Label2)
        PictureBox1.Controls.Add(Label3)
        PictureBox1.Controls.Add(Label4)
        PictureBox1.Controls.Add(Label5)
        PictureBox1.Controls.Add(Label6)
        PictureBox1.Controls.Add(Label7)
        PictureBox1.Controls.Add(Label8)
        PictureBox1.Controls.Add(Label9)
        PictureBox1.Controls.Add(Label10)
        PictureBox1.Controls.Add(Label11)
        PictureBox1.Controls.Add(Label12)


        PictureBox1.Controls.Add(Pic_1)
        PictureBox1.Controls.Add(Pic_2)
        PictureBox1.Controls.Add(Pic_3)
        PictureBox1.Controls.Add(Pic_4)
        PictureBox1.Controls.Add(Pic_5)
        PictureBox1.Controls.Add(Pic_6)
        PictureBox1.Controls.Add(Pic_7)
        PictureBox1.Controls.Add(Pic_8)
        PictureBox1.Controls.Add(Pic_9)
        ' The timer starts only after every control has been moved, so the first tick already sees
        ' the final layout.
        Timer1.Enabled = True

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As System.EventArgs) Handles Timer1.Tick

        ' Or does not short-circuit, so both flags are read and either one being true takes the
        ' error path.
        If (Define.ComData_Err Or Define.Com_Err) Then
            Panel1.Enabled = False
            Panel2.Visible = False
            ' On a communication error all nine LEDs get the same unlit image, whatever their last
            ' bit state was.
            Pic_1.Image = My.Resources.Green_Ulight
            Pic_2.Image = My.Resources.Green_Ulight
            Pic_3.Image = My.Resources.Green_Ulight
            Pic_4.Image = My.Resources.Green_Ulight
            Pic_5.Image = My.Resources.Green_Ulight
            Pic_6.Image = My.Resources.Green_Ulight
            Pic_7.Image = My.Resources.Green_Ulight
            Pic_8.Image = My.Resources.Green_Ulight
            Pic_9.Image = My.Resources.Green_Ulight
        Else
            Panel1.Enabled = True
            Panel2.Visible = True
            ' The state code at index 141 is used directly as the index into the GensState text
            ' list.
            LblV_71.Text = ParaSet.StrList.GensState(Define.RealTimeData(141))
            ' States 0, 2, 8, 10 and 16 always hide the countdown. Any other state shows it only
            ' if index 142 is nonzero. For example, state 3 with 142 = 25 shows "25 s", but with
            ' 142 = 0 it stays hidden.
            Select Case Define.RealTimeData(141)
                Case 0, 2, 8, 10, 16
                    LblC_73.Visible = False
                    LblV_73.Visible = False
                Case Else
                    If (Define.RealTimeData(142) = 0) Then
                        LblC_73.Visible = False
                        LblV_73.Visible = False
                    Else
                        LblC_73.Visible = True
                        LblV_73.Visible = True
                    End If
                    ' The text is refreshed even while the label is hidden, so it is already
                    ' correct when it next appears.
                    LblV_73.Text = Define.RealTimeData(142) & " s"
            End Select

            LblV_72.Text = ParaSet.StrList.RemoteStartState(Define.RealTimeData(143))
            Select Case Define.RealTimeData(143)
                Case 0
                    LblC_74.Visible = False
                    LblV_74.Visible = False
                Case Else
                    ' Integer division by 10 truncates, so raw values 0 to 9 hide the countdown. A
                    ' raw value of 125 shows "12 s".
                    If (Define.RealTimeData(144) \ 10 = 0) Then
                        LblC_74.Visible = False
                        LblV_74.Visible = False
                    Else
                        LblC_74.Visible = True
                        LblV_74.Visible = True
                    End If
                    LblV_74.Text = Define.RealTimeData(144) \ 10 & " s"
            End Select

            ' Each LED is tied to a word (0 or 43) and a bit number. The bit numbers are not in
            ' screen order: Pic_1 uses bit 11 and Pic_2 uses bit 9.
            Common.LedDisplayN1(Pic_1, Define.BitData(0), 11, True)
            Common.LedDisplayN1(Pic_2, Define.BitData(0), 9, True)
            Common.LedDisplayN1(Pic_3, Define.BitData(0), 10, True)
            Common.LedDisplayN1(Pic_4, Define.BitData(43), 5, True)

            Common.LedDisplayN1(Pic_5, Define.BitData(43), 3, True)
            Common.LedDisplayN1(Pic_6, Define.BitData(43), 4, True)

            Common.LedDisplayN1(Pic_7, Define.BitData(0), 0, True)
            Common.LedDisplayN1(Pic_8, Define.BitData(0), 2, True)
            Common.LedDisplayN1(Pic_9, Define.BitData(0), 15, True)

        End If

    End Sub

    ''' <summary>
    ''' One handler serves all twelve labels and gives each a hand cursor, marking it as clickable.
    ''' </summary>
    Private Sub Label4_MouseEnter(sender As Object, e As EventArgs) Handles Label1.MouseEnter, Label2.MouseEnter, Label3.MouseEnter, Label4.MouseEnter, Label5.MouseEnter, Label6.MouseEnter, Label7.MouseEnter, Label8.MouseEnter, Label9.MouseEnter, Label10.MouseEnter, Label11.MouseEnter, Label12.MouseEnter
        Dim lbl As Label = CType(sender, Label)
        lbl.Cursor = Cursors.Hand

    End Sub

    Private Sub Label4_MouseLeave(sender As Object, e As EventArgs) Handles Label1.MouseLeave, Label2.MouseLeave, Label3.MouseLeave, Label4.MouseLeave, Label5.MouseLeave, Label6.MouseLeave, Label7.MouseLeave, Label8.MouseLeave, Label9.MouseLeave, Label10.MouseLeave, Label11.MouseLeave, Label12.MouseLeave
        Dim lbl As Label = CType(sender, Label)
        lbl.Cursor = Cursors.Default

    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label1.Click, Label2.Click, Label3.Click, Label4.Click, Label5.Click, Label6.Click, Label7.Click, Label8.Click, Label9.Click, Label10.Click, Label11.Click, Label12.Click
        Dim lbl As Label = CType(sender, Label)
        ' The case is chosen by comparing control names. Label3 and Label5 both send code 1.
        Select Case lbl.Name
            Case Label1.Name
                Define.ComCmd.RemoteControl = 2
            Case Label2.Name
                Define.ComCmd.RemoteControl = 13
            Case Label3.Name
                Define.ComCmd.RemoteControl = 1
            Case Label4.Name
                Define.ComCmd.RemoteControl = 14
            Case Label5.Name
                Define.ComCmd.RemoteControl = 1
            Case Label6.Name
                Define.ComCmd.RemoteControl = 7
            Case Label7.Name
                Define.ComCmd.RemoteControl = 6
            Case Label8.Name
                Define.ComCmd.RemoteControl = 8
            Case Label9.Name
                Define.ComCmd.RemoteControl = 9
            Case Label10.Name
                Define.ComCmd.RemoteControl = 10
            Case Label11.Name
                Define.ComCmd.RemoteControl = 11
            Case Label12.Name
                Define.ComCmd.RemoteControl = 12
        End Select

    End Sub
End Class
