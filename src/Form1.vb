''' <summary>
''' Shows a text file of hex-digit lines as pages of 16 rows, checks them with byte sums, and lets
''' rows be edited and saved back out. Each row gets a four-digit hex address counted from a start
''' address typed in TextBox2. Button3 reads the file into Hexline. PageDisp then copies the 16
''' lines of the page starting at Dispcount into TextBox31–46, writes addresses into TextBox11–26,
''' and puts row, column and page sums into TextBox51–66, TextBox49 and TextBox69. Editing a row box
''' writes it back into Hexline and redraws, Button70 and Button71 step a page back or forward, and
''' Button80 writes the loaded lines to a text file. The counters, sums and listing are form fields
''' shared by all these handlers, so a PageDisp run nested inside another changes what the outer one
''' is computing.
''' </summary>
Public Class Form1

    Dim ofd As New OpenFileDialog()
    Dim sfd As New SaveFileDialog
    ''' <summary>
    ''' Loop counters kept as fields: k is used by the load loop, PageDisp and Button80, i by the
    ''' pair loop in PageDisp, and j by the column loop, so a handler running inside another reuses
    ''' the same variables.
    ''' </summary>
    Dim i As Integer
    Dim j As Integer
    Dim k As Integer
    ''' <summary>
    ''' suji is the value of one hex pair, and Moji holds the two characters it was read from.
    ''' </summary>
    Dim suji As Integer
    Dim Moji As String
    ''' <summary>
    ''' Hsum is one row's sum. Vsum(1 to 16) holds one sum per byte column across the page, with
    ''' element 0 unused. HVsum adds the 16 column sums, which equals the sum of every pair on the
    ''' page.
    ''' </summary>
    Dim Hsum As Integer
    Dim Vsum(16) As Integer
    Dim HVsum As Integer
    ''' <summary>
    ''' Lines are 1-based, and element 0 is unused. A listing holds up to 3000 lines. PageDisp reads
    ''' up to Dispcount + 15, so 15 more elements hold the rows past the end of the last page.
    ''' </summary>
    Dim Hexline(3015) As String
    Dim Staddr As Integer
    ''' <summary>
    ''' Linecount is one past the last loaded line, so a 40-line file leaves it at 41; before any
    ''' load it is 0.
    ''' </summary>
    Dim Linecount As Integer
    ''' <summary>
    ''' Dispcount is the index in Hexline of the page's top row: 1, 17, 33 and so on.
    ''' </summary>
    Dim Dispcount As Integer

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' The start address must parse as hex and be non-zero before the open dialog is shown, so an
    ''' empty box, a bad value or 0 loads nothing.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        If TextBox2.Text <> "" Then
            Try
                ' Base-16 parsing turns text such as "8000" or "1F00" into 32768 or 7936.
                Staddr = Convert.ToInt32(TextBox2.Text, 16)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "error",
                                MessageBoxButtons.OK, MessageBoxIcon.Stop)
                ' The listing and the address of an earlier load stay.
                Exit Sub
            End Try

            If Staddr <> 0 Then
                Try
                    ''ファイルを開くダイアログを表示する
                    If ofd.ShowDialog() = DialogResult.OK Then
                        ''OKボタンがクリックされたとき、選択されたファイル名を表示する
                        Console.WriteLine(ofd.FileName)
                    Else
                        ' Cancel keeps the listing that is loaded.
                        Exit Sub
                    End If

                    '読み込む
                    Using fs As New System.IO.StreamReader(
                ofd.FileName,
                System.Text.Encoding.Default)

                        ' Every slot up to 3015 is cleared first, so lines of a longer earlier
                        ' file do not show below the end of a shorter one.
                        k = 1
                        Do
                            Hexline(k) = ""
                            k = k + 1
                        Loop While (k <= 3015)

                        ''ファイルの内容をすべて読み込む
                        Linecount = 1
                        ' Peek returns -1 at end of file, so an empty file leaves Linecount at 1
                        ' and shows a page of blank rows.
                        While fs.Peek() >= 0
                            ' More than 3000 lines is an error, which the Catch below reports.
                            If Linecount > 3000 Then Throw New IndexOutOfRangeException()
                            Hexline(Linecount) = fs.ReadLine()
                            Linecount = Linecount + 1
                        End While

                    End Using

                    ' The first call fills the row boxes, and each change raises that box's
                    ' TextChanged handler, which runs PageDisp nested inside this one. Those
                    ' nested runs reset and refill the shared Vsum while the outer run is partway
                    ' through, so some rows would be counted twice in the column and page sums.
                    ' The second call finds the boxes already holding the same text, raises no
                    ' events, and leaves the sums right.
                    Dispcount = 1
                    PageDisp(Dispcount)
                    PageDisp(Dispcount)

                Catch ex As Exception
                    MessageBox.Show(ex.Message, "error",
                                    MessageBoxButtons.OK, MessageBoxIcon.Stop)
                End Try
            End If
        End If

    End Sub


    ''' <summary>
    ''' Draws the 16-row page whose top row is Hexline(Topcount): addresses, row text, and a sum for
    ''' each row, each byte column and the whole page, treating each row as up to 16 hex pairs.
    ''' </summary>
    Private Sub PageDisp(Topcount As Integer)
        Dim rec As Integer
        Dim linelen As Integer

        Dim Addr As Integer
        Dim TextAddr As Integer


        ' Each row stands for 16 bytes: with Staddr &H8000 and Topcount 17, Addr is 16*16 + &H8000
        ' = &H8100, and the fourth row of the page gets &H8130.
        Addr = (Topcount - 1) * 16 + Staddr

        ' Column sums start from zero on every call, as they cover this page only.
        k = 1
        Do
            Vsum(k) = 0
            k = k + 1
        Loop While (k <= 16)

        HVsum = 0

        For rec = 0 To 15
            Select Case rec
                Case 0
                    TextAddr = Addr + (rec * 16)
                    ' Right(...,4) keeps the low four hex digits, so &H10010 shows as 0010.
                    TextBox11.Text = Strings.Right(TextAddr.ToString("X4"), 4)
                    ' Setting a row box to different text fires its TextChanged handler at once,
                    ' before this loop goes on.
                    TextBox31.Text = Hexline(Topcount + rec)
                Case 1
                    TextAddr = Addr + (rec * 16)
                    TextBox12.Text = Strings.Right(TextAddr.ToString("X4"), 4)
                    TextBox32.Text = Hexline(Topcount + rec)
                Case 2
                    TextAddr = Addr + (rec * 16)
                    TextBox13.Text = Strings.Right(TextAddr.ToString("X4"), 4)
                    TextBox33.Text = Hexline(Topcount + rec)
                Case 3
                    TextAddr = Addr + (rec * 16)
                    TextBox14.Text = Strings.Right(TextAddr.ToString("X4"), 4)
                    TextBox34.Text = Hexline(Topcount + rec)
                Case 4
                    TextAddr = Addr + (rec * 16)
                    TextBox15.Text = Strings.Right(TextAddr.ToString("X4"), 4)
                    TextBox35.Text = Hexline(Topcount + rec)
                Case 5
                    TextAddr = Addr + (rec * 16)
                    TextBox16.Text = Strings.Right(TextAddr.ToString("X4"), 4)
                    TextBox36.Text = Hexline(Topcount + rec)
                Case 6
                    TextAddr = Addr + (rec * 16)
                    TextBox17.Text = Strings.Right(TextAddr.ToString("X4"), 4)
                    TextBox37.Text = Hexline(Topcount + rec)
                Case 7
                    TextAddr = Addr + (rec * 16)
                    TextBox18.Text = Strings.Right(TextAddr.ToString("X4"), 4)
                    TextBox38.Text = Hexline(Topcount + rec)
                Case 8
                    TextAddr = Addr + (rec * 16)
                    TextBox19.Text = Strings.Right(TextAddr.ToString("X4"), 4)
                    TextBox39.Text = Hexline(Topcount + rec)
                Case 9
                    TextAddr = Addr + (rec * 16)
                    TextBox20.Text = Strings.Right(TextAddr.ToString("X4"), 4)
                    TextBox40.Text = Hexline(Topcount + rec)
                Case 10
                    TextAddr = Addr + (rec * 16)
                    TextBox21.Text = Strings.Right(TextAddr.ToString("X4"), 4)
                    TextBox41.Text = Hexline(Topcount + rec)
                Case 11
                    TextAddr = Addr + (rec * 16)
                    TextBox22.Text = Strings.Right(TextAddr.ToString("X4"), 4)
                    TextBox42.Text = Hexline(Topcount + rec)
                Case 12
                    TextAddr = Addr + (rec * 16)
                    TextBox23.Text = Strings.Right(TextAddr.ToString("X4"), 4)
                    TextBox43.Text = Hexline(Topcount + rec)
                Case 13
                    TextAddr = Addr + (rec * 16)
                    TextBox24.Text = Strings.Right(TextAddr.ToString("X4"), 4)
                    TextBox44.Text = Hexline(Topcount + rec)
                Case 14
                    TextAddr = Addr + (rec * 16)
                    TextBox25.Text = Strings.Right(TextAddr.ToString("X4"), 4)
                    TextBox45.Text = Hexline(Topcount + rec)
                Case 15
                    TextAddr = Addr + (rec * 16)
                    TextBox26.Text = Strings.Right(TextAddr.ToString("X4"), 4)
                    TextBox46.Text = Hexline(Topcount + rec)
            End Select

            Hsum = 0
            ' Only the first 32 characters count. CInt rounds halves to even, so a 5-character
            ' line gives 2 pairs and a 7-character line gives 4, the fourth being the single
            ' seventh character.
            linelen = Len(Hexline(Topcount + rec))
            If linelen > 32 Then linelen = 32
            For i = 1 To CInt(linelen / 2)
                ' Pair i covers characters 2i-1 and 2i, and its value is added to column i.
                Moji = Strings.Mid(Hexline(Topcount + rec), (i - 1) * 2 + 1, 2)
                ' A pair that is not hex, such as "G1", adds nothing.
                Try
                    suji = Convert.ToInt32(Moji, 16)
                Catch ex As Exception
                    suji = 0
                End Try
                Hsum = Hsum + suji
                Vsum(i) = Vsum(i) + suji
            Next

            Select Case rec
                Case 0
                    ' Only the low byte of the sum is shown: sixteen FF pairs add to 4080, which
                    ' is &HFF0, shown as F0.
                    TextBox51.Text = Strings.Right(Hsum.ToString("X2"), 2)
                Case 1
                    TextBox52.Text = Strings.Right(Hsum.ToString("X2"), 2)
                Case 2
                    TextBox53.Text = Strings.Right(Hsum.ToString("X2"), 2)
                Case 3
                    TextBox54.Text = Strings.Right(Hsum.ToString("X2"), 2)
                Case 4
                    TextBox55.Text = Strings.Right(Hsum.ToString("X2"), 2)
                Case 5
                    TextBox56.Text = Strings.Right(Hsum.ToString("X2"), 2)
                Case 6
                    TextBox57.Text = Strings.Right(Hsum.ToString("X2"), 2)
                Case 7
                    TextBox58.Text = Strings.Right(Hsum.ToString("X2"), 2)
                Case 8
                    TextBox59.Text = Strings.Right(Hsum.ToString("X2"), 2)
                Case 9
                    TextBox60.Text = Strings.Right(Hsum.ToString("X2"), 2)
                Case 10
                    TextBox61.Text = Strings.Right(Hsum.ToString("X2"), 2)
                Case 11
                    TextBox62.Text = Strings.Right(Hsum.ToString("X2"), 2)
                Case 12
                    TextBox63.Text = Strings.Right(Hsum.ToString("X2"), 2)
                Case 13
                    TextBox64.Text = Strings.Right(Hsum.ToString("X2"), 2)
                Case 14
                    TextBox65.Text = Strings.Right(Hsum.ToString("X2"), 2)
                Case 15
                    TextBox66.Text = Strings.Right(Hsum.ToString("X2"), 2)
            End Select

        Next

        ' The 16 column sums are shown side by side, two digits each, for 32 characters.
        TextBox49.Text = ""
        For j = 1 To 16
            TextBox49.Text = TextBox49.Text & Strings.Right(Vsum(j).ToString("X2"), 2)
            HVsum = HVsum + Vsum(j)
        Next
        ' The page total is also shown as its low byte only.
        TextBox69.Text = Strings.Right(HVsum.ToString("X2"), 2)

    End Sub


    ''' <summary>
    ''' Each row box writes its text back into the Hexline slot offset from Dispcount by the row's
    ''' position, then redraws so the sums follow the edit; this is also how edits reach the saved
    ''' file.
    ''' </summary>
    Private Sub TextBox31_TextChanged(sender As Object, e As EventArgs) Handles TextBox31.TextChanged
        ' When PageDisp itself set the box, Dispcount equals the Topcount it used, so this stores
        ' the same text it just read.
        Hexline(Dispcount) = TextBox31.Text
        PageDisp(Dispcount)
    End Sub

    Private Sub TextBox32_TextChanged(sender As Object, e As EventArgs) Handles TextBox32.TextChanged
        Hexline(Dispcount + 1) = TextBox32.Text
        PageDisp(Dispcount)
    End Sub

    Private Sub TextBox33_TextChanged(sender As Object, e As EventArgs) Handles TextBox33.TextChanged
        Hexline(Dispcount + 2) = TextBox33.Text
        PageDisp(Dispcount)
    End Sub

    Private Sub TextBox34_TextChanged(sender As Object, e As EventArgs) Handles TextBox34.TextChanged
        Hexline(Dispcount + 3) = TextBox34.Text
        PageDisp(Dispcount)
    End Sub

    Private Sub TextBox35_TextChanged(sender As Object, e As EventArgs) Handles TextBox35.TextChanged
        Hexline(Dispcount + 4) = TextBox35.Text
        PageDisp(Dispcount)
    End Sub

    Private Sub TextBox36_TextChanged(sender As Object, e As EventArgs) Handles TextBox36.TextChanged
        Hexline(Dispcount + 5) = TextBox36.Text
        PageDisp(Dispcount)
    End Sub

    Private Sub TextBox37_TextChanged(sender As Object, e As EventArgs) Handles TextBox37.TextChanged
        Hexline(Dispcount + 6) = TextBox37.Text
        PageDisp(Dispcount)
    End Sub

    Private Sub TextBox38_TextChanged(sender As Object, e As EventArgs) Handles TextBox38.TextChanged
        Hexline(Dispcount + 7) = TextBox38.Text
        PageDisp(Dispcount)
    End Sub

    Private Sub TextBox39_TextChanged(sender As Object, e As EventArgs) Handles TextBox39.TextChanged
        Hexline(Dispcount + 8) = TextBox39.Text
        PageDisp(Dispcount)
    End Sub

    Private Sub TextBox40_TextChanged(sender As Object, e As EventArgs) Handles TextBox40.TextChanged
        Hexline(Dispcount + 9) = TextBox40.Text
        PageDisp(Dispcount)
    End Sub

    Private Sub TextBox41_TextChanged(sender As Object, e As EventArgs) Handles TextBox41.TextChanged
        Hexline(Dispcount + 10) = TextBox41.Text
        PageDisp(Dispcount)
    End Sub

    Private Sub TextBox42_TextChanged(sender As Object, e As EventArgs) Handles TextBox42.TextChanged
        Hexline(Dispcount + 11) = TextBox42.Text
        PageDisp(Dispcount)
    End Sub

    Private Sub TextBox43_TextChanged(sender As Object, e As EventArgs) Handles TextBox43.TextChanged
        Hexline(Dispcount + 12) = TextBox43.Text
        PageDisp(Dispcount)
    End Sub

    Private Sub TextBox44_TextChanged(sender As Object, e As EventArgs) Handles TextBox44.TextChanged
        Hexline(Dispcount + 13) = TextBox44.Text
        PageDisp(Dispcount)
    End Sub

    Private Sub TextBox45_TextChanged(sender As Object, e As EventArgs) Handles TextBox45.TextChanged
        Hexline(Dispcount + 14) = TextBox45.Text
        PageDisp(Dispcount)
    End Sub

    ''' <summary>
    ''' Text typed into a row past the last loaded line is kept in Hexline but not saved, as
    ''' Button80 stops at Linecount - 1.
    ''' </summary>
    Private Sub TextBox46_TextChanged(sender As Object, e As EventArgs) Handles TextBox46.TextChanged
        Hexline(Dispcount + 15) = TextBox46.Text
        PageDisp(Dispcount)
    End Sub


    ''' <summary>
    ''' Steps forward one page only if the new top row is a loaded line: with 40 lines Linecount is
    ''' 41, so from top row 33 the step to 49 is undone.
    ''' </summary>
    Private Sub Button71_Click(sender As Object, e As EventArgs) Handles Button71.Click
        Dispcount = Dispcount + 16
        If Dispcount >= Linecount Then Dispcount = Dispcount - 16
        ' Called twice for the same reason as after loading, since new row text raises the nested
        ' redraws.
        PageDisp(Dispcount)
        PageDisp(Dispcount)
    End Sub

    ''' <summary>
    ''' Steps back only from top row 17 or later, so from 17 it goes to 1 and page 1 stays where it
    ''' is.
    ''' </summary>
    Private Sub Button70_Click(sender As Object, e As EventArgs) Handles Button70.Click
        If Dispcount > 16 Then
            Dispcount = Dispcount - 16
        End If
        PageDisp(Dispcount)
        PageDisp(Dispcount)
    End Sub

    Private Sub Button80_Click(sender As Object, e As EventArgs) Handles Button80.Click

        TextBox80.Text = ""
        For k = 1 To (Linecount - 1)
            TextBox80.Text = TextBox80.Text & Hexline(k) & vbCrLf
        Next

        'フィルタ設定
        sfd.Filter = "テキストファイル(*.txt)|*.txt"

        Try
            ' Cancel leaves only the TextBox80 copy; a write error is reported by the Catch, and
            ' the text stays on screen.
            If sfd.ShowDialog() = DialogResult.OK Then
                ''OKボタンがクリックされたとき、選択されたファイル名を表示する
                Console.WriteLine(sfd.FileName)

                ''名前を付けて保存、開いているファイルが上書きされます
                ''文字コードはShift-JISで保存されます
                System.IO.File.WriteAllText(sfd.FileName, TextBox80.Text,
                                        System.Text.Encoding.GetEncoding("Shift-JIS"))
            End If
        Catch ex As Exception

            MessageBox.Show(ex.Message, "error",
                                MessageBoxButtons.OK, MessageBoxIcon.Stop)

        End Try

    End Sub
End Class
