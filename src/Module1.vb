''' <summary>
''' Builds every ordering of the array items at indices 1 through n, stores each as one concatenated
''' string in a result array, and prints the stored list to the console.
''' </summary>
Module Module1

    Public Sub permute(ByVal n As Integer, ByRef s As Array, ByRef P As Array, ByRef TotalPerms As Integer)
        Dim k, I As Integer
        Dim t As String
        Dim Perm As String
        If n > 1 Then
            permute(n - 1, s, P, TotalPerms)
            ' Swapping, recursing and then unswapping restores s, so each loop pass starts from
            ' the same order; for items 1 and 2 the results are 12 then 21.
            For k = n - 1 To 1 Step -1
                'swap
                t = s(n)
                s(n) = s(k)
                s(k) = t
                'recurse
                permute(n - 1, s, P, TotalPerms)
                'unswap
                t = s(n)
                s(n) = s(k)
                s(k) = t
            Next
        Else
            ' The string joins the whole array, not just n items. Index 0 is never used in s or P,
            ' so P must allow index TotalPerms plus n factorial.
            I = s.Length - 1 'ubound(s)
            Perm = ""
            For k = 1 To I
                Perm = Perm & s(k)
            Next k
            TotalPerms = TotalPerms + 1
            P(TotalPerms) = Perm
        End If
    End Sub

    Sub DisplayPermutations(ByRef Perm As Array, ByVal TotalPerms As Integer)
        Dim I As Integer
        For I = 1 To TotalPerms
            Console.WriteLine(Perm(I))
        Next
        Console.WriteLine("Total Permutations Displayed = " & TotalPerms)
    End Sub

End Module
