''' <summary>
''' Drives the Calculate Checksum tab (index 2) through its buttons. KryptonButton4 picks a file
''' through the dialog that DialogAnswerer answers, KryptonButton3 computes that file's MD5 into
''' KryptonTextBox2, and KryptonButton5 compares KryptonTextBox2 with the value pasted into
''' KryptonTextBox3. Each test shows a fresh Form1 and disposes its answerer, whose timer then
''' stops.
''' </summary>
Public Class ChecksumTests

    ''' <summary>
    ''' Uppercase hex checksum that the calculate test expects for the file it writes, reused as the
    ''' pasted value in the compare test.
    ''' </summary>
    Private Const HelloMD5 = "B1946AC92492D2347C6235B4D2611184"

    <Fact>
    Public Sub BrowseShowsThePickedFileBesideFile()
        Dim file = IO.Path.GetTempFileName()
        Using window = ShownAt(2), dialogs As New DialogAnswerer(file)
            window.KryptonButton4.PerformClick()
            Assert.Equal(file, window.KryptonTextBox1.Text)
            ' The path box must line up with its label as well as hold the path.
            Assert.Equal(window.KryptonLabel7.Top, window.KryptonTextBox1.Top)
        End Using
    End Sub

    <Fact>
    Public Sub CalculateShowsTheFilesMD5BesideChecksum()
        Dim file = IO.Path.GetTempFileName()
        ' Five ASCII bytes plus a line feed, so the expected checksum covers six bytes.
        IO.File.WriteAllBytes(file, Text.Encoding.ASCII.GetBytes("hello" & vbLf))
        Using window = ShownAt(2), dialogs As New DialogAnswerer(file)
            window.KryptonButton4.PerformClick()
            window.KryptonButton3.PerformClick()
            Assert.Equal(HelloMD5, window.KryptonTextBox2.Text)
            Assert.Equal(window.KryptonLabel8.Top, window.KryptonTextBox2.Top)
        End Using
    End Sub

    <Fact>
    Public Sub CalculateWithNoFilePickedAsksForOne()
        Using window = ShownAt(2), dialogs As New DialogAnswerer()
            window.KryptonButton3.PerformClick()
            ' With no file picked, exactly one message box appears and the checksum box stays
            ' empty.
            Assert.Equal({"To Generate A MD5 Checksum; You Must Select A File"}, dialogs.Messages)
            Assert.Equal("", window.KryptonTextBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CompareTellsWhetherThePastedChecksumIsTheComputedOne()
        Using window = ShownAt(2), dialogs As New DialogAnswerer()
            window.KryptonTextBox2.Text = HelloMD5
            ' The pasted value is lowercase, yet this first click must report a match, so the
            ' comparison ignores case.
            window.KryptonTextBox3.Text = HelloMD5.ToLower()
            window.KryptonButton5.PerformClick()
            ' A different checksum, so the second click reports a mismatch; messages are kept in
            ' click order.
            window.KryptonTextBox3.Text = "900150983cd24fb0d6963f7d28e17f72"
            window.KryptonButton5.PerformClick()
            Assert.Equal({"Both The Hashes Are The Same", "Both The Hashes Are Not The Same"}, dialogs.Messages)
        End Using
    End Sub

End Class
