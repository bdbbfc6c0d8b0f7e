''' <summary>
''' Tests a keyword-density form by driving its controls as a user would. Proceed sets the text and
''' both check boxes, clicks the button, then reads back the label, the stop-word box and each grid
''' row as word, count and percentage. The tests compare these with hand-worked counts.
''' </summary>
Public Class PazintysTests

    ' Fills the main form as a user would, presses ">>>" and returns the grid rows and the label.
    Private Shared Function Proceed(text As String, removeHtml As Boolean, ignoreStopWords As Boolean, ByRef label As String, Optional ByRef stopWords As String = Nothing) As List(Of String())
        Using form As New Pazintys()
            ' Show is needed because PerformClick does nothing on a button that cannot be
            ' selected, and a button on a hidden form cannot be.
            form.Show()
            form.Controls("RichTextBox1").Text = text
            CType(form.Controls("CheckBox1"), CheckBox).Checked = removeHtml
            CType(form.Controls("CheckBox2"), CheckBox).Checked = ignoreStopWords
            CType(form.Controls("Button1"), Button).PerformClick()
            label = form.Controls("Label4").Text
            stopWords = form.Controls("RichTextBox2").Text
            Dim rows As New List(Of String())
            For Each row As DataGridViewRow In CType(form.Controls("DataGridView1"), DataGridView).Rows
                rows.Add({row.Cells(0).Value, row.Cells(1).Value, row.Cells(2).Value})
            Next
            Return rows
        End Using
    End Function

    <Fact>
    Public Sub KeywordDensityListsEachWordMostFrequentFirst()
        Dim label As String = Nothing
        Dim rows = Proceed("the cat and the dog ran to a big red house", False, False, label)

        Assert.Equal("Words: 11", label)
        Assert.Equal(10, rows.Count)
        ' With 11 words, "the" appears twice, giving 2/11 (about 18%). Formatting it with "P" here
        ' keeps the expected text in the same culture as the form's output.
        Assert.Equal({"the", "2", Format(2 / 11, "P")}, rows(0))
        For Each row In rows.Skip(1)
            Assert.Equal({"1", Format(1 / 11, "P")}, row.Skip(1))
        Next

        ' Case-blind, and a run of separators splits only once.
        rows = Proceed("Dog, dog... DOG; cat!", False, False, label)
        Assert.Equal("Words: 4", label)
        ' All three spellings count as one word, 3 of 4, listed under the first spelling seen.
        Assert.Equal({"Dog", "3", Format(3 / 4, "P")}, rows(0))
        Assert.Equal({"cat", "1", Format(1 / 4, "P")}, rows(1))
    End Sub

    <Fact>
    Public Sub RemoveHtmlTagsDropsTagsBeforeCounting()
        Dim label As String = Nothing
        Dim rows = Proceed("<p class=""x"">cat</p> <a" & vbLf & "href=""y"">dog</a>", True, False, label)

        Assert.Equal("Words: 2", label)
        ' Both words have count 1, so they are sorted to make the check independent of row order.
        Assert.Equal({"cat", "dog"}, rows.Select(Function(r) r(0)).OrderBy(Function(w) w))

        ' Text that is all tags leaves no word, not one empty one.
        rows = Proceed("<br/>", True, False, label)
        Assert.Equal("Words: 0", label)
        Assert.Empty(rows)
    End Sub

    <Fact>
    Public Sub IgnoreStopWordsLeavesOutWholeListedWordsOnly()
        Dim label As String = Nothing
        Dim stopWords As String = Nothing
        Dim rows = Proceed("The cat sat on a mat at the tower", False, True, label, stopWords)

        ' Five of the nine words are expected to be stop words. "mat" and "tower" stay, although
        ' they contain "at" and "to", and percentages still divide by 9.
        Assert.Equal("Words: 9. Stop words: 5", label)
        Assert.Equal({"cat", "mat", "sat", "tower"}, rows.Select(Function(r) r(0)).OrderBy(Function(w) w))
        Assert.All(rows, Sub(r) Assert.Equal(Format(1 / 9, "P"), r(2)))
        ' The padding added for whole-word matching is taken off again.
        Assert.Equal(stopWords.Trim, stopWords)
    End Sub
End Class
