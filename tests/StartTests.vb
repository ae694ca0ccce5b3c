Public Class StartTests

    <Fact>
    Public Sub Form1_opens_with_its_images_Connect_enabled_and_the_groups_disabled()
        Using Form = Shown()
            Assert.NotNull(Form.PictureBox1.Image)
            Assert.NotNull(Form.PictureBox2.BackgroundImage)
            Assert.NotNull(Form.Icon)
            Assert.True(Form.Connect.Enabled)
            For Each Group In {Form.GroupBox1, Form.GroupBox2, Form.GroupBox3, Form.GroupBox4, Form.GroupBox5, Form.GroupBox6, Form.GroupBox7, Form.GroupBox8}
                Assert.False(Group.Enabled)
            Next
        End Using
    End Sub

End Class
