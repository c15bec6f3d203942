''' <summary>
''' Tests drive the tabbed Form1 through FormDriver: each test opens a new form, types into named
''' text boxes, clicks a named button and checks the shared HomeText box or the fields it should
''' have emptied. Buttons that ask a question are clicked twice, first answered No to show nothing
''' changed, then Yes to show the effect, so the No pass must come first. Tests that compare the
''' whole text rely on a new form's HomeText starting empty, because the ranking and video buttons
''' append to it.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Expected rows for rank 1, points 50 and ID sm123: the image URL carries 123, the ID without
    ''' its first two characters.
    ''' </summary>
    Private Const Rows As String =
        "|1|50|&image(http://tn-skr1.smilevideo.jp/smile?i=123)|動画名|>|>|題名|" & vbCrLf &
        "|~|~|~|前回順位|2|動画ID|sm123|" & vbCrLf &
        "|~|~|~|備考|>|>||" & vbCrLf

    <Fact>
    Public Sub Program_starts_with_its_tabbed_window()
        ' The started program must add one window to the X window tree for each of these two
        ' titles.
        AssertStartsWithWindows("フォーム", "ランキング")
    End Sub

    <Fact>
    Public Sub Header_is_appended_on_yes_only()
        Using form As Form1 = Opened()
            Type(form, "HomeText", "x")
            ' Answering No must leave the typed text as it was; only Yes appends the header after
            ' it.
            Click(form, "Button1", DialogResult.No)
            Assert.Equal("x", Field(form, "HomeText").Text)
            Click(form, "Button1", DialogResult.Yes)
            Assert.Equal("x|順位|Pts|動画サムネイル|>|>|>||" & vbCrLf, Field(form, "HomeText").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Ranking_appends_three_rows_and_empties_its_fields()
        Using form As Form1 = Opened()
            Type(form, "Rank", "1", "Title", "題名", "Id", "sm123", "Points", "50", "PreRank", "2")
            Click(form, "Button2")
            Assert.Equal(Rows, Field(form, "HomeText").Text)
            ' After appending, Button2 empties all five inputs, so the next entry starts blank.
            AssertEmpty(form, "Rank", "Title", "Id", "Points", "PreRank")
        End Using
    End Sub

    <Fact>
    Public Sub Ranking_uses_an_id_of_two_characters_whole()
        Using form As Form1 = Opened()
            Type(form, "Id", "ab")
            Click(form, "Button2")
            ' With only Id typed, rank and points come out empty, giving the leading "|||", and
            ' the two-character ID appears whole in the URL.
            Assert.StartsWith("|||&image(http://tn-skr1.smilevideo.jp/smile?i=ab)|", Field(form, "HomeText").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Text_clear_on_either_tab_empties_the_text_on_yes_only()
        Using form As Form1 = Opened()
            ' The two buttons sit on different tabs; Click selects each button's tab first, and
            ' both clear the same HomeText.
            For Each button As String In {"Button3", "Button4"}
                Type(form, "HomeText", "x")
                Click(form, button, DialogResult.No)
                Assert.Equal("x", Field(form, "HomeText").Text)
                Click(form, button, DialogResult.Yes)
                Assert.Equal("", Field(form, "HomeText").Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Ranking_form_clear_empties_its_five_fields_on_yes_only()
        AssertFormClearAsksFirst("Button5", "Rank", "1", "Title", "題名", "Id", "sm123", "Points", "50", "PreRank", "2")
    End Sub

    <Fact>
    Public Sub Videos_append_one_row_and_empty_their_fields()
        Using form As Form1 = Opened()
            Type(form, "NumL", "1", "IdL", "sm1", "NumR", "2", "IdR", "sm2")
            Click(form, "Button6")
            ' Each video row holds a number and an ID for each side, with the ID wrapped in
            ' &nicovideo(...).
            Assert.Equal("|1|&nicovideo(sm1)|2|&nicovideo(sm2)|" & vbCrLf, Field(form, "HomeText").Text)
            AssertEmpty(form, "NumL", "IdL", "NumR", "IdR")
        End Using
    End Sub

    <Fact>
    Public Sub Videos_form_clear_empties_its_four_fields_on_yes_only()
        AssertFormClearAsksFirst("Button7", "NumL", "1", "IdL", "sm1", "NumR", "2", "IdR", "sm2")
    End Sub

    ''' <summary>Fills the fields, then clicks the form clear button: No keeps them all, Yes empties them.</summary>
    Private Shared Sub AssertFormClearAsksFirst(button As String, ParamArray namesAndValues() As String)
        Using form As Form1 = Opened()
            Type(form, namesAndValues)
            Click(form, button, DialogResult.No)
            ' Even indexes hold field names and the next index holds the value typed into that
            ' field.
            For i As Integer = 0 To namesAndValues.Length - 1 Step 2
                Assert.Equal(namesAndValues(i + 1), Field(form, namesAndValues(i)).Text)
            Next
            Click(form, button, DialogResult.Yes)
            For i As Integer = 0 To namesAndValues.Length - 1 Step 2
                Assert.Equal("", Field(form, namesAndValues(i)).Text)
            Next
        End Using
    End Sub
End Class
