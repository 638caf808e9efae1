Public Class FormTests
    <Fact>
    Public Sub StartListsThePortsAndShowsTheImages()
        Using form As New Form1()
            form.Show()
            Application.DoEvents()
            Dim ports = CType(form.Controls.Find("ComboBox1", True)(0), ComboBox)
            Assert.Equal(25, ports.Items.Count)
            Assert.Equal("COM25", ports.Items(24))
            Assert.Equal("COM1", ports.Text)
            For Each name In {"Button1", "Button20", "Button21", "Button22"}
                Assert.NotNull(CType(form.Controls.Find(name, True)(0), Button).Image)
            Next
        End Using
    End Sub
End Class
