Public Class FileTests

    <Fact>
    Public Sub OPEN_brings_back_what_SAVE_wrote_and_Cancel_changes_nothing()
        Using Form = Connected()
            Dim Saved = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".HBP")
            Choose(Form.SaveFileDialog1, Saved)
            Form.SAVE.PerformClick()
            Assert.Equal(58, File.ReadAllLines(Saved).Length)
            Dim Settings = write.Skip(128).Take(58).ToArray()

            Form.RadioButton4.Checked = True
            Form.RadioButton11.Checked = True
            Form.Direction.Checked = False
            write(129) = 7
            Choose(Form.OpenFileDialog1, Saved)
            Form.OPEN.PerformClick()
            Assert.Equal(Settings, write.Skip(128).Take(58))
            Assert.True(Form.RadioButton2.Checked And Form.RadioButton8.Checked And Form.Direction.Checked)
            Assert.True(Form.Timer1.Enabled)

            write(129) = 7
            Choose(Form.OpenFileDialog1, Nothing)
            Form.OPEN.PerformClick()
            Assert.Equal(7, write(129))
            Assert.True(Form.Timer1.Enabled)
            File.Delete(Saved)
        End Using
    End Sub

End Class
