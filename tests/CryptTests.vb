''' <summary>
''' Exercises the Encrypt and Decrypt tabs. Each helper shows Form1 at its tab, fills the input box
''' and the kind combo, clicks the button and returns the output box. The password reaches the form
''' through the dialog that DialogAnswerer fills in, and any message box texts are copied into the
''' caller's list. The tests check an exact Base64 result, round trips, the Binary bit form and the
''' error messages.
''' </summary>
Public Class CryptTests

    ''' <summary>
    ''' Expected Base64 output for "Hello World" under the password "secret"; both the encrypt and
    ''' decrypt tests use it.
    ''' </summary>
    Private Const Encrypted = "mw36Qi90PsGaQ0OYoLWDIg=="

    Private Shared Function Encrypt(text As String, kind As String, password As String, Optional messages As List(Of String) = Nothing) As String
        Using window = ShownAt(0), dialogs As New DialogAnswerer(password)
            window.KryptonRichTextBox2.Text = text
            window.KryptonComboBox1.SelectedItem = kind
            window.KryptonButton1.PerformClick()
            ' The null-conditional call skips the copy when the caller passes no list.
            messages?.AddRange(dialogs.Messages)
            Return window.KryptonRichTextBox1.Text
        End Using
    End Function

    Private Shared Function Decrypt(text As String, kind As String, password As String, Optional messages As List(Of String) = Nothing) As String
        Using window = ShownAt(1), dialogs As New DialogAnswerer(password)
            window.KryptonRichTextBox4.Text = text
            window.KryptonComboBox2.SelectedItem = kind
            window.KryptonButton2.PerformClick()
            messages?.AddRange(dialogs.Messages)
            Return window.KryptonRichTextBox3.Text
        End Using
    End Function

    <Fact>
    Public Sub EncryptBase64IsTripleDESUnderThePasswordsMD5()
        Assert.Equal(Encrypted, Encrypt("Hello World", "Base64", "secret"))
        ' Non-ASCII text must survive the round trip unchanged.
        Assert.Equal("Grüße", Decrypt(Encrypt("Grüße", "Base64", "secret"), "Base64", "secret"))
    End Sub

    <Fact>
    Public Sub EncryptBinaryWritesEachByteAsEightBits()
        ' Each character becomes eight bits, with a space between characters: 'H' is 72, giving
        ' 01001000, and 'i' is 105, giving 01101001.
        Assert.Equal("01001000 01101001", Encrypt("Hi", "Binary", ""))
    End Sub

    <Fact>
    Public Sub EncryptBinaryOfNoTextSaysItFailed()
        Dim messages As New List(Of String)
        Encrypt("", "Binary", "", messages)
        Assert.Equal({"The Binary Data Failed To Be Processed"}, messages)
    End Sub

    <Fact>
    Public Sub DecryptBase64GivesBackTheText()
        Assert.Equal("Hello World", Decrypt(Encrypted, "Base64", "secret"))
    End Sub

    <Fact>
    Public Sub DecryptBinaryGivesBackTheText()
        Assert.Equal("Hi", Decrypt("01001000 01101001", "Binary", ""))
    End Sub

    ''' <summary>
    ''' A wrong password and input that is not Base64 must both give empty output and exactly one
    ''' error message.
    ''' </summary>
    <Theory>
    <InlineData(Encrypted, "wrong")>
    <InlineData("not base64!", "secret")>
    Public Sub DecryptBase64WithAWrongPasswordOrNoBase64ShowsTheErrorAndNoText(text As String, password As String)
        Dim messages As New List(Of String)
        Assert.Equal("", Decrypt(text, "Base64", password, messages))
        Assert.StartsWith("The Following error(s) Have Occurred: ", Assert.Single(messages))
    End Sub

End Class
