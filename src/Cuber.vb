' Searches every numbered candidate on a worker thread and tallies the ones that solve. The button
' starts Search, which passes each number to CheckASnake. CheckASnake has the shared solution Path
' set itself up from that number and walk from one of eight start cells. It then classes the
' result as palindromic, regular or unsolved. The count fields change only on the window's thread,
' through Invoke.
Imports System.Threading

Public Class Cuber

    ''' <summary>
    ''' A new Path is made at the start of each search and reused for every candidate and start
    ''' cell.
    ''' </summary>
    Dim solution As Path
    Dim regSolved As Integer
    Dim palSolved As Integer

    <STAThread()> _
    Shared Sub Main()
        Application.Run(New Cuber)
    End Sub

    Sub New()

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        ' One search at a time, as a second would share the solution and the counts; each starts from zero.
        btnSearch.Enabled = False
        regSolved = 0
        palSolved = 0
        pgbSpace.Value = pgbSpace.Minimum
        Dim SearchThread As Thread = New Thread(AddressOf Search)
        SearchThread.Start()
    End Sub

    Private Sub Search()
        solution = New Path()
        ' 33554432 candidates in all, which is 2 to the 25th.
        For i As Integer = 0 To 33554431
            Dim tried As Integer = i
            Dim sol As Integer = CheckASnake(i)
            ' The controls belong to the window's thread, so every update to them runs there, in
            ' one call per candidate.
            Me.Invoke(New MethodInvoker(Sub()
                txtTried.Text = tried
                ' The progress bar steps once per 1000 candidates.
                If tried Mod 1000 = 0 Then
                    pgbSpace.PerformStep()
                End If
                If sol = 1 Then
                    regSolved = regSolved + 1
                    txtRegSolvedCount.Text = regSolved
                    ' Regular solutions are halved for the unique count, while palindromes count
                    ' once each; for example, 6 regular and 2 palindromic give 3 + 2 = 5 unique.
                    txtUniqRegSolvedCount.Text = regSolved / 2
                    txtTotSolvedCount.Text = regSolved + palSolved
                    txtUniqTotSolvedCount.Text = (regSolved / 2) + palSolved
                ElseIf sol = 2 Then
                    palSolved = palSolved + 1
                    txtPalSolvedCount.Text = palSolved
                    txtUniqPalSolvedCount.Text = palSolved
                    txtTotSolvedCount.Text = regSolved + palSolved
                    txtUniqTotSolvedCount.Text = (regSolved / 2) + palSolved
                End If
                Me.Update()
            End Sub))
        Next
        ' The button comes back only after the whole range is done.
        Me.Invoke(New MethodInvoker(Sub() btnSearch.Enabled = True))
    End Sub

    Private Function CheckASnake(ByVal num As Integer) As Integer
        ' There are eight start cells, with each coordinate 1 or 2. InitPath reloads the path from
        ' num before each walk, and the first walk that succeeds decides the result.
        For x As Integer = 1 To 2
            For y As Integer = 1 To 2
                For z As Integer = 1 To 2
                    If solution.InitPath(num) AndAlso solution.WalkPath(x, y, z, Path.UPDIR, 1) Then
                        solution.OutputSnake()
                        If solution.IsPalindrome() Then
                            Return 2
                        Else
                            Return 1
                        End If
                    End If
                Next
            Next
        Next
        ' 0 means no start cell gave a solution.
        Return 0
    End Function

End Class
