Public Class Form1
    ''' <summary>
    ''' Accepted goal layouts, 9 digits read row by row, 0 the blank.
    ''' </summary>
    Dim ans() As String = {"123804765", "812703654", "781602543", "678501432", "567408321", "456307218", "345206187", "234105876",
                             "187206345", "876105234", "765804123", "654703812", "543602781", "432501678", "321408567", "218307456"}
    Dim map(3, 3) As Integer '地圖陣列
    Dim road As Queue = New Queue() '將新的資料推入佇列尾端
    Dim ansStep As Queue = New Queue() '路徑
    Dim temp(,) As Integer
    Dim path() As String '存放解答步驟

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        End
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click '隨機產生
        Dim a(9) As Integer
        For count As Integer = 1 To UBound(a)
            ' The centre box is left empty, which Val reads as 0, the blank.
            If count = 5 Then
                TextBox5.Text = ""
                Continue For
            End If
            Do
                ' Rnd()*8 rounds to 0..8. a(0) stays 0, so a drawn 0 is found at index 0 and drawn
                ' again. Only values not already earlier in a pass, giving 1..8 once each.
                a(count) = Rnd() * 8
            Loop Until Array.IndexOf(a, a(count)) = count
            Me.Controls("TextBox" & count).Text = a(count)
        Next
    End Sub
    Sub reset()
        road = New Queue()
        ansStep = New Queue()
        visited.Clear()   '清除所有資料
        ' Starting at -1 makes the first timer tick show path(0), the start layout.
        count = -1
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click  '極速運行
        reset()
        Dim str As String = ""
        For y As Integer = 1 To 3
            For x As Integer = 1 To 3
                ' Boxes 1..9 are read row by row; for example, x=2,y=3 reads TextBox8.
                map(x, y) = Val(Me.Controls("TextBox" & (y - 1) * 3 + x).Text)  '將x、y組成8-Puzzle
                str = str & map(x, y)
            Next
        Next
        road.Enqueue(str)
        ansStep.Enqueue(str)
        go()
        If path Is Nothing Then Exit Sub
        TextBox20.Text = path.Count - 1
        Dim i As Integer = 9


        For y As Integer = 1 To 3
            For x As Integer = 1 To 3
                i = i + 1
                ' i-9 picks character 1..9 of the final layout for TextBox10..18.
                Me.Controls("TextBox" & i).Text = Mid(path(UBound(path)), i - 9, 1)
            Next
        Next
    End Sub
    Sub go() '搜尋佇列
        Do
            Dim nowcheck As String
            Dim tempStep As String

            ' road and ansStep are parallel, so each layout pairs with the path dequeued beside it
            ' and both must always be enqueued together. Layouts already visited are skipped. If
            ' road empties with no goal found, as from a board with no blank, any playback stops,
            ' Steps says so and path is left Nothing.
            Do
                If road.Count = 0 Then
                    Timer1.Enabled = False
                    TextBox20.Text = "無解"
                    path = Nothing
                    Exit Sub
                End If
                nowcheck = road.Dequeue()
                tempStep = ansStep.Dequeue()
                If Not visited.Contains(nowcheck) Then
                    visited.Add(nowcheck)
                    Exit Do
                End If
            Loop
            If Array.IndexOf(ans, nowcheck) <> -1 Then
                ' The path reads "start s1 ... goal", so path(0) is the start and UBound(path) is
                ' the move count.
                path = Split(tempStep, " ")
                Exit Do
            End If

            inputMap(nowcheck)
            ' act changes temp in place, so each neighbour move starts from a fresh copy of map.
            ' map must stay on the current layout, because act calls findBlank() on map.
            temp = map.Clone()
            ' findBlank() gives the blank's row-major position 1..9. Each case lists the column,row
            ' of every tile next to it; for example, a blank at 1 moves the tiles at (2,1) and
            ' (1,2). A board with no 0 gives 0, matches no case and adds no moves.
            Select Case findBlank()
                Case 1
                    act(2, 1, tempStep)
                    temp = map.Clone()
                    act(1, 2, tempStep)
                Case 2
                    act(1, 1, tempStep)
                    temp = map.Clone()
                    act(3, 1, tempStep)
                    temp = map.Clone()
                    act(2, 2, tempStep)
                Case 3
                    act(2, 1, tempStep)
                    temp = map.Clone()
                    act(3, 2, tempStep)
                Case 4
                    act(1, 1, tempStep)
                    temp = map.Clone()
                    act(2, 2, tempStep)
                    temp = map.Clone()
                    act(1, 3, tempStep)
                Case 5
                    act(2, 1, tempStep)
                    temp = map.Clone()
                    act(1, 2, tempStep)
                    temp = map.Clone()
                    act(3, 2, tempStep)
                    temp = map.Clone()
                    act(2, 3, tempStep)
                Case 6
                    act(3, 1, tempStep)
                    temp = map.Clone()
                    act(2, 2, tempStep)
                    temp = map.Clone()
                    act(3, 3, tempStep)
                Case 7
                    act(1, 2, tempStep)
                    temp = map.Clone()
                    act(2, 3, tempStep)
                Case 8
                    act(2, 2, tempStep)
                    temp = map.Clone()
                    act(1, 3, tempStep)
                    temp = map.Clone()
                    act(3, 3, tempStep)
                Case 9
                    act(3, 2, tempStep)
                    temp = map.Clone()
                    act(2, 3, tempStep)
            End Select
        Loop
    End Sub
    Sub act(ByVal x As Integer, ByVal y As Integer, ByVal tempSt As String) '交換
        Dim i As Integer = 0
        Dim tempStr As String
        For r As Integer = 1 To 3
            For c As Integer = 1 To 3
                i = i + 1
                If i = findBlank() Then
                    ' Slides tile (x,y) into the blank at (c,r) and leaves the blank at (x,y).
                    temp(c, r) = temp(x, y)
                    temp(x, y) = 0
                    tempStr = writeSt(temp)
                    road.Enqueue(tempStr)
                    ansStep.Enqueue(tempSt & " " & tempStr)
                End If
            Next
        Next
    End Sub
    Function writeSt(ByVal tempMap(,) As Integer) As String '製作字串
        Dim st As String = ""
        For r As Integer = 1 To 3
            For c As Integer = 1 To 3
                st = st & tempMap(c, r)
            Next
        Next
        Return st
    End Function
    Function findBlank() As Integer
        Dim i As Integer = 0
        For r As Integer = 1 To 3
            For c As Integer = 1 To 3
                i = i + 1
                If map(c, r) = 0 Then
                    Return i
                End If
            Next
        Next
        Return 0
    End Function
    Sub inputMap(ByVal st As String)
        Dim i As Integer = 0
        For r As Integer = 1 To 3
            For c As Integer = 1 To 3
                i += 1
                map(c, r) = Val(Mid(st, i, 1))
            Next
        Next
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click '低速執行
        reset()
        Dim str As String = ""
        For r As Integer = 1 To 3
            For c As Integer = 1 To 3
                map(c, r) = Val(Me.Controls("TextBox" & (r - 1) * 3 + c).Text)
                str = str & map(c, r)
            Next
        Next
        road.Enqueue(str)
        ansStep.Enqueue(str)
        go()
        If path Is Nothing Then Exit Sub
        Timer1.Enabled = True
    End Sub

    Dim visited As HashSet(Of String) = New HashSet(Of String)()
    Dim count As Integer
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Stops after the goal is shown; otherwise one more move each tick.
        If count = UBound(path) Then
            Timer1.Enabled = False
        Else
            count += 1
            TextBox20.Text = count
            Dim i As Integer = 9
            For y As Integer = 1 To 3
                For x As Integer = 1 To 3
                    i = i + 1
                    Me.Controls("TextBox" & i).Text = Mid(path(count), i - 9, 1)
                Next
            Next
        End If
    End Sub
End Class
