' Runs the main window of an English–Persian dictionary. At load it reads every row of the fatoen
' table in Words.mdb into a grid and into two parallel lists. Each change of txt_Search is then
' answered either offline from those lists or online by driving a translation page in WebBrowser1.
' ComboBox1 picks the direction (0 English to Persian, 1 Persian to English) and ComboBox2 picks
' the source (0 offline, 1 online); their SelectedIndexChanged handlers reset the boxes and
' visible controls, and the menu items only set these indices. Timer1 polls the web page for the
' result, while Timer2 counts seconds so that grid cell changes are ignored during loading.
Imports System.Data.OleDb

Partial Public Class main
    Public persianWords As New ArrayList
    Public englishWords As New ArrayList
    Private str_search As String = ""

    Private Sub index_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Each time this window becomes active, it hides Frm_Show.
        Frm_Show.Hide()
    End Sub
    Private Sub index_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Environment.Exit(1)
    End Sub
    ''' <summary>
    ''' Environment.Exit ends the process at once and does not return, so the tray icon is hidden
    ''' before it. When the user answers No, the close is cancelled and the icon stays.
    ''' </summary>
    Private Sub index_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim result As DialogResult = DialogResult.None
        result = MessageBox.Show("آیا به خروج از برنامه اطمینان دارید؟", "", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = DialogResult.Yes Then
            NotifyIcon1.Visible = False
            Environment.Exit(1)
        Else
            e.Cancel = True
        End If
    End Sub
    Public Sub skin()
        ' The skin path is built from the startup folder and the saved setting name. For example,
        ' a setting of "blue" gives StartupPath\s\blue.ssk.
        Me.SkinEngine4.SkinFile = Application.StartupPath & "\s\" & My.Settings.Setting_skin & ".ssk"
    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.skin()
        Dim all_cn As New OleDbConnection
        all_cn.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=|DataDirectory|\Words.mdb;user id=; password=;"
        Dim listCommand As New OleDbCommand
        Dim gridCommand As New OleDbCommand

        ' The connection is opened before either command runs and closed only after both readers
        ' have been read through, since both readers use it.
        all_cn.Open()
        gridCommand.Connection = all_cn
        listCommand.Connection = all_cn

        gridCommand.CommandText = "select * from fatoen"
        listCommand.CommandText = "select * from fatoen"
        ' Two readers run the same query. gridReader fills the grid's DataTable and listReader fills
        ' the parallel lists. When the table has no rows, neither the grid nor the lists get any data.
        Dim listReader As OleDbDataReader = listCommand.ExecuteReader
        Dim gridReader As OleDbDataReader = gridCommand.ExecuteReader

        If listReader.HasRows Then
            Dim dt1 As New DataTable
            dt1.Load(gridReader)
            ' dt1.Load reads gridReader to its end. The grid is bound to the same query, so grid
            ' columns 0 and 1 are the same columns the lists take below.
            DataGridView1.DataSource = dt1
            While listReader.Read
                ' englishWords gets column 0 and persianWords gets column 1 at the same index, so
                ' persianWords(i) is the other side of englishWords(i).
                englishWords.Add(listReader.GetString(0).ToLower)
                persianWords.Add(listReader.GetString(1).ToLower)
            End While
        End If
        all_cn.Close()

        ' The columns exist only after DataSource has been assigned above.
        DataGridView1.Columns(0).Width = 132
        DataGridView1.Columns(1).Width = 132

        Label2.Text = Me.DataGridView1.Rows.Count & "  :  تـعداد کـلمـات مـوجـود در بانــک"
        ' Setting index 0 raises each combo box's SelectedIndexChanged handler when the index
        ' actually changes. Those handlers put the form into English-to-Persian offline mode.
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
        GetdbSize()

        NotifyIcon1.BalloonTipText = "به برنامه دیکشنری ما خوش آمدید جهت تست برنامه"
        NotifyIcon1.ShowBalloonTip(3)
    End Sub
    Private Sub GetdbSize()
        Try
            Dim fInformation As System.IO.FileInfo = Nothing
            Dim Size As Double = 0
            fInformation = New System.IO.FileInfo(Application.StartupPath & "\Words.mdb")
            ' Length is in bytes, so dividing by 1024 gives kilobytes as a Double. For example,
            ' 1536 bytes becomes 1.5.
            Size = fInformation.Length / 1024
            Label5.Text = " kb" & Size & ": حجم کل پایگاه داده"
        Catch
            ' Any failure, such as the file not being found, is shown as a warning and the load
            ' carries on.
            MessageBox.Show(Err.Description, String.Empty, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub
    Private Sub index_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        If e.Button = MouseButtons.Right Then
            ' The menu is shown first and then moved to the click point. That point is converted
            ' from form client coordinates to screen coordinates.
            ContextMenuStrip1.Show()
            ContextMenuStrip1.Location = PointToScreen(New Point(e.X, e.Y))
        End If
    End Sub
    Private Sub ContextMenuStrip1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContextMenuStrip1.Click
        ContextMenuStrip1.Hide()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Dim speaks As New System.Speech.Synthesis.SpeechSynthesizer
        ' Rate 0 is the middle of the -10 to 10 range. Speak blocks the UI thread until the text
        ' has been spoken, and the synthesizer is disposed after that.
        speaks.Rate = 0
        speaks.Speak(txt_Search.Text)
        speaks.Dispose()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        txt_Search.Focus()
        ' Clearing raises txt_search_TextChanged with empty text, which also empties TextBox2.
        txt_Search.Clear()

        TextBox2.Clear()
        ' Index 1 is Persian to English: the search box becomes right-to-left, the result box
        ' left-to-right, and the keyboard switches to fa-IR. PictureBox7 speaks TextBox2 and
        ' PictureBox2 speaks txt_Search, so in both modes the visible speaker button reads the
        ' English side.
        If ComboBox1.SelectedIndex = 1 Then
            txt_Search.RightToLeft = RightToLeft.Yes
            TextBox2.RightToLeft = RightToLeft.No
            Label3.Text = "جستجو در کلمات فارسی:"
            txt_Search.Focus()

            Dim input As New System.Globalization.CultureInfo("fa-IR")
            InputLanguage.CurrentInputLanguage = InputLanguage.FromCulture(input)
            PictureBox7.Visible = True
            PictureBox2.Visible = False

        End If
        If ComboBox1.SelectedIndex = 0 Then
            txt_Search.RightToLeft = RightToLeft.No
            TextBox2.RightToLeft = RightToLeft.Yes
            Label3.Text = "جستجو در کلمات انگلیسی:"
            Dim input As New System.Globalization.CultureInfo("en-us")
            InputLanguage.CurrentInputLanguage = InputLanguage.FromCulture(input)
            PictureBox7.Visible = False
            PictureBox2.Visible = True

        End If
    End Sub
    Private Sub txt_search_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Search.TextChanged
        Try

            ' ComboBox2 index 0 is offline lookup in the parallel lists and index 1 is online
            ' translation. Any other index does no lookup at all.
            If ComboBox2.SelectedIndex = 0 Then
                If (Not String.IsNullOrEmpty(txt_Search.Text)) Then
                    TextBox2.Text = ""
                    If ComboBox1.SelectedIndex = 0 Then
                        ' The loop does not stop at the first match, so when a word is in several
                        ' rows the meaning from the last row is shown. englishWords and persianWords
                        ' hold lowercased values, so input with capitals never matches.
                        For i = 0 To persianWords.Count - 1
                            If englishWords(i).ToString = txt_Search.Text Then
                                TextBox2.Text = persianWords(i).ToString
                            End If
                        Next
                    Else
                        ' This is the same scan with the roles swapped. Both lists are filled
                        ' together and have the same count, so either bound covers every pair.
                        For i = 0 To englishWords.Count - 1
                            If persianWords(i).ToString = txt_Search.Text Then
                                TextBox2.Text = englishWords(i).ToString
                            End If
                        Next
                    End If
                Else
                    TextBox2.Text = ""
                End If
            ElseIf ComboBox2.SelectedIndex = 1 Then
                If (Not String.IsNullOrEmpty(txt_Search.Text)) Then
                    PictureBox3.Visible = True
                    If ComboBox1.SelectedIndex = 0 Then
                        ' The language pair goes in the URL fragment, English to Persian or
                        ' Persian to English according to ComboBox1.
                        WebBrowser1.Navigate("http://translate.google.com/#en/fa/")
                    End If
                    If ComboBox1.SelectedIndex = 1 Then
                        WebBrowser1.Navigate("http://translate.google.com/#fa/en/")
                    End If
                    ' This loop pumps window messages until the page reports Complete, so the form
                    ' keeps responding. Keys typed meanwhile can raise this handler again from
                    ' inside the loop.
                    While WebBrowser1.ReadyState <> WebBrowserReadyState.Complete
                        Application.DoEvents()
                    End While

                    ' The typed text is written into the page element with id "source". The
                    ' translation is not read here; Timer1_Tick reads it from "result_box".
                    WebBrowser1.Document.GetElementById("source").InnerText = txt_Search.Text
                    Timer1.Enabled = True
                Else
                    TextBox2.Text = ""
                End If
            End If
            ' Assigning Text moves the caret to the start and, when a replacement happens,
            ' re-enters this handler with the converted text. The match above ran on the text as
            ' typed, so the converted text is matched on that second pass. The caret is then put
            ' back where it was.
            Dim caret As Integer = txt_Search.SelectionStart
            txt_Search.Text = txt_Search.Text.Replace("ی", "ي")
            txt_Search.SelectionStart = caret

            txt_Search.Focus()
        Catch
            MessageBox.Show(Err.Description, String.Empty, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try


    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If (Not String.IsNullOrEmpty(txt_Search.Text)) Then
            ' The null-conditional ?. gives Nothing when the browser has no document yet, and the
            ' If skips the copy until the result element exists. Early ticks therefore leave
            ' TextBox2 as it was. While the search text is not empty the timer keeps running and
            ' copies the result again on each tick.
            Dim result_box As HtmlElement = WebBrowser1.Document?.GetElementById("result_box")
            If result_box IsNot Nothing Then TextBox2.Text = result_box.OuterText
            PictureBox3.Visible = False
        Else
            ' An empty search stops the polling. The next online search turns the timer on again.
            TextBox2.Text = ""
            Timer1.Enabled = False

        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        txt_Search.Clear()
        TextBox2.Clear()
        txt_Search.Focus()
        If ComboBox2.SelectedIndex = 1 Then
            ' Online mode hides the grid and the offline search controls, and shows Label6 and
            ' Label7.
            DataGridView1.Visible = False
            Label6.Visible = True
            Label7.Visible = True
            Label11.Visible = False
            Label12.Visible = False
            PictureBox6.Visible = False


            Label8.Visible = False
            Label1.Visible = False
            Button1.Visible = False
            PictureBox4.Visible = False
        End If

        If ComboBox2.SelectedIndex = 0 Then
            ' This check runs before PictureBox6 is hidden below, so the grid reappears only if
            ' PictureBox6 was already hidden.
            If Not PictureBox6.Visible Then

                DataGridView1.Visible = True

            End If
            Label11.Visible = False
            Label12.Visible = True
            PictureBox6.Visible = False
            Label1.Visible = True
            Label6.Visible = False
            Label7.Visible = False

            Label8.Visible = True
            Button1.Visible = True
            PictureBox4.Visible = True
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        PictureBox5.Visible = True
        Label10.Visible = True
        ' DoEvents lets the busy indicators paint before the scan starts.
        Application.DoEvents()
        If Not (String.IsNullOrEmpty(txt_Search.Text)) Then

            If ComboBox1.SelectedIndex = 1 Then
                For i = 0 To DataGridView1.Rows.Count - 1
                    ' A cell matches when its text equals the input exactly or when its lowercased
                    ' text does. So cell "Apple" matches input "apple", but input "Apple" matches
                    ' only cell "Apple". Setting CurrentCell raises
                    ' DataGridView1_CurrentCellChanged, which fills TextBox2 with the other
                    ' column.
                    If DataGridView1.Rows(i).Cells(1).Value.ToString = txt_Search.Text OrElse Convert.ToString(DataGridView1.Rows(i).Cells(1).Value).ToLower = txt_Search.Text Then
                        DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(1)
                        PictureBox5.Visible = False
                        Label10.Visible = False

                        Exit For
                    End If
                    Application.DoEvents()
                    ' This is reached only when the last row also failed, because a match leaves
                    ' the loop. With zero rows the loop body never runs and no message appears.
                    If i = DataGridView1.Rows.Count - 1 Then
                        MessageBox.Show("یافت نشد", "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        PictureBox5.Visible = False
                        Label10.Visible = False
                    End If
                Next

            Else

                ' English mode searches column 0 under the same matching rules.
                For i = 0 To DataGridView1.Rows.Count - 1
                    If DataGridView1.Rows(i).Cells(0).Value.ToString = txt_Search.Text OrElse Convert.ToString(DataGridView1.Rows(i).Cells(0).Value).ToLower = txt_Search.Text Then
                        DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(0)
                        PictureBox5.Visible = False
                        Label10.Visible = False
                        Exit For
                    End If
                    Application.DoEvents()

                    If i = DataGridView1.Rows.Count - 1 Then
                        MessageBox.Show("یافت نشد", "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        PictureBox5.Visible = False
                        Label10.Visible = False

                    End If
                Next
            End If

        Else
            MessageBox.Show("لطفا متنی را وارد کنید", "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' The menu items only set a combo index. The SelectedIndexChanged handlers above do the
        ' actual switch.
        ComboBox1.SelectedIndex = 0
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ComboBox1.SelectedIndex = 1
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        ComboBox2.SelectedIndex = 1
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        ComboBox2.SelectedIndex = 0
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        Frm_Setting.Show()
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        Dim result As DialogResult = DialogResult.None
        ' This asks the same question as FormClosing. On No nothing happens, since no close is in
        ' progress here.
        result = MessageBox.Show("آیا به خروج از برنامه اطمینان دارید؟", "", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = DialogResult.Yes Then
            NotifyIcon1.Visible = False
            Environment.Exit(1)

        End If
    End Sub

    Private Sub انگلیسیبهفارسیToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles انگلیسیبهفارسیToolStripMenuItem.Click
        ComboBox1.SelectedIndex = 0
    End Sub

    Private Sub فارسیبهانگلیسیToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles فارسیبهانگلیسیToolStripMenuItem.Click
        ComboBox1.SelectedIndex = 1
    End Sub

    Private Sub ترجمهآنلاینToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ترجمهآنلاینToolStripMenuItem.Click
        ComboBox2.SelectedIndex = 1
    End Sub

    Private Sub ترجمهآفلاینToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ترجمهآفلاینToolStripMenuItem.Click
        ComboBox2.SelectedIndex = 0
    End Sub

    Private Sub تنظیمتمبرنامهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles تنظیمتمبرنامهToolStripMenuItem.Click
        Frm_Setting.Show()
    End Sub

    Private Sub خروجToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles خروجToolStripMenuItem.Click
        Dim result As DialogResult = DialogResult.None
        result = MessageBox.Show("آیا به خروج از برنامه اطمینان دارید؟", "", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = DialogResult.Yes Then
            NotifyIcon1.Visible = False
            Environment.Exit(1)
        End If
    End Sub

    Private Sub دربارهماToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles دربارهماToolStripMenuItem.Click
        About.Show()
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        About.Show()
    End Sub
    Private secondsSinceStart As Integer = 0
    ''' <summary>
    ''' secondsSinceStart is counted up once a second by Timer2, which is enabled from design
    ''' time. Cell changes are ignored until it exceeds 1, about two seconds after start. This
    ''' stops the current cell set while binding at load from filling TextBox2.
    ''' </summary>
    Private Sub DataGridView1_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.CurrentCellChanged
        If secondsSinceStart > 1 Then
            ' Clicking a word in either column shows the other column of that row. For example, a
            ' cell in column 0 shows the row's column 1 value.
            If DataGridView1.CurrentCell.ColumnIndex = 0 Then
                TextBox2.Text = DataGridView1.Rows(DataGridView1.CurrentCell.RowIndex).Cells(1).Value.ToString()
            End If

            If DataGridView1.CurrentCell.ColumnIndex = 1 Then
                TextBox2.Text = DataGridView1.Rows(DataGridView1.CurrentCell.RowIndex).Cells(0).Value.ToString()
            End If
        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' The counter keeps rising after start; the check in DataGridView1_CurrentCellChanged only
        ' needs it to be above 1.
        secondsSinceStart += 1
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub


    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        ' PictureBox6 and Label12 swap the grid's visibility: this handler shows the grid and
        ' Label12_Click hides it. Label11 and Label12 are toggled opposite to each other.
        PictureBox6.Visible = False
        Label12.Visible = True
        Label11.Visible = False
        DataGridView1.Visible = True
    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        PictureBox6.Visible = True
        Label12.Visible = False
        Label11.Visible = True
        DataGridView1.Visible = False
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        Dim speaks As New System.Speech.Synthesis.SpeechSynthesizer
        speaks.Rate = 0
        ' This speaks the result box, which holds the English word in Persian-to-English mode.
        speaks.Speak(TextBox2.Text)
        speaks.Dispose()
    End Sub
End Class
