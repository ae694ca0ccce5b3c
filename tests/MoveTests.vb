Public Class MoveTests

    <Fact>
    Public Sub A_preset_button_moves_the_servo_and_the_angle_follows()
        Using Form = Connected()
            Form.Button4.PerformClick()
            Assert.Equal("1800", Form.Label4.Text)
            WaitFor(Function() Form.Label7.Text = "16.4")
        End Using
    End Sub

    <Fact>
    Public Sub The_fail_safe_test_holds_the_live_position_and_FS_Start_adds_34_to_the_mode()
        Using Form = Connected()
            Form.Button4.PerformClick()
            WaitFor(Function() Form.Label7.Text = "16.4")
            Form.CheckBox1.Checked = True
            Assert.Equal(10, write(143))
            write(150) = 0
            write(151) = 0
            WaitFor(Function() write(150) * 256 + write(151) = 1800)
            Assert.Equal("16.4", Form.Label3.Text)

            Form.CheckBox1.Checked = False
            Form.Fail_Sfae.Checked = True
            WaitFor(Function() Form.FS_Start.Enabled)
            Form.FS_Start.Checked = True
            Assert.Equal(4 + 64 + 34, write(128))
        End Using
    End Sub

End Class
