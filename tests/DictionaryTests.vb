' Exercises the Dictionary window through xUnit facts. Most facts show a fresh form, pump its
' messages, set the keyword text or the list selection as a user would, and check the other
' controls. They close the form in Finally so a failing assertion leaves no window open. The last
' two facts call the byte-matching helpers and the typed DataSet directly.
Imports System.IO
Imports System.Windows.Forms
Imports Xunit

Public Class DictionaryTests

    ''' <summary>
    ''' Show raises Load, and DoEvents then handles queued messages so the focus and fonts set while
    ''' loading are in place before any assertion.
    ''' </summary>
    Private Function ShowDictionary() As Dictionary
        Dim form As New Dictionary()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    <Fact>
    Public Sub LoadFocusesKeywordAndMakesThaiFontBold()
        Dim form = ShowDictionary()
        Try
            Assert.Same(form.tbKeyword, form.ActiveControl)
            Assert.True(form.tbThai.Font.Bold)
            Assert.Equal(10.0!, form.tbThai.Font.Size)
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        Dim form = ShowDictionary()
        ' No Finally here: closing a form opened with Show disposes it, which is exactly what the
        ' assertion checks.
        form.ExitToolStripMenuItem1.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutOpensTheAboutBoxBesideTheWindow()
        Dim form = ShowDictionary()
        Try
            form.AboutToolStripMenuItem1.PerformClick()
            ' Single throws unless exactly one AboutBox is open, and Modal being false shows it
            ' was opened with Show rather than ShowDialog.
            Dim about = Application.OpenForms.OfType(Of AboutBox)().Single()
            Assert.True(about.Visible)
            Assert.False(about.Modal)
            about.Close()
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TypingListsTheWordsThatStartWithIt()
        Dim form = ShowDictionary()
        Try
            form.tbPronounce.Text = "old"
            form.tbThai.Text = "old"
            form.tbKeyword.Text = "ca"
            Assert.Equal({"car", "cat"}, form.lbEnglish.Items.Cast(Of String)())
            Assert.Equal("", form.tbPronounce.Text)
            Assert.Equal("", form.tbThai.Text)
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ChoosingAWordShowsItsTextsAndLoadsItsWave()
        Dim form = ShowDictionary()
        Try
            form.tbKeyword.Text = "ca"
            form.lbEnglish.SelectedItem = "cat"
            Assert.Equal("maeo", form.tbPronounce.Text)
            Assert.Equal("แมว", form.tbThai.Text)
            Dim wav = File.ReadAllBytes(Path.Combine(Application.StartupPath, "temp.wav"))
            ' The whole wave and nothing else: "RIFF", then a size that counts the rest of the file.
            Assert.Equal("RIFF", System.Text.Encoding.ASCII.GetString(wav, 0, 4))
            ' Bytes 4 to 7 hold a little-endian count of the bytes after them, so a 44-byte file
            ' must store 36.
            Assert.Equal(wav.Length - 8, BitConverter.ToInt32(wav, 4))
            Assert.Equal(Application.StartupPath & "\temp.wav", form.Player.URL)
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub EmptyingTheBoxOnlyEmptiesTheList()
        Dim form = ShowDictionary()
        Try
            form.tbKeyword.Text = "ca"
            form.lbEnglish.SelectedItem = "car"
            ' Clearing the keyword empties the list but leaves the pronunciation shown for car.
            form.tbKeyword.Text = ""
            Assert.Empty(form.lbEnglish.Items)
            Assert.Equal("rot yon", form.tbPronounce.Text)
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub HeaderAndTailAreFoundOnlyWhereAllTheirBytesMatch()
        Dim form As New Dictionary()
        Dim data() As Byte = {0, 1, 2, 3}
        ' The third argument is where the pattern's first byte must sit: {2, 3} at 2 matches
        ' data(2) and data(3), while at 1 data(1) is 1, not 2.
        Assert.True(form.checkHeader(data, {1, 2}, 1))
        Assert.False(form.checkHeader(data, {1, 3}, 1))
        Assert.True(form.checkTail(data, {2, 3}, 2))
        Assert.False(form.checkTail(data, {2, 3}, 1))
    End Sub

    <Fact>
    Public Sub DataSetKeepsAnETRowThroughXml()
        Dim source As New DatabaseDataSet()
        Dim sound() As Byte = {0, 82, 73, 70, 70, 255}
        source.ET.AddETRow("cat", "maeo", "แมว", sound, 2, 3)
        Dim xml As New MemoryStream()
        source.WriteXml(xml, Data.XmlWriteMode.WriteSchema)
        ' Writing left the position at the end, so rewinding lets ReadXml start at the written
        ' XML.
        xml.Position = 0
        Dim copy As New DatabaseDataSet()
        copy.ReadXml(xml)
        Dim row = copy.ET(0)
        Assert.Equal("cat", row.Engelsk)
        Assert.Equal("maeo", row.Udtale)
        Assert.Equal("แมว", row.Thai)
        Assert.Equal(sound, row.Lyd)
        Assert.Equal(2, row.Lyd_UdtaleID)
        Assert.Equal(3, row.UdtaleID)
    End Sub
End Class
