' Shared by both parts' tests: drives a part's Form1 as a user would, and starts its built program.
Public Module FormDriver

    ''' <summary>Form1 as the program builds it, shown so that its buttons can be clicked.</summary>
    Public Function Opened() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    Public Function Field(form As Form, name As String) As TextBox
        Return CType(form.Controls.Find(name, True)(0), TextBox)
    End Function

    ''' <summary>Types each value into the text box named before it.</summary>
    Public Sub Type(form As Form, ParamArray namesAndValues() As String)
        For i As Integer = 0 To namesAndValues.Length - 1 Step 2
            Field(form, namesAndValues(i)).Text = namesAndValues(i + 1)
        Next
    End Sub

    Public Sub AssertEmpty(form As Form, ParamArray names() As String)
        For Each name As String In names
            Assert.Equal("", Field(form, name).Text)
        Next
    End Sub

    ''' <summary>
    ''' Clicks the button (on its tab) and gives the answer to the question it asks; with no answer
    ''' given, the button must ask none.
    ''' </summary>
    Public Sub Click(form As Form, name As String, Optional answer As DialogResult = DialogResult.None)
        Dim target As Button = CType(form.Controls.Find(name, True)(0), Button)
        Dim page As TabPage = TryCast(target.Parent, TabPage)
        If page IsNot Nothing Then CType(page.Parent, TabControl).SelectedTab = page
        Dim asked As Boolean = False
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    For Each question As Form In Application.OpenForms
                        If question.Modal Then
                            timer.Stop()
                            asked = True
                            question.DialogResult = If(answer = DialogResult.None, DialogResult.Cancel, answer)
                            Exit For
                        End If
                    Next
                End Sub
            timer.Start()
            target.PerformClick()
        End Using
        Assert.Equal(answer <> DialogResult.None, asked)
    End Sub

    ''' <summary>
    ''' Starts the part's built program under Mono and sees it still running a few seconds later,
    ''' with one more of each named window on the display than before.
    ''' </summary>
    Public Sub AssertStartsWithWindows(ParamArray windowNames() As String)
        Dim before As String = WindowTree()
        Dim program As Process = Process.Start("mono", """" & GetType(Form1).Assembly.Location & """")
        Try
            Threading.Thread.Sleep(5000)
            Assert.False(program.HasExited)
            Dim after As String = WindowTree()
            For Each name As String In windowNames
                Assert.Equal(Count(before, name) + 1, Count(after, name))
            Next
        Finally
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub

    Private Function Count(tree As String, windowName As String) As Integer
        Return Split(tree, """" & windowName & """").Length - 1
    End Function

    Private Function WindowTree() As String
        Dim info As New ProcessStartInfo("xwininfo", "-root -tree") With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8}
        Using xwininfo As Process = Process.Start(info)
            Return xwininfo.StandardOutput.ReadToEnd()
        End Using
    End Function
End Module
