Public Class ConnectTests

    <Fact>
    Public Sub Connect_shows_the_servos_settings_and_readings()
        Using Form = Connected()
            Assert.Equal({"Connected!!"}, Messages)
            Assert.False(Form.Connect.Enabled)
            Assert.True(Form.GroupBox1.Enabled And Form.GroupBox8.Enabled)
            Assert.True(Form.RadioButton2.Checked And Form.RadioButton8.Checked And Form.RadioButton16.Checked And Form.Direction.Checked)
            WaitFor(Function() Form.Label5.Text = "12" And Form.Label7.Text = "0")
        End Using
    End Sub

    <Fact>
    Public Sub Two_short_reads_in_a_row_drop_the_connection_and_one_between_good_reads_does_not()
        Using Form = Connected()
            Try
                File.Create("servo-unplugged").Close()
                WaitFor(Function() Form.TextBox7.Text = "0")
                File.Delete("servo-unplugged")
                WaitFor(Function() Form.TextBox7.Text <> "0")
                File.Create("servo-unplugged").Close()
                WaitFor(Function() Form.TextBox7.Text = "0")
                Assert.True(Form.GroupBox1.Enabled)

                WaitFor(Function() Messages.Contains("Check the servo connections."))
                Assert.True(Form.Connect.Enabled)
                Assert.False(Form.GroupBox1.Enabled Or Form.GroupBox8.Enabled)
            Finally
                File.Delete("servo-unplugged")
            End Try
        End Using
    End Sub

End Class
