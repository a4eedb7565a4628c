' The start: reads the forecast file named by the first argument into the parents' shared colours
' and a new Show_data window, then shows that window until its Close button hides it.
Module Program

    <STAThread()> Public Sub Main(ByVal args() As String)
        If args.Length = 0 Then
            MsgBox("Name the forecast file to open: WindowsApplication1.exe forecast.txt", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim form As Show_data = Open_forecast(args(0))
        If form Is Nothing Then
            MsgBox("Cannot read the forecast file " & args(0), MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' Button1 hides the form, which ends ShowDialog and so the program.
        form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Lines 1-3 of the file are the male's head, chest and body colours, lines 4-6 the female's,
    ''' and every further non-empty line is one offspring row, "row text" TAB "tooltip text". The
    ''' row goes into ListBox1 and its tooltip, or "", into ListBox2 at the same index. Returns
    ''' Nothing when the file can't be read or has fewer than six lines.
    ''' </summary>
    Public Function Open_forecast(ByVal path As String) As Show_data
        Dim lines() As String
        Try
            lines = System.IO.File.ReadAllLines(path)
            cabeca_m = lines(0) : peito_m = lines(1) : corpo_m = lines(2)
            cabeca_f = lines(3) : peito_f = lines(4) : corpo_f = lines(5)
        Catch
            Return Nothing
        End Try
        Dim form As New Show_data
        For i As Integer = 6 To lines.Length - 1
            If lines(i).Trim() <> "" Then
                Dim parts() As String = lines(i).Split(New Char() {vbTab}, 2)
                form.ListBox1.Items.Add(parts(0))
                form.ListBox2.Items.Add(If(parts.Length > 1, parts(1), ""))
            End If
        Next
        form.Button1.Text = close_word
        form.Button2.Text = "Print"
        form.Button3.Text = "Save"
        form.Button5.Text = "Help"
        form.Button2.Visible = True
        Return form
    End Function

End Module
