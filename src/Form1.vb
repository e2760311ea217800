Imports System.Security.Cryptography
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Security.Cryptography.MD5CryptoServiceProvider
''' <summary>
''' A tabbed form for text encoding, encryption and hashing. Two buttons encrypt and decrypt text
''' with TripleDES, keyed by the MD5 of a password the user types in and carried as Base64; they
''' also turn text into space-separated 8-bit binary and back. Other buttons compute a file's MD5
''' checksum, compare it with a pasted hash, and hash typed text with MD5 or SHA512. The `DES`
''' object is shared by the encrypt and decrypt handlers, and each click sets its key again.
''' `FileSelector` links the browse button to the checksum button, so the checksum uses whatever
''' file the dialog last returned.
''' </summary>
Public Class Form1
    Dim DES As New Security.Cryptography.TripleDESCryptoServiceProvider()
    Dim Hash As New Security.Cryptography.MD5CryptoServiceProvider
    Private MD5OBJ As New System.Security.Cryptography.MD5CryptoServiceProvider
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TabControl1.Dock = DockStyle.Fill
    End Sub

    Private Sub KryptonComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles KryptonComboBox1.SelectedIndexChanged
    End Sub

    Private Sub KryptonButton1_Click(sender As Object, e As EventArgs) Handles KryptonButton1.Click
        If KryptonComboBox1.Text = "Base64" Then
            Try
                ' MD5 gives a 16-byte hash, which TripleDES accepts as a two-part key. The same
                ' password therefore gives the same key in both directions.
                DES.Key = Hash.ComputeHash(System.Text.ASCIIEncoding.ASCII.GetBytes(InputBox("Please Enter A Password For Your Text", "Password Required")))
                DES.Mode = CipherMode.ECB
                ' The encryptor uses the provider's default padding, so output of any length pads
                ' out to whole 8-byte blocks. For example, 5 UTF-8 bytes become 8 cipher bytes,
                ' which are 12 Base64 characters.
                Dim DESEncrypter As System.Security.Cryptography.ICryptoTransform = DES.CreateEncryptor
                Dim Buffer As Byte() = System.Text.Encoding.UTF8.GetBytes(KryptonRichTextBox2.Text)
                ' The output shows in the other box; the decrypt handler reads its Base64 back
                ' from `KryptonRichTextBox4`.
                KryptonRichTextBox1.Text = Convert.ToBase64String(DESEncrypter.TransformFinalBlock(Buffer, 0, Buffer.Length))
            Catch ex As Exception
                MessageBox.Show("The Following Error(s) Have Occurred During The Operation:  " + ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
        If KryptonComboBox1.Text = "Binary" Then
            Try
                Dim sb As New System.Text.StringBuilder
                Dim stringbytes() As Byte = Encoding.UTF8.GetBytes(KryptonRichTextBox2.Text)
                For Each b As Byte In stringbytes
                    ' Each byte is written in base 2 and left-padded to 8 digits. For example, "A"
                    ' (65) becomes 01000001.
                    sb.Append(Convert.ToString(b, 2).PadLeft(8, "0"c))
                    sb.Append(" ")
                Next
                ' This drops the trailing space that the loop adds after the last byte. With empty
                ' input the builder is empty, `Substring` gets length -1, and the Catch message
                ' shows.
                KryptonRichTextBox1.Text = sb.ToString().Substring(0, sb.ToString.Length - 1)
            Catch ex As Exception
                MsgBox("The Binary Data Failed To Be Processed")
            End Try
        End If
    End Sub


    Private Sub KryptonButton2_Click(sender As Object, e As EventArgs) Handles KryptonButton2.Click
        If KryptonComboBox2.Text = "Base64" Then
            Try
                DES.Key = Hash.ComputeHash(System.Text.ASCIIEncoding.ASCII.GetBytes(InputBox("Please Enter A Password For Your Base64", "Password Required")))
                DES.Mode = CipherMode.ECB
                Dim DESDecrypter As System.Security.Cryptography.ICryptoTransform = DES.CreateDecryptor
                ' The decryptor must get the same password, because a different key usually fails
                ' the padding check and lands in the Catch.
                Dim Buffer As Byte() = Convert.FromBase64String(KryptonRichTextBox4.Text)
                KryptonRichTextBox3.Text = System.Text.Encoding.UTF8.GetString(DESDecrypter.TransformFinalBlock(Buffer, 0, Buffer.Length))
            Catch ex As Exception
                MessageBox.Show("The Following error(s) Have Occurred: " + ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
        If KryptonComboBox2.Text = "Binary" Then

            ' Every character other than 0 and 1 is stripped, so spaces, line breaks or other
            ' separators between bytes are all accepted.
            Dim bits As String = Regex.Replace(KryptonRichTextBox4.Text, "[^01]", "")
            ' Integer division drops leftover bits. For example, 19 bits give 2 bytes and the last
            ' 3 bits are ignored, and fewer than 8 bits give an empty result.
            Dim Bytes As Byte() = New Byte(bits.Length \ 8 - 1) {}
            For i As Integer = 0 To Bytes.Length - 1
                Bytes(i) = Convert.ToByte(bits.Substring(i * 8, 8), 2)
            Next
            KryptonRichTextBox3.Text = Encoding.UTF8.GetString(Bytes)
        End If
    End Sub

    Private Sub KryptonButton4_Click(sender As Object, e As EventArgs) Handles KryptonButton4.Click
        With FileSelector
            .CheckFileExists = True
            .CheckPathExists = True
            .Multiselect = False
            .Title = "CryptX MD5 Checksum Tool"
            .Filter = "(All Files)|*.*"
        End With
        ' The dialog result is not checked, so Cancel keeps the previous `FileName`; that is what
        ' the checksum button reads later.
        FileSelector.ShowDialog()
        Try
            KryptonTextBox1.Text = FileSelector.FileName
        Catch ex As Exception

        End Try
    End Sub

    Private Sub KryptonButton3_Click(sender As Object, e As EventArgs) Handles KryptonButton3.Click
        ' `FileName` is empty until a file is chosen, and the Exists check also covers a file
        ' removed after it was selected.
        If FileSelector.FileName = "" OrElse Not System.IO.File.Exists(FileSelector.FileName) Then
            MsgBox("To Generate A MD5 Checksum; You Must Select A File", MsgBoxStyle.Exclamation, "Error:564, File Not Selected")
        Else


            Dim MyFileMD5Checksum As Byte()
            Using MyFileStream As System.IO.FileStream = System.IO.File.OpenRead(FileSelector.FileName)
                MyFileMD5Checksum = MD5OBJ.ComputeHash(MyFileStream)
            End Using


            ' `BitConverter` gives uppercase pairs joined by dashes, such as "9E-10-…". Removing
            ' the dashes leaves 32 hex characters.
            KryptonTextBox2.Text = System.BitConverter.ToString(MyFileMD5Checksum).Replace("-", String.Empty)
        End If
    End Sub

    Private Sub KryptonButton5_Click(sender As Object, e As EventArgs) Handles KryptonButton5.Click

        Dim firstString As String = KryptonTextBox2.Text
        Dim anotherstring As String = KryptonTextBox3.Text
        ' Both sides are lowercased so the uppercase checksum from the checksum button matches a
        ' pasted lowercase hash.
        firstString = firstString.ToLower()
        anotherstring = anotherstring.ToLower()
        Dim stringcompare As Integer
        stringcompare = String.Compare(firstString, anotherstring)
        Select Case stringcompare
            Case 0
                MsgBox("Both The Hashes Are The Same")
            Case -1, 1
                MsgBox("Both The Hashes Are Not The Same")
            Case Else
                MsgBox("No Null Reference Allowed")
        End Select
    End Sub

    Private Sub KryptonComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles KryptonComboBox3.SelectedIndexChanged
    End Sub

    Private Sub KryptonTextBox4_TextChanged(sender As Object, e As EventArgs) Handles KryptonTextBox4.TextChanged
    End Sub

    Private Sub KryptonButton6_Click(sender As Object, e As EventArgs) Handles KryptonButton6.Click
        If KryptonComboBox3.Text = "SHA512" Then
            KryptonTextBox4.Text = StringToSHA512(KryptonTextBox5.Text)
        End If
        If KryptonComboBox3.Text = "MD5" Then
            Try
                Dim encodeBytes() As Byte = System.Text.Encoding.UTF8.GetBytes(KryptonTextBox5.Text)
                Dim md5 As System.Security.Cryptography.MD5CryptoServiceProvider = New System.Security.Cryptography.MD5CryptoServiceProvider
                Dim hashBytes() As Byte = md5.ComputeHash(encodeBytes)
                ' This gives 32 uppercase hex characters, while SHA512 output below is lowercase.
                KryptonTextBox4.Text = Replace(BitConverter.ToString(hashBytes), "-", "")

            Catch ex As Exception
                MsgBox("Failed To Hash Text To A MD5 String")
            End Try
        End If
    End Sub

    Public Function StringToSHA512(content As String) As String
        Dim objSHA As New Security.Cryptography.SHA512Managed
        Dim byteConvert() As Byte = System.Text.Encoding.UTF8.GetBytes(content)
        byteConvert = objSHA.ComputeHash(byteConvert)
        ' Concatenating onto `Nothing` in VB treats it as an empty string. The 64-byte SHA512 hash
        ' therefore builds up to 128 lowercase hex characters.
        Dim hashHex As String = Nothing
        For Each item As Byte In byteConvert
            hashHex += item.ToString("x2")
        Next
        Return hashHex
    End Function

End Class
