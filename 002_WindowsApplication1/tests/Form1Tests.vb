''' <summary>
''' Tests the single-window Form1 the same way: open a new form, type into named fields, click
''' Button1 or Button2 and compare the whole HomeText. Neither button asks a question here, so Click
''' gets no answer and fails if a dialog appears.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub Program_starts_with_its_window()
        AssertStartsWithWindows("フォーム")
    End Sub

    <Fact>
    Public Sub Header_is_appended()
        Using form As Form1 = Opened()
            Click(form, "Button1")
            Assert.Equal("|順位|Pts|動画サムネイル|>|>|>||" & vbCrLf, Field(form, "HomeText").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Entry_appends_three_rows_and_empties_the_six_fields()
        ' The ID sm123 gives 123 in the image URL, with its first two characters dropped.
        AssertEntry("sm123", "123")
    End Sub

    <Fact>
    Public Sub Entry_with_an_id_of_one_character_uses_it_whole()
        ' A one-character ID is kept whole in the URL.
        AssertEntry("s", "s")
    End Sub

    ''' <summary>Enters one entry with this ID and sees its rows, with this ID in the image URL.</summary>
    Private Shared Sub AssertEntry(id As String, imageId As String)
        Using form As Form1 = Opened()
            ' WatchTime is typed and then emptied, but it does not appear in the expected rows.
            Type(form, "Rank", "1", "Title", "題名", "Id", id, "WatchTime", "3:00", "Points", "50", "PreRank", "2")
            Click(form, "Button2")
            Assert.Equal(
                "|1|50|&image(http://tn-skr1.smilevideo.jp/smile?i=" & imageId & ")|動画名|>|>|題名|" & vbCrLf &
                "|~|~|~|前回順位|2|動画ID|" & id & "|" & vbCrLf &
                "|~|~|~|備考|>|>||" & vbCrLf, Field(form, "HomeText").Text)
            AssertEmpty(form, "Rank", "Title", "Id", "WatchTime", "Points", "PreRank")
        End Using
    End Sub
End Class
