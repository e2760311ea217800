''' <summary>
''' Checks that Form1 opens with four tabs in this order and that TabControl1 exactly fills the
''' client area.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub TheWindowOpensWithItsFourTabsFillingIt()
        Using window = ShownAt(0)
            Dim tabs = window.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(page) page.Text)
            Assert.Equal({"Encrypt", "Decrypt", "Calculate Checksum", "Calculate Hashes"}, tabs)
            Assert.Equal(window.ClientSize, window.TabControl1.Size)
        End Using
    End Sub

End Class
