' Tests drive the Show_data window through Program.Open_forecast, using forecast files written to
' a temp folder that belongs to one test instance, and check its lists, report, pictures, saved
' bytes and printed pages. Open, Click_row and Click_at put the form on screen and raise
' ListBox1's click at a chosen row. Answering watches the open windows from a timer, so modal
' dialogs started by Main or by a button can be answered while the action blocks. Parallel runs
' are off because the module fields, Application.OpenForms and the cursor position are shared by
' every test.
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The jobs of the Show_data window, opened through the start's own code on forecast files that
' each test writes to a temp folder, then the rules of the row click's code cascade.
Public Class Show_data_tests
    Implements IDisposable

    ''' <summary>
    ''' GetRandomFileName only makes a name, so the constructor creates the folder; xUnit builds a
    ''' new instance for each test, so each test gets its own folder.
    ''' </summary>
    Private ReadOnly folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    ''' <summary>
    ''' Set only by Open; the start tests never call it, so Dispose checks for Nothing.
    ''' </summary>
    Private form As Show_data

    Public Sub New()
        IO.Directory.CreateDirectory(folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If form IsNot Nothing Then form.Dispose()
        ' Recursive, so the forecast and any report file go with the folder.
        IO.Directory.Delete(folder, True)
    End Sub

    ' Writes a forecast file of a red - purple - normal male, a black - white - blue female and the
    ' rows given, each "row text" TAB "tooltip", and returns its path.
    Private Function Forecast(ByVal ParamArray rows() As String) As String
        Dim path As String = IO.Path.Combine(folder, "forecast.txt")
        IO.File.WriteAllLines(path, New String() {"red", "purple", "normal", "black", "white", "blue"}.Concat(rows))
        Return path
    End Function

    Private Sub Open(ByVal ParamArray rows() As String)
        form = Program.Open_forecast(Forecast(rows))
        ' Showing the form and pumping messages gives ListBox1 its handle and layout before
        ' GetItemRectangle and PointToScreen use them.
        form.Show()
        Application.DoEvents()
    End Sub

    ' Places the pointer on a point of ListBox1 and raises the click there.
    Private Sub Click_at(ByVal p As Point)
        ' The same point reaches the handler both as the cursor position and in the event
        ' arguments, so either source finds the same row.
        Cursor.Position = form.ListBox1.PointToScreen(p)
        Application.DoEvents()
        ' OnMouseClick is protected, so it is reached by reflection on Control and raises
        ' ListBox1's MouseClick as a real left click would.
        GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.ListBox1, New Object() {New MouseEventArgs(MouseButtons.Left, 1, p.X, p.Y, 0)})
    End Sub

    Private Sub Click_row(ByVal index As Integer)
        Dim r As Rectangle = form.ListBox1.GetItemRectangle(index)
        ' Five pixels in and at the vertical middle; a row at Y = 13 with height 13 gives the
        ' point (5, 19) through integer division.
        Click_at(New Point(r.X + 5, r.Y + r.Height \ 2))
    End Sub

    ' Opens a forecast of the one row, clicks it and returns the code in TextBox1.
    Private Function Code_of(ByVal row As String) As String
        Open(row)
        Click_row(0)
        Return form.TextBox1.Text
    End Function

    Private Function Pictures_shown() As String()
        ' The names are compared with code strings, so a visible picture is found by its name.
        Return form.GroupBox21.Controls.OfType(Of PictureBox)().Where(Function(p) p.Visible).Select(Function(p) p.Name).ToArray()
    End Function

    ' Runs the action and, from a timer while it runs, hands every other window that opens, once,
    ' to answer.
    Private Sub Answering(ByVal answer As Action(Of Form), ByVal action As Action)
        Dim seen As New List(Of Form)
        ' A Forms timer ticks on the UI thread, and so also inside the message loops of ShowDialog
        ' and MsgBox while the action waits.
        Using t As New Timer With {.Interval = 300}
            AddHandler t.Tick, Sub()
                                   ' The list is copied because answer may close windows and
                                   ' change OpenForms during the loop.
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                       ' A closing window can still be listed on the next tick, so
                                       ' seen makes sure each one is answered once; while form is
                                       ' Nothing, a Show_data opened by Main is answered too.
                                       If f IsNot form AndAlso Not seen.Contains(f) Then
                                           seen.Add(f)
                                           answer(f)
                                       End If
                                   Next
                               End Sub
            t.Start()
            ' Ticks run only while action pumps messages, which happens inside a modal dialog;
            ' Using stops and frees the timer afterwards.
            action()
        End Using
    End Sub

    Private Shared Function Button_of(ByVal f As Form, ByVal text As String) As Button
        ' First throws when no button has that text, so the test fails there.
        Return f.Controls.OfType(Of Button)().First(Function(b) b.Text = text)
    End Function

    <Fact>
    Public Sub Open_lists_the_rows_and_writes_the_report()
        ' The first row carries a tooltip after its TAB; the second has none, so ListBox2 gets ""
        ' at index 1.
        Open("25% male >> red - purple - normal" & vbTab & "Like the father", "25% female >> black - white - blue")
        Assert.Equal(New Object() {"25% male >> red - purple - normal", "25% female >> black - white - blue"}, form.ListBox1.Items.Cast(Of Object)().ToArray())
        Assert.Equal(New Object() {"Like the father", ""}, form.ListBox2.Items.Cast(Of Object)().ToArray())
        Dim report As String = form.TextBox2.Text
        Assert.Contains(cruzamento, report)
        Assert.Contains(male_word & ": " & vbCrLf & "red (head) - purple (chest) - normal (body) " & vbCrLf, report)
        Assert.Contains(female_word & ": " & vbCrLf & "black (head) - white (chest) - blue (body) " & vbCrLf, report)
        Assert.EndsWith(resultados & vbCrLf & "25% male >> red - purple - normal" & vbCrLf & "25% female >> black - white - blue" & vbCrLf, report)
    End Sub

    <Fact>
    Public Sub Start_without_a_file_or_with_an_unreadable_one_says_so_and_opens_no_window()
        Dim windows As New List(Of Form)
        Answering(Sub(f)
                      windows.Add(f)
                      f.Close()
                  End Sub, Sub()
                               Program.Main(New String() {})
                               Program.Main(New String() {IO.Path.Combine(folder, "none.txt")})
                           End Sub)
        ' Counts windows whose type is nested in MessageBox: one for the call with no argument and
        ' one for the missing file.
        Assert.Equal(2, windows.Where(Function(f) f.GetType().DeclaringType Is GetType(MessageBox)).Count())
        Assert.DoesNotContain(windows, Function(f) TypeOf f Is Show_data)
    End Sub

    <Fact>
    Public Sub Close_hides_the_window_and_ends_the_start()
        Dim shown As Show_data = Nothing
        Answering(Sub(f)
                      shown = f
                      ' The click hides the window, which ends ShowDialog and so Main; the hidden
                      ' window stays undisposed, so the test frees it.
                      Button_of(f, close_word).PerformClick()
                  End Sub, Sub() Program.Main(New String() {Forecast("25% male >> red - purple - normal")}))
        Assert.False(shown.Visible)
        shown.Dispose()
    End Sub

    <Fact>
    Public Sub Click_on_a_row_shows_its_code_picture_and_tooltip()
        Open("25% female >> black - white - blue" & vbTab & "Like the mother", "25% male >> ytb black - purple - blue" & vbTab & "Ytb son")
        Click_row(1)
        ' Row 1 is a ytb black - purple - blue male: head bb, oo, chest PP, body GG and blue mm.
        Assert.Equal("bbooPPGGmm", form.TextBox1.Text)
        Assert.Equal(New String() {"bbooPPGGmm"}, Pictures_shown())
        Assert.True(form.Label3.Visible)
        Assert.Equal(ytb_word, form.Label3.Text)
        Click_row(0)
        ' Row 0 is a female, so the head and body pairs end in Y, and white gives ww.
        Assert.Equal("bYoowwGYmm", form.TextBox1.Text)
        Assert.False(form.Label3.Visible)
        Assert.Equal("Like the mother", form.ToolTip1.GetToolTip(form.ListBox1))
        ' A point below the last row hits no row, which clears the code and hides every picture.
        Click_at(New Point(10, form.ListBox1.ClientSize.Height - 3))
        Assert.Equal("", form.TextBox1.Text)
        Assert.Empty(Pictures_shown())
    End Sub

    <Fact>
    Public Sub Save_writes_the_report_byte_for_byte_and_cancel_writes_nothing()
        Open("25% male >> red - purple - normal")
        Dim path As String = IO.Path.Combine(folder, "report.txt")
        Dim save As Action(Of Form) = Sub(f)
                                          If f.Text = "Save As" Then
                                              ' The Save As dialog's file name box is its empty
                                              ' ComboBox.
                                              f.Controls.OfType(Of ComboBox)().First(Function(c) c.Text = "").Text = path
                                              Button_of(f, "Save").PerformClick()
                                          Else
                                              f.Close()
                                          End If
                                      End Sub
        Answering(save, Sub() form.Button3.PerformClick())
        ' Asc turns each character into one byte, so the file must hold one byte per character
        ' with no preamble, matching TextBox2.
        Assert.Equal(form.TextBox2.Text.Select(Function(c) CByte(Asc(c))).ToArray(), IO.File.ReadAllBytes(path))
        IO.File.Delete(path)
        ' Cancel must leave no file behind.
        Answering(Sub(f) Button_of(f, "Cancel").PerformClick(), Sub() form.Button3.PerformClick())
        Assert.False(IO.File.Exists(path))
    End Sub

    <Fact>
    Public Sub Print_draws_a_long_report_on_several_pages_in_the_preview_and_again_from_it()
        ' 150 rows make the report longer than one page.
        Open(Enumerable.Range(1, 150).Select(Function(i) i & "% male >> red - purple - normal").ToArray())
        Dim pages As Integer = 0
        ' PrtDocument is non-public, so reflection fetches it; the added handler counts the pages
        ' it prints.
        Dim document As Printing.PrintDocument = GetType(Show_data).GetProperty("PrtDocument", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
        AddHandler document.PrintPage, Sub() pages += 1
        ' The preview runs the document to draw its pages; closing it lets Button2's click return.
        Answering(Sub(f) If TypeOf f Is PrintPreviewDialog Then f.Close(), Sub() form.Button2.PerformClick())
        Dim preview_pages As Integer = pages
        ' As the preview's print button does, prints the document once more; onto pictures, not paper.
        document.PrintController = New Printing.PreviewPrintController()
        document.Print()
        ' Mono leaves the hidden print status window open; it would answer the next test's timer.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot form).ToArray()
            f.Dispose()
        Next
        Assert.True(preview_pages > 1, preview_pages & " page(s)")
        ' Twice the preview count shows that the second print starts again from the first page.
        Assert.Equal(2 * preview_pages, pages)
        ' After the last page no text is left to print.
        Assert.Equal("", stringToPrint)
    End Sub

    <Fact>
    Public Sub Help_opens_Gene_help_and_its_button_closes_it()
        Open("25% male >> red - purple - normal")
        form.Button5.PerformClick()
        ' Single fails when there is no help window or more than one.
        Dim help As Gene_help = Application.OpenForms.OfType(Of Gene_help)().Single()
        Assert.Equal(close_word, help.Button1.Text)
        help.Button1.PerformClick()
        ' Button5's click returns with the help window still open, so the window is not modal and
        ' Close disposes it.
        Assert.True(help.IsDisposed)
    End Sub

    <Theory>
    <InlineData("25% male >> red - purple - normal", "RRooPPGGoo")>
    <InlineData("25% female >> red - purple - normal", "RYooPPGYoo")>
    <InlineData("25% male >> orange - purple - normal", "RRiiPPGGoo")>
    <InlineData("25% female >> orange - purple - normal", "RYiiPPGYoo")>
    <InlineData("25% male >> ytb red - purple - normal", "RRooPPGGoo")>
    <InlineData("25% female >> ytb black - purple - normal", "bYooPPGYoo")>
    <InlineData("25% female >> ytb orange - purple - normal", "RYiiPPGYoo")>
    <InlineData("25% male >> - purple - normal", "RRiiPPGGoo")>
    <InlineData("25% >> red - purple - normal", "")>
    Public Sub Head_takes_the_first_colour_after_the_marks_and_Y_for_a_female(ByVal row As String, ByVal code As String)
        ' Characters 0-1 are the head (R or b, the second Y for a female), and 2-3 are oo for red
        ' and black but ii for orange or a missing head colour. A row with no sex word gives "".
        Assert.Equal(code, Code_of(row))
    End Sub

    <Theory>
    <InlineData("25% male >> red - white - normal", "ww")>
    <InlineData("25% male >> red - lilac - normal", "ll")>
    <InlineData("25% male >> red - normal", "ll")>
    Public Sub Chest_reads_purple_white_and_lilac(ByVal row As String, ByVal chest As String)
        ' Characters 4-5 are the chest; a row with only two colours reads as lilac, ll.
        Assert.Equal(chest, Code_of(row).Substring(4, 2))
    End Sub

    <Theory>
    <InlineData("25% male >> red - purple - blue", "GGmm")>
    <InlineData("25% female >> red - purple - blue", "GYmm")>
    <InlineData("25% female >> red - purple - sf yellow blue", "GImm")>
    <InlineData("25% male >> red - purple - df yellow blue", "IImm")>
    <InlineData("25% male >> red - purple - df yellow", "IIoo")>
    <InlineData("25% female >> red - purple - df yellow", "IYoo")>
    <InlineData("25% male >> red - purple - sf yellow", "GIoo")>
    <InlineData("25% female >> red - purple - yellow blue", "IYmm")>
    <InlineData("25% female >> red - purple - yellow", "IYoo")>
    <InlineData("25% male >> red - purple - yellow", "GIoo")>
    Public Sub Body_reads_the_longest_phrase_first(ByVal row As String, ByVal body As String)
        Assert.Equal(body, Code_of(row).Substring(6))
    End Sub

    <Theory>
    <InlineData("25% male >> orange - purple - sf yellow blue", "RRooPPGImm")>
    <InlineData("25% male >> black - lilac - df yellow blue", "bboollIImm")>
    <InlineData("25% female >> orange - purple - blue", "RYooPPGYmm")>
    <InlineData("25% female >> red - purple - df yellow", "RYooPPIYoo")>
    Public Sub Picture_is_the_one_named_by_the_code_with_oo_for_ii_and_mm(ByVal row As String, ByVal picture As String)
        Code_of(row)
        ' In these cases the picture matches the code, except that a body ending in mm shows oo
        ' where the code has ii, as in RRiiPPGImm shown as RRooPPGImm.
        Assert.Equal(New String() {picture}, Pictures_shown())
    End Sub

End Class
