''' <summary>
''' Builds table markup in HomeText: one button appends a header row, and the other turns the input
''' boxes into a three-row entry for one video, then clears them.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Each click appends another header, so it is clicked once before any entries.
        HomeText.Text += "|順位|Pts|動画サムネイル|>|>|>||" & vbCrLf
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim rankText As String = Rank.Text
        Dim titleText As String = Title.Text
        Dim videoId As String = Id.Text
        Dim pointsText As String = Points.Text
        Dim preRankText As String = PreRank.Text
        ' Drops the first two characters ("ab123" gives "123") for the image URL only; IDs of two or
        ' fewer characters are used whole.
        Dim thumbId As String = videoId
        If thumbId.Length > 2 Then thumbId = thumbId.Remove(0, 2)

        HomeText.Text += "|" & rankText & "|" & pointsText & "|&image(http://tn-skr1.smilevideo.jp/smile?i=" & thumbId & ")|動画名|>|>|" & titleText & "|" & vbCrLf
        ' The three leading "~" cells line up under the rank, points and thumbnail cells of the
        ' row above.
        HomeText.Text += "|~|~|~|前回順位|" & preRankText & "|動画ID|" & videoId & "|" & vbCrLf
        HomeText.Text += "|~|~|~|備考|>|>||" & vbCrLf


        ' The inputs are cleared only after all three rows are appended.
        Rank.Text = ""
        Title.Text = ""
        Id.Text = ""
        WatchTime.Text = ""
        Points.Text = ""
        PreRank.Text = ""

    End Sub
End Class
