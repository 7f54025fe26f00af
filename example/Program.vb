''' <summary>
''' The caller that starts each job of the library: permutes the items given on the command line,
''' displays the orderings, then opens the help dialog and prints how it was closed.
''' </summary>
Module Program

    <STAThread()> _
    Sub Main(ByVal args() As String)
        Dim n As Integer = args.Length
        ' s(0) is skipped by permute, so the items go in s(1)..s(n).
        Dim s(n) As String
        Array.Copy(args, 0, s, 1, n)
        ' P is filled from P(1), so it needs n! + 1 slots.
        Dim Count As Integer = 1
        For k As Integer = 2 To n
            Count = Count * k
        Next
        Dim P(Count) As String
        Dim TotalPerms As Integer = 0
        Module1.permute(n, s, P, TotalPerms)
        Module1.DisplayPermutations(P, TotalPerms)

        Dim f As New HelpStrategies()
        Console.WriteLine(f.ShowDialog().ToString())
    End Sub

End Module
