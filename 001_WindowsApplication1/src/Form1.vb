''' <summary>
''' Assembles table markup in the HomeText box by appending rows built from the form's input fields.
''' Button1 optionally adds a header row, Button2 turns the ranking fields into a three-line entry
''' and Button6 adds a row of two numbered video embeds, each clearing the fields it read. Button3
''' and Button4 empty the output after a Yes/No prompt, and Button5 and Button7 each empty one input
''' group the same way.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        Dim btn As DialogResult
        btn = MessageBox.Show("ヘッダーを追加しますか？", "ヘッダー", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If btn = Windows.Forms.DialogResult.Yes Then
            HomeText.Text += "|順位|Pts|動画サムネイル|>|>|>||" & vbCrLf
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        '変数代入
        Dim Rank As String = Me.Rank.Text
        Dim Title As String = Me.Title.Text
        Dim Id As String = Me.Id.Text
        Dim Pts As String = Me.Points.Text
        Dim PreRank As String = Me.PreRank.Text
        '動画IDの文字がちょっと多かったら、削る。サムネは_が入ってるけど違和感ないし。っていうか、このときにしか使わんし（；＾ω＾）
        Dim ThumbId As String = Me.Id.Text

        ' Only an ID longer than two characters loses its first two, so "sm12345" becomes "12345"
        ' in the thumbnail query, while a shorter ID is used whole.
        If ThumbId.Length > 2 Then
            ThumbId = ThumbId.Remove(0, 2)

        End If

        ' These three rows form one entry; the ~ cells on the next two rows continue this row's
        ' rank, points and thumbnail cells downward.
        HomeText.Text += "|" + Rank + "|" + Pts + "|&image(http://tn-skr1.smilevideo.jp/smile?i=" + ThumbId + ")|動画名|>|>|" + Title + "|" + vbCrLf
        HomeText.Text += "|~|~|~|前回順位|" + PreRank + "|動画ID|" + Id + "|" + vbCrLf
        HomeText.Text += "|~|~|~|備考|>|>||" + vbCrLf

        ' The fields are emptied right after appending, without the confirmation Button5 asks for.
        clearForm1()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        clearText()
    End Sub
    Private Sub clearText()
        ' The default button is the first one, Yes.
        Dim btn As DialogResult = MessageBox.Show("テキストをクリアしますか？", "クリア", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        If (btn = Windows.Forms.DialogResult.Yes) Then
            HomeText.Text = ""
        End If
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        clearText()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click


        Dim NumL As String = Me.NumL.Text
        Dim NumR As String = Me.NumR.Text
        Dim IdL As String = Me.IdL.Text
        Dim IdR As String = Me.IdR.Text

        ' No line break is added here, so the left and right pairs share one row, which the vbCrLf
        ' after the right pair ends.
        HomeText.Text += "|" + NumL + "|&nicovideo(" + IdL + ")"
        HomeText.Text += "|" + NumR + "|&nicovideo(" + IdR + ")|" + vbCrLf

        clearForm2()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim btn As DialogResult = MessageBox.Show("フォームをクリアしますか？", "クリア", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        If (btn = Windows.Forms.DialogResult.Yes) Then
            clearForm1()
        End If

    End Sub
    Private Sub clearForm1()
        Rank.Text = ""
        Title.Text = ""
        Id.Text = ""
        Points.Text = ""
        PreRank.Text = ""
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim btn As DialogResult = MessageBox.Show("フォームをクリアしますか？", "クリア", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        If (btn = Windows.Forms.DialogResult.Yes) Then
            clearForm2()
        End If
    End Sub
    Private Sub clearForm2()
        NumL.Text = ""
        NumR.Text = ""
        IdR.Text = ""
        IdL.Text = ""
    End Sub
End Class
