''' <summary>
''' Counts how often each word occurs in the text of RichTextBox1 and lists every distinct word with
''' its count and percentage in DataGridView1, highest count first. doProceed can strip HTML tags
''' and then splits the text into words at any character that is not a letter or digit. When
''' CheckBox2 is checked, it skips words found in RichTextBox2's stop list and tallies the rest in a
''' Collection keyed by the word. Button1_Click calls doProceed only when the input has non-blank
''' text.
''' </summary>
Public Class Pazintys

    Public Class Zodelis
        Public zodis As String
        Public repetition As Integer
        Public density As Double
    End Class

    Public Function doProceed(sender As Object, e As EventArgs)
        Dim w As String = ""
        Dim wc As Collection = New Collection

        Dim zodziuSkaicius As Integer
        Dim zodziai() As String
        Dim rastas As Boolean
        Dim pos As Integer
        Dim stopZodziuSkaicius As Integer = 0

        DataGridView1.RowCount = 0
        DataGridView1.SelectAll()
        DataGridView1.ClearSelection()

        Label4.Text = ""

        'paruosiam teksta
        Dim tekstas As String = RichTextBox1.Text
        tekstas = tekstas.Trim

        'pasalinam html tagus
        If CheckBox1.Checked Then
            tekstas = System.Text.RegularExpressions.Regex.Replace(tekstas, "<(.|\n)*?>", String.Empty)
        End If

        'paruosiam stop zodziu saraso teksta
        RichTextBox2.Text = " " & RichTextBox2.Text & " "

        'skaidom tekstas i zodzius
        For Each c As Char In tekstas
            If Char.IsLetterOrDigit(c) Then
                w &= c
            Else
                If w.Length > 0 Then
                    ' A run of separators adds just one space, so w ends up as words joined by
                    ' single spaces.
                    If w.Last = " " Then
                    Else
                        w &= " "
                    End If
                End If
            End If
        Next

        w = w.Trim

        zodziai = w.Split(Nothing)

        ' Splitting an empty string still yields one empty element, so the count is forced to 0
        ' instead.
        If w = "" Then
            zodziuSkaicius = 0
        Else
            zodziuSkaicius = zodziai.Count
        End If

        Dim cz As Zodelis
        If zodziuSkaicius = 0 Then
        Else
            For Each s In zodziai
                'tikrinam ar stop zodis
                If CheckBox2.Checked Then
                    pos = RichTextBox2.Find(" " & s & " ")
                    If pos = -1 Then
                        rastas = False
                    Else
                        rastas = True
                    End If
                Else
                    rastas = False
                End If

                If rastas = False Then
                    'jei ne stop zodis, okay
                    cz = New Zodelis

                    ' VB Collection keys compare case-insensitively, so "The" and "the" share one
                    ' entry, and the first spelling seen is kept.
                    If wc.Contains(s) Then
                        cz = wc.Item(s)
                        wc.Remove(s)
                        cz.repetition += 1
                        ' Density is taken against zodziuSkaicius, the total word count including
                        ' stop words: 3 repeats among 10 words gives 30.
                        cz.density = (cz.repetition * 100) / zodziuSkaicius

                    Else
                        cz.zodis = s
                        cz.repetition = 1
                        ' First occurrence: with 4 words in total this is 100 / 4 = 25.
                        cz.density = 100 / zodziuSkaicius
                    End If
                    wc.Add(cz, s)
                Else
                    stopZodziuSkaicius += 1
                End If
            Next

            If wc.Count > 0 Then
                For Each item In wc
                    Dim ss(2) As Object
                    ss(0) = item.zodis
                    ss(1) = item.repetition
                    ' A density of 30 becomes 0.3, which the "P" format shows as a percentage,
                    ' such as 30.00 %.
                    ss(2) = Format(item.density / 100, "P")

                    DataGridView1.Rows.Add(ss)
                Next

                ' Column 1 holds the repetition counts, so the most frequent words come first.
                DataGridView1.Sort(DataGridView1.Columns(1), System.ComponentModel.ListSortDirection.Descending)
            End If

        End If

        If CheckBox2.Checked Then
            ' The stop-word figure counts every skipped occurrence, not distinct stop words.
            Label4.Text = "Words: " & zodziuSkaicius & ". Stop words: " & stopZodziuSkaicius
        Else
            Label4.Text = "Words: " & zodziuSkaicius
        End If

        RichTextBox2.Text = RichTextBox2.Text.Trim

        Return True
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If RichTextBox1.Text.Trim.Length = 0 Then
            MsgBox("Please enter text of paste it from the clipboard ctrl+V", , "Error")
        Else
            doProceed(sender, e)
        End If
    End Sub
End Class
