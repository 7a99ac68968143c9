''' <summary>
''' Models a 27-cube snake and tests by backtracking whether it folds into a 3x3x3 cube. InitPath
''' must run first: it clears the occupancy grid that WalkPath shares, and it decodes a path number
''' into the bend flags that WalkPath, IsPalindrome and OutputSnake all read. WalkPath then places
''' cubes one at a time, turning where a cube bends and going straight otherwise, and it undoes each
''' placement that leads nowhere.
''' </summary>
Public Class Path
    Dim id As Integer
    ''' <summary>
    ''' Occupancy of the cube cells; only indices 1 to 3 on each axis are used, and index 0 is never
    ''' set.
    ''' </summary>
    Dim used(3, 3, 3) As Boolean
    ''' <summary>
    ''' bend(n) is True when cube n is a corner; entries 1 and 27 are the snake's ends and are
    ''' always False.
    ''' </summary>
    Dim bend(27) As Boolean
    Public Const UPDIR As Integer = 0
    Public Const DOWNDIR As Integer = 1
    Public Const INDIR As Integer = 2
    Public Const OUTDIR As Integer = 3
    Public Const LEFTDIR As Integer = 4
    Public Const RIGHTDIR As Integer = 5


    'this function does the Following:
    'it resets the used array
    'it saves the path id
    'it saves the bend array
    'it determines if the path is impossible, If so It returns False
    Function InitPath(ByVal pathNum As Integer) As Boolean

        Dim i, j, k As Integer
        For i = 1 To 3
            For j = 1 To 3
                For k = 1 To 3
                    used(i, j, k) = False
                Next k
            Next j
        Next i
        id = pathNum

        bend(27) = False
        ' The low bit of the number goes to bend(26), and each shift moves one place toward the
        ' head, so 25 bits fill bend(2) to bend(26); e.g. pathNum 3 sets bend(26) and bend(25)
        ' True and all the rest False.
        For i = 26 To 2 Step -1
            If pathNum Mod 2 = 0 Then
                bend(i) = False
            Else
                bend(i) = True
            End If
            pathNum = pathNum >> 1
        Next

        bend(1) = False
        ' Two straight cubes in a row would put four cubes on one line, longer than a cube edge of
        ' 3, so such numbers are rejected before any walk; i = 25 also checks bend(26) against the
        ' always-False bend(27).
        For i = 2 To 25
            If bend(i) = False And bend(i + 1) = False Then Return False
        Next
        Return True
    End Function


    'this function appends to text file "cubablesnakes.txt"
    'an intuitive, viewable representation
    Sub OutputSnake()
        FileOpen(2, "C:\cubablesnakes.txt", OpenMode.Append)
        Dim s As Integer
        Print(2, "E")
        ' One letter for each joint cube 2 to 26 sits between the two E ends, giving 27 characters
        ' per line.
        For s = 2 To 26
            If bend(s) Then Print(2, "C") Else Print(2, "S")
        Next
        Print(2, "E")
        PrintLine(2)
        FileClose(2)
    End Sub

    'this function tells us if the snake is palindromic
    'ex: (1,2,3,4,3,2,1)
    Function IsPalindrome() As Boolean
        Dim i As Integer
        ' Pairs each flag with its mirror, from bend(2) with bend(26) down to bend(13) with
        ' bend(15); bend(14) is the centre and needs no partner.
        For i = 2 To 13
            If bend(i) <> bend(28 - i) Then Return False
        Next

        Return True
    End Function

    ''' <summary>
    ''' Places cube num at the given cell, having arrived moving in dir, and returns True once cube
    ''' 27 is placed; on success the used grid is left holding the full fold.
    ''' </summary>
    Function WalkPath(ByVal xLoc As Integer, ByVal yLoc As Integer, ByVal zLoc As Integer, ByVal dir As Integer, ByVal num As Integer) As Boolean

        ' The range check comes before indexing used, which would otherwise fail at index 4 or
        ' accept the unused index 0.
        If xLoc < 1 Or xLoc > 3 Or yLoc < 1 Or yLoc > 3 Or zLoc < 1 Or zLoc > 3 Then
            Return False
        End If

        If used(xLoc, yLoc, zLoc) Then Return False

        used(xLoc, yLoc, zLoc) = True

        If num = 27 Then
            Return True
        End If


        ' A corner must leave at right angles, so the four candidates are the two axes not along
        ' dir, each taken both ways.
        If bend(num) Then
            Select Case dir
                Case Path.UPDIR, Path.DOWNDIR
                    If WalkPath(xLoc, yLoc, zLoc + 1, Path.INDIR, num + 1) Then Return True
                    If WalkPath(xLoc - 1, yLoc, zLoc, Path.LEFTDIR, num + 1) Then Return True
                    If WalkPath(xLoc, yLoc, zLoc - 1, Path.OUTDIR, num + 1) Then Return True
                    If WalkPath(xLoc + 1, yLoc, zLoc, Path.RIGHTDIR, num + 1) Then Return True
                Case Path.INDIR, Path.OUTDIR
                    If WalkPath(xLoc, yLoc + 1, zLoc, Path.UPDIR, num + 1) Then Return True
                    If WalkPath(xLoc - 1, yLoc, zLoc, Path.LEFTDIR, num + 1) Then Return True
                    If WalkPath(xLoc, yLoc - 1, zLoc, Path.DOWNDIR, num + 1) Then Return True
                    If WalkPath(xLoc + 1, yLoc, zLoc, Path.RIGHTDIR, num + 1) Then Return True
                Case Path.LEFTDIR, Path.RIGHTDIR
                    If WalkPath(xLoc, yLoc + 1, zLoc, Path.UPDIR, num + 1) Then Return True
                    If WalkPath(xLoc, yLoc, zLoc + 1, Path.INDIR, num + 1) Then Return True
                    If WalkPath(xLoc, yLoc - 1, zLoc, Path.DOWNDIR, num + 1) Then Return True
                    If WalkPath(xLoc, yLoc, zLoc - 1, Path.OUTDIR, num + 1) Then Return True
            End Select
        Else
            ' A straight cube keeps the same direction, so there is only one candidate.
            Select Case dir
                Case Path.UPDIR
                    If WalkPath(xLoc, yLoc + 1, zLoc, dir, num + 1) Then Return True
                Case Path.DOWNDIR
                    If WalkPath(xLoc, yLoc - 1, zLoc, dir, num + 1) Then Return True
                Case Path.INDIR
                    If WalkPath(xLoc, yLoc, zLoc + 1, dir, num + 1) Then Return True
                Case Path.OUTDIR
                    If WalkPath(xLoc, yLoc, zLoc - 1, dir, num + 1) Then Return True
                Case Path.RIGHTDIR
                    If WalkPath(xLoc + 1, yLoc, zLoc, dir, num + 1) Then Return True
                Case Path.LEFTDIR
                    If WalkPath(xLoc - 1, yLoc, zLoc, dir, num + 1) Then Return True
            End Select
        End If


        ' Backtrack by freeing the cell so that other branches can use it.
        used(xLoc, yLoc, zLoc) = False
        Return False
    End Function

End Class
