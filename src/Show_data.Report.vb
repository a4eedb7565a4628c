' Builds a breeding report in TextBox2 when the form loads, from shared values for the pairing,
' each parent's colours and the results, followed by every item in ListBox1. The buttons then work
' from that text: one hides the form, one saves it to a .txt file, one previews and prints it, and
' one opens Gene_help. PrtDocument_PrintPage shortens the shared stringToPrint as each page is
' drawn, so PrtDocument_BeginPrint fills it again before each print run.
Partial Public Class Show_data
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hiding keeps this instance and its built report in memory instead of disposing it.
        Me.Hide()
    End Sub

    Private Sub Show_data_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Runs on every activation, so Enter goes to Button1 each time the form comes back to the
        ' front.
        Button1.Focus()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim stream As System.IO.FileStream
        Dim diag As New System.Windows.Forms.SaveFileDialog
        diag.Filter = "txt files (*.txt)|*.txt"
        diag.FilterIndex = 1
        diag.RestoreDirectory = True
        diag.InitialDirectory = System.Environment.CurrentDirectory
        ' If the dialog is cancelled, nothing is created or written.
        If diag.ShowDialog() = DialogResult.OK Then
            Try
                ' FileMode.Create overwrites an existing file. If opening fails, a message is
                ' shown and the method returns before anything is written.
                stream = New System.IO.FileStream(diag.FileName, System.IO.FileMode.Create)
            Catch
                MsgBox("Error opening " & diag.FileName, MsgBoxStyle.Critical)
                Exit Sub
            End Try
            Try
                stringToSave = TextBox2.Text
                Dim i As Integer
                ' Writes one byte per character, using its Asc code; for example, "Ab" is written
                ' as 65 then 98.
                For i = 0 To Len(TextBox2.Text) - 1
                    stream.WriteByte(Asc(TextBox2.Text.Chars(i)))
                Next
            Catch
                MsgBox("Error writing file.", MsgBoxStyle.Critical)
                stream.Close()
                Exit Sub
            End Try
            stream.Close()
            MsgBox("Text saved to " & diag.FileName, MsgBoxStyle.Information)
        Else
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The shared stringToPrint is reset here because each page drawn removes text from it.
        ' ListBox1.Text is the text of the selected item.
        stringToPrint = TextBox2.Text + vbCrLf + ListBox1.Text

        PrintPreviewDB.Document = PrtDocument
        ' The preview raises PrintPage again and again until HasMorePages is False.
        PrintPreviewDB.ShowDialog()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim help As New Gene_help
        ' The help window's button takes its caption from the shared close_word.
        help.Button1.Text = close_word
        help.Show()
    End Sub

    Private Sub PrtDocument_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrtDocument.BeginPrint
        ' Each page drawn removes text from the shared stringToPrint, and the preview has drawn
        ' them all, so every run, the preview's and its print button's, starts from the whole text.
        stringToPrint = TextBox2.Text + vbCrLf + ListBox1.Text
    End Sub

    ''' <summary>
    ''' MeasureString reports how many characters fit in the margin area. For example, 5000
    ''' characters with 3000 fitting gives two pages: 3000 are drawn, then the remaining 2000.
    ''' </summary>
    Private Sub PrtDocument_PrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs) Handles PrtDocument.PrintPage
        ' The following two variables declared will be required to step through the string sequentially.
        Dim lineNumber As Integer, characterNumber As Integer

        ' Determine how many characters can be printed given the font and size of the drawing area.
        ev.Graphics.MeasureString(stringToPrint, Me.Font, ev.MarginBounds.Size, StringFormat.GenericTypographic, characterNumber, lineNumber)

        ' Draw the characters that can be printed in that area.
        ev.Graphics.DrawString(stringToPrint, Me.Font, Brushes.Black, ev.MarginBounds, StringFormat.GenericTypographic)

        ' Cut the string to get rid of the text that's been sent to the printer.
        stringToPrint = stringToPrint.Substring(characterNumber)

        ' Test to see if more text remains to be printed.  If so, then raise the event again.
        ev.HasMorePages = (stringToPrint.Length > 0)
    End Sub

    Private Sub Show_data_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim count As Integer
        ' The report is rebuilt from empty on each load: three blank lines, a header, the pairing,
        ' a male line and a female line each shaped as head - chest - body, then resultados.
        TextBox2.Text = ""
        TextBox2.Text = TextBox2.Text + vbCrLf + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + "Gouldian Genetic Forecast by Jon Doe" + vbCrLf
        TextBox2.Text = TextBox2.Text + "j_doe@mail.example - All Rights Reserved" + vbCrLf
        TextBox2.Text = TextBox2.Text + vbCrLf
        TextBox2.Text = TextBox2.Text + cruzamento
        TextBox2.Text = TextBox2.Text + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + male_word + ": " + vbCrLf
        TextBox2.Text = TextBox2.Text + cabeca_m + " (" + head_word + ") - " + peito_m + " (" + chest_word + ") - " + corpo_m + " (" + body_word + ") "
        TextBox2.Text = TextBox2.Text + vbCrLf
        TextBox2.Text = TextBox2.Text + female_word + ": " + vbCrLf
        TextBox2.Text = TextBox2.Text + cabeca_f + " (" + head_word + ") - " + peito_f + " (" + chest_word + ") - " + corpo_f + " (" + body_word + ") "
        TextBox2.Text = TextBox2.Text + vbCrLf + vbCrLf
        TextBox2.Text = TextBox2.Text + resultados
        TextBox2.Text = TextBox2.Text + vbCrLf
        ' List items are added in list order, each followed by CR LF. An empty list adds nothing.
        For count = 0 To ListBox1.Items.Count - 1
            TextBox2.Text = TextBox2.Text & Me.ListBox1.Items(count) & vbCrLf
        Next
    End Sub
End Class
