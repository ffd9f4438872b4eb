''' <summary>
''' Shows Form1 as the program does and clicks its buttons. The README's test command puts stubs/
''' first on PATH, so each click reaches stubs/xdg-open, which writes the address to OPENED_URLS.
''' Forms tests share one class, so xunit runs them one at a time.
''' </summary>
Public Class Form1Tests

    Private Shared Function ShownForm() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    ''' <summary>Clicks the button and returns the addresses that xdg-open was given.</summary>
    Private Shared Function Opened(button As Button) As String()
        Dim record As String = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("OPENED_URLS", record)
        Try
            button.PerformClick()
            Return File.ReadAllLines(record)
        Finally
            File.Delete(record)
        End Try
    End Function

    ''' <summary>Each button of the group box opens one drive address, and no two the same.</summary>
    Private Shared Sub AssertEachOpensItsOwnDriveAddress(groupName As String, count As Integer)
        Using form As Form1 = ShownForm()
            Dim addresses As New List(Of String)
            For Each button In form.Controls(groupName).Controls.OfType(Of Button)()
                Dim urls = Opened(button)
                Assert.Equal(1, urls.Length)
                Assert.StartsWith("https://drive.google.com/file/d/example-file-", urls(0))
                addresses.Add(urls(0))
            Next
            Assert.Equal(count, addresses.Distinct().Count())
        End Using
    End Sub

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

    <Fact>
    Public Sub FirstGroupBoxButtonsOpenTheirOwnAddresses()
        AssertEachOpensItsOwnDriveAddress("GroupBox1", 43)
    End Sub

    <Fact>
    Public Sub SecondGroupBoxButtonsOpenTheirOwnAddresses()
        AssertEachOpensItsOwnDriveAddress("GroupBox3", 52)
    End Sub

    <Fact>
    Public Sub SupportButtonOpensTheSupportPage()
        Using form As Form1 = ShownForm()
            Assert.Equal({"https://www.buymeacoffee.com/example-creator"}, Opened(CType(form.Controls("Button66"), Button)))
        End Using
    End Sub
End Class
