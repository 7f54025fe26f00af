''' <summary>
''' One test a job of the library, through its real classes, then the rules that the jobs rest on.
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' ShowDialog blocks until the form closes, so the selection is read and the button clicked
    ''' from inside the Shown handler.
    ''' </summary>
    <Fact()> _
    Public Sub HelpDialogShowsTextAndClosesWithOK()
        Using f As New HelpStrategies()
            ' Starting at -1 makes the final checks fail if the Shown handler never ran.
            Dim SelStart As Integer = -1, SelLength As Integer = -1
            AddHandler f.Shown, Sub()
                                    SelStart = f.TextBox1.SelectionStart
                                    SelLength = f.TextBox1.SelectionLength
                                    f.Button1.PerformClick()
                                    ' Should the click leave no result, close anyway: the test fails, not hangs.
                                    If f.DialogResult = DialogResult.None Then f.Close()
                                End Sub
            ' The click from Shown must return OK; the fallback Close would give another result
            ' and fail here.
            Assert.Equal(DialogResult.OK, f.ShowDialog())
            Assert.Equal("Help with Strategies used by Program", f.Label1.Text)
            Assert.True(f.TextBox1.ReadOnly)
            Dim Text As String = f.TextBox1.Text
            Assert.StartsWith("This computer program was written", Text)
            Assert.Contains("The program uses the following strategies: " & vbCrLf & "* 2 Rows, then 2 Columns " & vbCrLf, Text)
            Assert.Contains("* Missing Digit in Row, Col & Box together" & vbCrLf & vbCrLf & "* Lone Ranger", Text)
            ' Once every CRLF pair is removed, no bare LF may remain, so every line break in the
            ' text is CRLF.
            Assert.DoesNotContain(vbLf, Text.Replace(vbCrLf, ""))
            Assert.Equal(0, SelStart)
            Assert.Equal(0, SelLength)
        End Using
    End Sub

    <Fact()> _
    Public Sub PermuteStoresEveryOrderingAndLeavesItemsUnchanged()
        ' s(0) is a placeholder that permute skips; the items sit in s(1)..s(3).
        Dim s() As String = {"", "1", "2", "3"}
        Dim P(6) As String
        Dim TotalPerms As Integer = 0
        Module1.permute(3, s, P, TotalPerms)
        Assert.Equal(6, TotalPerms)
        Assert.Equal("123", P(1))
        ' Sorting makes the check hold whatever order permute emits; slot 0 is left out.
        Assert.Equal(New String() {"123", "132", "213", "231", "312", "321"}, P.Skip(1).OrderBy(Function(x) x).ToArray())
        Assert.Equal(New String() {"", "1", "2", "3"}, s)
    End Sub

    <Fact()> _
    Public Sub PermuteKeepsItemsAfterNInPlaceAndCountsOnFromTotalPerms()
        Dim s() As String = {"", "a", "b", "c", "d"}
        Dim P(4) As String
        ' Counting starts at 2, so the two orderings of a and b land in P(3) and P(4), and c and d
        ' stay in place.
        Dim TotalPerms As Integer = 2
        Module1.permute(2, s, P, TotalPerms)
        Assert.Equal(4, TotalPerms)
        Assert.Equal(New String() {Nothing, Nothing, Nothing, "abcd", "bacd"}, P)
    End Sub

    <Fact()> _
    Public Sub DisplayPermutationsWritesOneALineThenTheTotal()
        Dim P() As String = {"skipped", "ab", "ba", "not shown"}
        ' Console output is restored in Finally so later tests print normally.
        Dim Saved As TextWriter = Console.Out
        Dim Captured As New StringWriter()
        Console.SetOut(Captured)
        Try
            Module1.DisplayPermutations(P, 2)
        Finally
            Console.SetOut(Saved)
        End Try
        ' Each line ends with NewLine, including the total, which gives the trailing empty
        ' element.
        Assert.Equal(String.Join(Environment.NewLine, "ab", "ba", "Total Permutations Displayed = 2", ""), Captured.ToString())
    End Sub

End Class
