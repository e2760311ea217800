''' <summary>
''' Checks the Calculate Hashes tab (index 3). The same text is hashed first with the MD5 choice and
''' then with the SHA512 choice, each into KryptonTextBox4: MD5 as uppercase hex, SHA512 as
''' lowercase hex.
''' </summary>
Public Class HashTests

    <Fact>
    Public Sub HashGivesTheTextsMD5OrSHA512()
        Using window = ShownAt(3)
            window.KryptonTextBox5.Text = "abc"
            window.KryptonComboBox3.SelectedItem = "MD5"
            window.KryptonButton6.PerformClick()
            Assert.Equal("900150983CD24FB0D6963F7D28E17F72", window.KryptonTextBox4.Text)
            window.KryptonComboBox3.SelectedItem = "SHA512"
            window.KryptonButton6.PerformClick()
            Assert.Equal("ddaf35a193617abacc417349ae20413112e6fa4e89a97ea20a9eeee64b55d39a2192992a274fc1a836ba3c23a3feebbd454d4423643ce80e2a9ac94fa54ca49f", window.KryptonTextBox4.Text)
        End Using
    End Sub

End Class
