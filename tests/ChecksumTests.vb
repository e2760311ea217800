Public Class ChecksumTests

    Private Shared Function ChecksumTab() As Form1
        Dim window As New Form1()
        window.Show()
        window.TabControl1.SelectedTab = window.TabPage3
        Return window
    End Function

    Private Shared Sub Browse(window As Form1, file As String)
        Using New DialogAnswerer(file)
            window.KryptonButton4.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub BrowseShowsThePickedFileBesideFile()
        Dim file = IO.Path.GetTempFileName()
        Using window = ChecksumTab()
            Browse(window, file)
            Assert.Equal(file, window.KryptonTextBox1.Text)
            Assert.Equal(window.KryptonLabel7.Top, window.KryptonTextBox1.Top)
        End Using
    End Sub

    <Fact>
    Public Sub CalculateShowsTheFilesMD5BesideChecksum()
        Dim file = IO.Path.GetTempFileName()
        IO.File.WriteAllBytes(file, Text.Encoding.ASCII.GetBytes("hello" & vbLf))
        Using window = ChecksumTab()
            Browse(window, file)
            window.KryptonButton3.PerformClick()
            Assert.Equal("B1946AC92492D2347C6235B4D2611184", window.KryptonTextBox2.Text)
            Assert.Equal(window.KryptonLabel8.Top, window.KryptonTextBox2.Top)
        End Using
    End Sub

End Class
