Public Class Form1Tests

    ' Job 1: the window opens with its lists filled and on their first items.
    <Fact>
    Public Sub LoadFillsTheLists()
        Using f As New Form1()
            f.Show()
            Assert.Equal(4, f.cmbMofaser.Items.Count)
            Assert.Equal(0, f.cmbMofaser.SelectedIndex)
            Assert.Equal(114, f.cmbSoura.Items.Count)
            Assert.Equal(0, f.cmbSoura.SelectedIndex)
            Assert.Equal(7, f.cmbAya.Items.Count)
            Assert.Equal("1", f.cmbAya.Text)
        End Using
    End Sub

    ' Job 2: choosing a chapter refills the verse list; over all 114 the counts are the standard ones.
    <Fact>
    Public Sub ChoosingAChapterListsItsVerses()
        Using f As New Form1()
            f.Show()
            f.cmbSoura.SelectedIndex = 1
            Assert.Equal(286, f.cmbAya.Items.Count)
            Assert.Equal("286", f.cmbAya.Items(285))
            Assert.Equal(0, f.cmbAya.SelectedIndex)
            Dim total As Integer = 0
            For i As Integer = 0 To 113
                f.cmbSoura.SelectedIndex = i
                total += f.cmbAya.Items.Count
            Next
            Assert.Equal(6236, total)
            f.cmbSoura.SelectedIndex = 29
            Assert.Equal(60, f.cmbAya.Items.Count)
        End Using
    End Sub

    ' Job 3: the button sends the browser pane to the chosen tafseer's page for the verse.
    <Fact>
    Public Sub ShowSendsTheBrowserToTheVersePage()
        Using f As New Form1()
            f.Show()
            f.cmbSoura.SelectedIndex = 1
            f.cmbAya.SelectedIndex = 254
            Dim names() As String = {"KATHEER", "GALALEEN", "TABARY", "KORTOBY"}
            For i As Integer = 0 To 3
                f.cmbMofaser.SelectedIndex = i
                f.btnShow.PerformClick()
                Assert.Equal("http://quran.muslim-web.com/tafseer/" & names(i) & "/002255.html", f.wbrShow.Text)
            Next
        End Using
    End Sub

End Class
