''' <summary>
''' Drives Form1 through its real buttons and text boxes to check how a hex listing is loaded,
''' paged, edited and saved. Listing writes the input file, ChooseFile plants a path in the form's
''' private file dialog, and Click presses a button while a timer answers any dialog it opens; Load
''' chains all three before each test reads the boxes. Expected values are worked by hand: addresses
''' step by 10 hex per line and keep four digits, and every sum keeps only its low byte.
''' </summary>
Public Class Form1Tests

    ' Writes a listing as the program saves one, each line ending in CR LF, and returns its path.
    Private Shared Function Listing(ParamArray lines() As String) As String
        Dim path As String = System.IO.Path.GetTempFileName()
        System.IO.File.WriteAllText(path, String.Join(vbCrLf, lines) & vbCrLf)
        Return path
    End Function

    Private Shared Sub ChooseFile(form As Form1, dialog As String, path As String)
        ' The dialog is a private instance field, so it is reached by reflection; the name must
        ' match the field exactly, or field is Nothing and the next line throws.
        Dim field = GetType(Form1).GetField(dialog, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        CType(field.GetValue(form), FileDialog).FileName = path
    End Sub

    ' Clicks a button as a user does. A timer answers each dialog or box that it opens with that
    ' form's accept button, or its cancel button when asked, and the captions of the forms answered
    ' are returned.
    Private Shared Function Click(form As Form1, button As Button, Optional cancel As Boolean = False) As List(Of String)
        Dim answered As New List(Of String)
        ' PerformClick on a button that opens a modal dialog returns only when the dialog closes,
        ' but the dialog's message loop keeps this timer ticking, so the tick can answer it; Using
        ' stops the timer once the click returns.
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick,
                Sub()
                    ' Counting down keeps the lower indexes valid when a click closes a form and
                    ' OpenForms shrinks.
                    For n = Application.OpenForms.Count - 1 To 0 Step -1
                        Dim other As Form = Application.OpenForms(n)
                        If other IsNot form AndAlso other.AcceptButton IsNot Nothing Then
                            answered.Add(other.Text)
                            Call If(cancel, other.CancelButton, other.AcceptButton).PerformClick()
                        End If
                    Next
                End Sub
            timer.Start()
            button.PerformClick()
        End Using
        Return answered
    End Function

    Private Shared Function Load(address As String, path As String) As Form1
        Dim form As New Form1
        form.Show()
        form.TextBox2.Text = address
        ChooseFile(form, "ofd", path)
        Click(form, form.Button3)
        Return form
    End Function

    <Fact>
    Public Sub LoadShowsAddressesLineSumsColumnSumsAndPageTotal()
        Using form = Load("1FFF0", Listing("FFFF", "0102", "10"))
            ' 1FFF0 shows as FFF0, the next line wraps past FFFF to 0000, and the sixteenth is
            ' FFF0 + 15 × 10 = 100E0, shown as 00E0.
            Assert.Equal({"FFF0", "0000", "0010", "00E0"},
                         {form.TextBox11.Text, form.TextBox12.Text, form.TextBox13.Text, form.TextBox26.Text})
            Assert.Equal({"FFFF", "0102", "10", ""},
                         {form.TextBox31.Text, form.TextBox32.Text, form.TextBox33.Text, form.TextBox34.Text})
            Assert.Equal({"FE", "03", "10", "00"},
                         {form.TextBox51.Text, form.TextBox52.Text, form.TextBox53.Text, form.TextBox54.Text})
            ' Column one is FF + 01 + 10 = 110, kept as 10, and column two FF + 02 = 101, kept as
            ' 01; the other fourteen columns stay 00.
            Assert.Equal("1001" & New String("0"c, 28), form.TextBox49.Text)
            ' FE + 03 + 10 = 111, kept as 11.
            Assert.Equal("11", form.TextBox69.Text)
        End Using
    End Sub

    <Fact>
    Public Sub StartAddressThatIsEmptyZeroOrNotHexOrCancelLoadsNothingAndKeepsTheListing()
        Using form = Load("8000", Listing("FFFF", "0102"))
            ChooseFile(form, "ofd", Listing("0102"))
            form.TextBox2.Text = "XYZ"
            ' A non-hex address raises a box captioned error, while an empty or zero one opens
            ' nothing at all.
            Assert.Equal({"error"}, Click(form, form.Button3))
            For Each address In {"", "0"}
                form.TextBox2.Text = address
                Assert.Empty(Click(form, form.Button3))
            Next
            Assert.Equal({"8000", "FFFF"}, {form.TextBox11.Text, form.TextBox31.Text})
            form.TextBox2.Text = "8000"
            form.TextBox31.Text = "FFFE"
            ' Cancelling the Open dialog must keep the typed line FFFE, whose sum FF + FE = 1FD
            ' shows as FD.
            Assert.Equal({"Open"}, Click(form, form.Button3, cancel:=True))
            Assert.Equal({"FFFE", "0102", "FD"}, {form.TextBox31.Text, form.TextBox32.Text, form.TextBox51.Text})
        End Using
    End Sub

    <Fact>
    Public Sub NextAndPreviousPageStopAtTheLoadedLines()
        ' 32 lines fill two pages exactly, so Next Page stops on the second.
        Using form = Load("100", Listing(Enumerable.Range(1, 32).Select(Function(n) n.ToString("X2")).ToArray()))
            form.Button71.PerformClick()
            form.Button71.PerformClick()
            Assert.Equal({"0200", "11", "02F0", "20", "88"},
                         {form.TextBox11.Text, form.TextBox31.Text, form.TextBox26.Text, form.TextBox46.Text, form.TextBox69.Text})
            form.Button70.PerformClick()
            form.Button70.PerformClick()
            Assert.Equal({"0100", "01", "88"}, {form.TextBox11.Text, form.TextBox31.Text, form.TextBox69.Text})
        End Using
        ' 3000 lines, the most a listing holds, end on a page from line 2993 to 3008.
        Using form = Load("100", Listing(Enumerable.Repeat("01", 3000).ToArray()))
            ' 187 clicks reach the last page, which starts at 100 + 187 × 100 = BC00; the extra
            ' click must not move past it.
            For n = 1 To 188
                form.Button71.PerformClick()
            Next
            Assert.Equal({"BC00", "01", ""}, {form.TextBox11.Text, form.TextBox38.Text, form.TextBox39.Text})
        End Using
    End Sub

    <Fact>
    Public Sub TypingIntoALineWorksItsSumsOutAgain()
        Using form = Load("8000", Listing("0102", "0304"))
            form.TextBox32.Text = "03FF"
            Assert.Equal({"03", "02"}, {form.TextBox51.Text, form.TextBox52.Text})
            ' Columns are 01 + 03 = 04 and 02 + FF = 101, kept as 01.
            Assert.Equal("0401" & New String("0"c, 28), form.TextBox49.Text)
            Assert.Equal("05", form.TextBox69.Text)
            form.TextBox32.Text = "G1FF"
            ' The pair G1 is not hex and is expected to add nothing, leaving FF for the line and
            ' 03 + FF = 102, kept as 02, for the page.
            Assert.Equal({"FF", "02"}, {form.TextBox52.Text, form.TextBox69.Text})
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesTheLoadedLinesWithTheMendsInCrLf()
        Dim lines = Enumerable.Range(1, 17).Select(Function(n) n.ToString("X2")).ToArray()
        Using form = Load("8000", Listing(lines))
            form.Button71.PerformClick()
            form.TextBox31.Text = "AA"
            Dim saved = System.IO.Path.Combine(System.IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
            ChooseFile(form, "sfd", saved)
            Click(form, form.Button80)
            lines(16) = "AA"
            ' The line typed on page two lands at index 16 of the saved file, and every line still
            ' ends in CR LF.
            Assert.Equal(String.Join(vbCrLf, lines) & vbCrLf, System.IO.File.ReadAllText(saved))
        End Using
    End Sub
End Class
