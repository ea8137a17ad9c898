' Each test makes the real Form1, shows it, sets the Initial State boxes (_ for an empty box) and
' presses a button as a user would.
Public Class Form1Tests
    Private Shared Sub SetBoard(form As Form1, board As String)
        For i As Integer = 1 To 9
            form.Controls("TextBox" & i).Text = Mid(board, i, 1).Replace("_", "")
        Next
    End Sub

    ''' <summary>
    ''' Reads nine boxes starting at TextBox first and writes an empty box as "_", the same format
    ''' SetBoard takes; first = 1 gives the Initial State boxes and first = 10 gives the result
    ''' boxes TextBox10 to TextBox18.
    ''' </summary>
    Private Shared Function Board(form As Form1, first As Integer) As String
        Dim st As String = ""
        For i As Integer = first To first + 8
            Dim text As String = form.Controls("TextBox" & i).Text
            st &= If(text = "", "_", text)
        Next
        Return st
    End Function

    Private Shared Sub Press(form As Form1, n As Integer)
        CType(form.Controls("Button" & n), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub StartRunsForm1WithTheInitialBoard()
        ' The program's entry point must be declared in Form1, so starting the program opens this
        ' form.
        Assert.Equal(GetType(Form1), GetType(Form1).Assembly.EntryPoint.DeclaringType)
        Using form As New Form1()
            form.Show()
            Assert.Equal("1236_7854", Board(form, 1))
            Assert.Equal("_________", Board(form, 10))
            Assert.Equal("", form.Controls("TextBox20").Text)
        End Using
    End Sub

    <Fact>
    Public Sub RandomSetPlacesOneToEightAroundAnEmptyCentre()
        Using form As New Form1()
            form.Show()
            Press(form, 1)
            Dim initial As String = Board(form, 1)
            ' Index 4 is the fifth box, the middle of a 3×3 grid filled row by row.
            Assert.Equal("_", initial.Substring(4, 1))
            ' Sorting the nine characters proves 1 to 8 each appear once with one blank; "_" sorts
            ' after the digits.
            Assert.Equal("12345678_", New String(initial.OrderBy(Function(c) c).ToArray()))
        End Using
    End Sub

    <Fact>
    Public Sub HighSpeedShowsTheNearestGoalAndMoveCount()
        Using form As New Form1()
            form.Show()
            SetBoard(form, "1236_7854")
            Press(form, 2)
            Assert.Equal("123804765", Board(form, 10))
            Assert.Equal("8", form.Controls("TextBox20").Text)
            ' A Random Set board 18 moves away must not freeze the window.
            SetBoard(form, "1234_5678")
            Dim watch As Stopwatch = Stopwatch.StartNew()
            Press(form, 2)
            ' The 0 to 8000 ms bound only guards against the search hanging the window.
            Assert.InRange(watch.ElapsedMilliseconds, 0, 8000)
            Assert.Equal("18", form.Controls("TextBox20").Text)
        End Using
    End Sub

    <Fact>
    Public Sub LowSpeedPlaysEachMoveAndStopsAtTheGoal()
        Using form As New Form1()
            form.Show()
            SetBoard(form, "12_843765")
            Press(form, 3)
            Dim shown As New List(Of String)
            Dim deadline As Date = Now.AddSeconds(4)
            Do While Now < deadline
                ' DoEvents pumps messages so the form can update during the wait; a frame is
                ' recorded only when the count or the result board changes, so each distinct frame
                ' appears once.
                Application.DoEvents()
                Dim current As String = form.Controls("TextBox20").Text & ":" & Board(form, 10)
                If shown.Count = 0 OrElse shown.Last() <> current Then shown.Add(current)
            Loop
            ' Blank before playback, then one frame per move from 0 to 2, and nothing after the
            ' goal.
            Assert.Equal({":_________", "0:120843765", "1:123840765", "2:123804765"}, shown)
        End Using
    End Sub

    <Fact>
    Public Sub BoardWithoutBlankShowsNoSolutionAndStopsPlayback()
        Using form As New Form1()
            form.Show()
            SetBoard(form, "12_843765")
            Press(form, 3)
            ' This board has no "_", and the earlier playback may still be running; after 1.5 s
            ' the text must remain 無解.
            SetBoard(form, "123697854")
            Press(form, 2)
            Press(form, 3)
            Dim deadline As Date = Now.AddSeconds(1.5)
            Do While Now < deadline
                Application.DoEvents()
            Loop
            Assert.Equal("無解", form.Controls("TextBox20").Text)
        End Using
    End Sub
End Class
