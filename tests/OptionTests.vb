Public Class OptionTests

    <Fact>
    Public Sub Write_All_stores_the_options_and_Read_Servo_shows_them_again()
        Using Form = Connected()
            Form.RadioButton4.Checked = True
            Form.RadioButton18.Checked = True
            Form.RadioButton11.Checked = True
            Form.Direction.Checked = False
            Form.Button6.PerformClick()

            Form.RadioButton2.Checked = True
            Form.RadioButton16.Checked = True
            Form.RadioButton8.Checked = True
            Form.Direction.Checked = True
            Form.Button11.PerformClick()
            WaitFor(Function() settingsDone = 1)
            Assert.Equal({"Connected!!", "Connected!!"}, Messages)
            Assert.True(Form.RadioButton4.Checked And Form.RadioButton18.Checked And Form.RadioButton11.Checked)
            Assert.False(Form.Direction.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub RC_mode_sends_mode_8_and_stops_polling_until_it_is_off()
        Using Form = Connected()
            Form.Button10.Checked = True
            Assert.Equal(8, write(128))
            Pause(500)
            Assert.False(Form.Timer1.Enabled)

            Form.Button10.Checked = False
            Assert.Equal(4, write(128))
            WaitFor(Function() Form.Timer1.Enabled)
        End Using
    End Sub

End Class
