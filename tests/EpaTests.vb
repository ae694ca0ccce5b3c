Public Class EpaTests

    <Fact>
    Public Sub A_pass_through_centre_left_and_right_is_stored_and_read_back()
        Using Form = Connected()
            Form.Setting.Checked = True
            Assert.Equal(1500, Form.EPA.Value)
            Scroll(Form.EPA, 1600)
            Form.Button9.PerformClick()
            Assert.Equal("LEFT", Form.Label17.Text)
            Assert.Equal(51, Form.EPA.Value)
            Scroll(Form.EPA, 60)
            Form.Button9.PerformClick()
            Assert.Equal("RIGHT", Form.Label17.Text)
            Assert.Equal(96, Form.EPA.Value)
            Scroll(Form.EPA, 80)
            Form.Button9.PerformClick()
            Assert.False(Form.Setting.Checked Or Form.EPA.Enabled)
            Assert.Equal(6, write(128))

            write(129) = 0
            write(132) = 0
            write(133) = 0
            write(137) = 0
            Form.Button11.PerformClick()
            WaitFor(Function() settingsDone = 1)
            Assert.Equal(1600, write(132) * 256 + write(133))
            Assert.Equal(172, write(137))
            Assert.Equal(150, write(129))
        End Using
    End Sub

    <Fact>
    Public Sub SKIP_keeps_the_old_centre_and_EPA_Reset_puts_back_the_servos_values()
        Using Form = Connected()
            Form.Setting.Checked = True
            Scroll(Form.EPA, 1600)
            Form.Button13.PerformClick()
            Assert.Equal("LEFT", Form.Label17.Text)
            Assert.Equal(1500, write(132) * 256 + write(133))

            Scroll(Form.EPA, 60)
            Assert.Equal(172, write(137))
            Form.Button12.PerformClick()
            Assert.Equal("CENTER", Form.Label17.Text)
            Assert.Equal(200, write(137))
            Assert.Equal(1500, Form.EPA.Value)
        End Using
    End Sub

End Class
