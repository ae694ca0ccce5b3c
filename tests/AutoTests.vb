Public Class AutoTests

    <Fact>
    Public Sub Step_sends_the_two_ends_in_turn_and_STOP_resumes_polling()
        Using Form = Connected()
            Form.Step1.Checked = True
            Form.HScrollBar1.Value = 500
            Form.Button8.PerformClick()
            WaitFor(Function() Form.Manual.Value = 900)
            WaitFor(Function() Form.Manual.Value = 2100)
            Form.Button7.PerformClick()
            Assert.False(Form.Timer3.Enabled)
            WaitFor(Function() Form.Label7.Text = "32.7")
            Assert.Equal(2100, Form.Manual.Value)
        End Using
    End Sub

    <Fact>
    Public Sub Sweep_moves_between_the_ends_and_turns_at_them()
        Using Form = Connected()
            Dim Values As New List(Of Integer)
            AddHandler Form.Manual.ValueChanged, Sub() Values.Add(Form.Manual.Value)
            Form.TrackBar1.Value = 1400
            Form.TrackBar2.Value = 1600
            Form.Button8.PerformClick()
            WaitFor(Function() Values.Count >= 7)
            Form.Button7.PerformClick()
            Assert.Equal({1450, 1400, 1450, 1500, 1550, 1600, 1550}, Values.Take(7))
        End Using
    End Sub

End Class
