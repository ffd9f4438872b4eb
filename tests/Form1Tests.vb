''' <summary>
''' Shows Form1 as the program does. Forms tests share one class, so xunit runs them one at a time.
''' </summary>
Public Class Form1Tests

    Private Shared Function ShownForm() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub StartsWithIconBothGroupBoxesAndSupportButton()
        Using form As Form1 = ShownForm()
            Assert.True(form.Visible)
            Assert.Equal(16, form.Icon.Width)
            Assert.Equal(43, form.Controls("GroupBox1").Controls.OfType(Of Button)().Count())
            Assert.Equal(52, form.Controls("GroupBox3").Controls.OfType(Of Button)().Count())
            Assert.IsType(Of Button)(form.Controls("Button66"))
        End Using
    End Sub
End Class
