Imports System.Windows.Forms
Imports Xunit

Public Class DictionaryTests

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
        form.ExitToolStripMenuItem1.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutOpensTheAboutBoxBesideTheWindow()
        Dim form = ShowDictionary()
        Try
            form.AboutToolStripMenuItem1.PerformClick()
            Dim about = Application.OpenForms.OfType(Of AboutBox)().Single()
            Assert.True(about.Visible)
            Assert.False(about.Modal)
            about.Close()
        Finally
            form.Close()
        End Try
    End Sub
End Class
