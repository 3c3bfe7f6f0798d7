' Each test shows the form as the program builds it and reads what a user would see.
Public Class FormTests

    ''' <summary>
    ''' Show raises the form's Load event and DoEvents lets the queued messages run, so every test
    ''' reads the form after loading and layout have happened.
    ''' </summary>
    Private Shared Function ShownForm() As Global.TablesMultiplication.TablesMultiplication
        Dim form As New Global.TablesMultiplication.TablesMultiplication()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Private Shared Function Tabs(form As Form) As TabControl
        ' Searching with True looks inside nested containers; indexing the first match throws if
        ' no control has that name.
        Return CType(form.Controls.Find("TabControl1", True)(0), TabControl)
    End Function

    ''' <summary>
    ''' Returns the first control on any tab page whose text equals the given sum, or Nothing if
    ''' none does; the cast throws if that control is not a RichTextBox.
    ''' </summary>
    Private Shared Function Sum(form As Form, text As String) As RichTextBox
        For Each page As TabPage In Tabs(form).TabPages
            For Each c As Control In page.Controls
                If c.Text = text Then Return CType(c, RichTextBox)
            Next
        Next
        Return Nothing
    End Function

    Private Shared Function ColourAt(box As RichTextBox, position As Integer) As Color
        ' Selecting one character makes SelectionColor report that character's colour, and it
        ' leaves the box's selection moved.
        box.Select(position, 1)
        Return box.SelectionColor
    End Function

    ' Mono reads the colour of a line's last character from the one before it, so that one is left out.
    Private Shared Function Colours(box As RichTextBox) As Color()
        ' "3 x 4 = 12" has 10 characters, so 9 colours come back; an empty box would give Range a
        ' negative count and throw.
        Return Enumerable.Range(0, box.TextLength - 1).Select(Function(i) ColourAt(box, i)).ToArray()
    End Function

    <Fact>
    Public Sub WindowOpensWithTitleAndIcon()
        Using form = ShownForm(), plain As New Form()
            Assert.Equal("Multiplication", form.Text)
            Assert.True(form.TopMost)
            ' A new plain Form carries the default icon, so a different icon object shows the
            ' program sets its own.
            Assert.NotSame(plain.Icon, form.Icon)
            Assert.Equal(New Size(32, 32), form.Icon.Size)
        End Using
    End Sub

    <Fact>
    Public Sub ProgramStartsAndKeepsItsWindowOpen()
        ' xunit runs a shadow copy of the assemblies; CodeBase names the build folder, where the exe's config lies.
        Dim exe = New Uri(GetType(Global.TablesMultiplication.TablesMultiplication).Assembly.CodeBase).LocalPath
        ' The path is quoted so a folder with spaces stays one argument, and UseShellExecute False
        ' starts mono directly.
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            ' Exiting within three seconds counts as failure; a still-running process is killed so
            ' it does not outlive the test.
            Dim exited = program.WaitForExit(3000)
            If Not exited Then program.Kill()
            Assert.False(exited)
        End Using
    End Sub

    <Fact>
    Public Sub LoadPlacesFormAtLeftEdgeAboveWorkingAreaHeight()
        Using form = ShownForm()
            Assert.Equal(2, form.Left)
            Assert.Equal(Screen.PrimaryScreen.WorkingArea.Height, form.Top + form.Height)
        End Using
    End Sub

    <Fact>
    Public Sub TenTabsHoldTheirElevenSums()
        Using form = ShownForm()
            Dim pages = Tabs(form).TabPages
            Assert.Equal(10, pages.Count)
            For n = 1 To 10
                Assert.Equal("x " & n, pages(n - 1).Text)
                Dim expected As New List(Of String)
                For k = 0 To 10
                    expected.Add(k & " x " & n & " = " & k * n)
                Next
                Dim shown = pages(n - 1).Controls.Cast(Of Control)().Select(Function(c) c.Text).ToList()
                ' Sorting both lists compares them regardless of control order, and any extra
                ' control on a page fails the match.
                expected.Sort()
                shown.Sort()
                Assert.Equal(expected, shown)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub PaintingTabHeadersColoursDigitsByPlaceValue()
        Using form = ShownForm()
            ' Refresh forces a repaint and DoEvents runs it, so the colours set while painting
            ' exist before they are read.
            Tabs(form).Refresh()
            Application.DoEvents()
            ' In "10 x 10 = 100" tens digits are red, units blue, hundreds green, spaces blue and
            ' signs black.
            Dim hundred = Sum(form, "10 x 10 = 100")
            Assert.Equal({Color.Red, Color.Blue, Color.Blue, Color.Black, Color.Blue, Color.Red, Color.Blue, Color.Blue,
                          Color.Black, Color.Blue, Color.Green, Color.Red}, Colours(hundred))
            Dim twelve = Sum(form, "3 x 4 = 12")
            Assert.Equal({Color.Blue, Color.Blue, Color.Black, Color.Blue, Color.Blue, Color.Blue, Color.Black, Color.Blue,
                          Color.Red}, Colours(twelve))
            ' A three-digit word before the last one moves the colouring on by four characters.
            twelve.Text = "100 x 2 = 200"
            Tabs(form).Refresh()
            Application.DoEvents()
            ' These positions are the 1 and 0 of both hundreds, the x and the equals sign.
            Assert.Equal({Color.Green, Color.Red, Color.Black, Color.Black, Color.Green, Color.Red},
                         {0, 1, 4, 8, 10, 11}.Select(Function(i) ColourAt(twelve, i)).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub EditedSumWithoutSignsIsStillColouredWithoutError()
        Dim failure As Exception = Nothing
        ' Exceptions thrown on the UI thread while painting go to ThreadException, so recording
        ' them lets the test fail on them.
        Dim record As Threading.ThreadExceptionEventHandler = Sub(s, e) failure = e.Exception
        AddHandler Application.ThreadException, record
        Try
            Using form = ShownForm()
                Dim noTimes = Sum(form, "3 x 4 = 12")
                Dim noEquals = Sum(form, "5 x 4 = 20")
                noTimes.Text = "12 + 3 = 15"
                noEquals.Text = "12 x 4 : 48"
                Tabs(form).Refresh()
                Application.DoEvents()
                Assert.Null(failure)
                ' Index 9 of "12 + 3 = 15" is the tens digit of the answer.
                Assert.Equal({Color.Red, Color.Red}, {ColourAt(noTimes, 0), ColourAt(noTimes, 9)})
                Assert.Equal({Color.Red, Color.Black, Color.Red}, {ColourAt(noEquals, 0), ColourAt(noEquals, 3), ColourAt(noEquals, 10)})
            End Using
        Finally
            ' The handler is shared application-wide, so it is removed even when an assertion
            ' fails.
            RemoveHandler Application.ThreadException, record
        End Try
    End Sub
End Class
