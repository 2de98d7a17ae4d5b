Imports System.IO

''' <summary>One test a job of the program's main window, run through the window as the program starts it.</summary>
Public Class JobTests

    <Fact>
    Public Sub Start_loads_the_words_and_shows_their_count_and_the_database_size()
        Ui.Run(Sub(form)
                   ' Ui.Run has already shown the window, which raises its Load, and pumped its
                   ' messages for 300 ms, so the grid and labels are filled by the time these
                   ' checks run.
                   Assert.Equal(14, form.DataGridView1.Rows.Count)
                   Assert.Equal(14, form.persianWords.Count)
                   Assert.StartsWith("14  :", form.Label2.Text)
                   ' Label5 is expected to start with " kb", then the size in kilobytes as
                   ' Double's default text, then a colon; a file of 20480 bytes gives 20480 / 1024
                   ' = 20 and so " kb20:".
                   Dim kb As Double = New FileInfo(Path.Combine(Application.StartupPath, "Words.mdb")).Length / 1024
                   Assert.StartsWith(" kb" & kb & ":", form.Label5.Text)
                   ' The skin path is the saved Setting_skin name inside an s folder with the .ssk
                   ' extension, the same naming Frm_Setting lists skins by. Only the end is
                   ' checked, so any folder may come before \s\.
                   Assert.EndsWith("\s\" & Properties.My.Settings.Setting_skin & ".ssk", form.SkinEngine4.SkinFile)
               End Sub)
    End Sub

    <Fact>
    Public Sub Typing_an_English_word_offline_shows_its_Persian_meaning()
        Ui.Run(Sub(form)
                   ' Each assignment raises TextChanged at once, so TextBox2 is checked with no
                   ' pumping.
                   form.txt_Search.Text = "apple"
                   Assert.Equal("سيب", form.TextBox2.Text)
                   ' apples begins with apple but is expected to give nothing, so the lookup must
                   ' match the whole word, not a prefix; an empty box also gives an empty meaning.
                   form.txt_Search.Text = "apples"
                   Assert.Equal("", form.TextBox2.Text)
                   form.txt_Search.Text = ""
                   Assert.Equal("", form.TextBox2.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Typing_a_Persian_word_with_Persian_yeh_finds_it_stored_with_Arabic_yeh()
        Ui.Run(Sub(form)
                   form.ComboBox1.SelectedIndex = 1
                   ' The typed word has Persian yeh (U+06CC). The box is expected to be rewritten
                   ' with Arabic yeh (U+064A), the form the word is stored in, and that rewritten
                   ' text finds apple.
                   form.txt_Search.Text = "سیب"
                   Assert.Equal("سيب", form.txt_Search.Text)
                   Assert.Equal("apple", form.TextBox2.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub The_direction_switches_from_the_menu_and_the_context_menu()
        Ui.Run(Sub(form)
                   ' Each direction item is expected to change four things together: the Label3
                   ' text, the RightToLeft of txt_Search and of TextBox2, and which of PictureBox7
                   ' and PictureBox2 is visible.
                   form.فارسیبهانگلیسیToolStripMenuItem.PerformClick()
                   Assert.Equal("جستجو در کلمات فارسی:", form.Label3.Text)
                   Assert.Equal(RightToLeft.Yes, form.txt_Search.RightToLeft)
                   Assert.Equal(RightToLeft.No, form.TextBox2.RightToLeft)
                   Assert.True(form.PictureBox7.Visible)
                   Assert.False(form.PictureBox2.Visible)
                   ' ToolStripMenuItem1 must undo the item clicked above, so each check after it
                   ' mirrors the one before.
                   form.ToolStripMenuItem1.PerformClick()
                   Assert.Equal("جستجو در کلمات انگلیسی:", form.Label3.Text)
                   Assert.Equal(RightToLeft.No, form.txt_Search.RightToLeft)
                   Assert.Equal(RightToLeft.Yes, form.TextBox2.RightToLeft)
                   Assert.False(form.PictureBox7.Visible)
                   Assert.True(form.PictureBox2.Visible)
                   ' These two items set ComboBox1.SelectedIndex directly: ToolStripMenuItem2 to 1
                   ' and انگلیسیبهفارسیToolStripMenuItem to 0.
                   form.ToolStripMenuItem2.PerformClick()
                   Assert.Equal(1, form.ComboBox1.SelectedIndex)
                   form.انگلیسیبهفارسیToolStripMenuItem.PerformClick()
                   Assert.Equal(0, form.ComboBox1.SelectedIndex)
               End Sub)
    End Sub

    <Fact>
    Public Sub Online_mode_hides_the_table_and_offline_mode_shows_it_again()
        Ui.Run(Sub(form)
                   ' ToolStripMenuItem3 hides the grid and Button1 and shows Label6, and
                   ' ToolStripMenuItem7 must undo exactly those three.
                   form.ToolStripMenuItem3.PerformClick()
                   Assert.False(form.DataGridView1.Visible)
                   Assert.False(form.Button1.Visible)
                   Assert.True(form.Label6.Visible)
                   form.ToolStripMenuItem7.PerformClick()
                   Assert.True(form.DataGridView1.Visible)
                   Assert.True(form.Button1.Visible)
                   Assert.False(form.Label6.Visible)
                   ' These items only move ComboBox2 between 1 and 0, and the translation test
                   ' below uses the same index 1.
                   form.ترجمهآنلاینToolStripMenuItem.PerformClick()
                   Assert.Equal(1, form.ComboBox2.SelectedIndex)
                   form.ترجمهآفلاینToolStripMenuItem.PerformClick()
                   Assert.Equal(0, form.ComboBox2.SelectedIndex)
               End Sub)
    End Sub

    <Fact>
    Public Sub Online_translation_copies_the_page_result_into_the_meaning_box()
        Ui.Run(Sub(form)
                   form.ComboBox2.SelectedIndex = 1
                   form.txt_Search.Text = "good morning"
                   ' The WebBrowser stub returns one element for both source and result_box, so
                   ' the result equals the typed words. The 300 ms pump lets the window's messages
                   ' and timers run, so the result may arrive after TextChanged. PictureBox3 is
                   ' expected hidden once it has.
                   Ui.Pump(300)
                   Assert.Equal("good morning", form.TextBox2.Text)
                   Assert.False(form.PictureBox3.Visible)
                   ' A page still loading has no result yet: the meaning box keeps what it shows.
                   form.WebBrowser1.Document = Nothing
                   Ui.Pump(300)
                   Assert.Equal("good morning", form.TextBox2.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Table_search_selects_the_cell_or_says_what_is_wrong()
        Ui.Run(Sub(form)
                   form.txt_Search.Text = "iran"
                   ' Button1 moves the grid's current cell to the match; "iran" finding "Iran"
                   ' means the match ignores case.
                   form.Button1.PerformClick()
                   Assert.Equal("Iran", form.DataGridView1.CurrentCell.Value)
                   form.ComboBox1.SelectedIndex = 1
                   form.txt_Search.Text = "درخت"
                   form.Button1.PerformClick()
                   Assert.Equal("درخت", form.DataGridView1.CurrentCell.Value)
                   ' After the direction change the Persian word is expected in column 1, not
                   ' column 0.
                   Assert.Equal(1, form.DataGridView1.CurrentCell.ColumnIndex)
                   form.txt_Search.Text = "none"
                   ' Ui.Answer closes the message box with OK and returns its text, which pins the
                   ' exact not-found and empty-input messages. If no box opens, Answer returns
                   ' Nothing and the check fails.
                   Assert.Equal("یافت نشد", Ui.Answer(DialogResult.OK, AddressOf form.Button1.PerformClick))
                   form.txt_Search.Text = ""
                   Assert.Equal("لطفا متنی را وارد کنید", Ui.Answer(DialogResult.OK, AddressOf form.Button1.PerformClick))
               End Sub)
    End Sub

    <Fact>
    Public Sub Picking_a_cell_shows_the_other_column_in_the_meaning_box()
        Ui.Run(Sub(form)
                   form.DataGridView1.CurrentCell = form.DataGridView1.Rows(2).Cells(0)
                   ' The first pick, made right after start, is expected to leave TextBox2 empty.
                   Assert.Equal("", form.TextBox2.Text)
                   Ui.Pump(2500)
                   form.DataGridView1.CurrentCell = form.DataGridView1.Rows(3).Cells(0)
                   ' After 2500 ms of pumped messages and timers, a pick shows the word from the
                   ' other column of the same row. Column 0 of row 3 gives خانه, and column 1 of
                   ' row 1 gives apple.
                   Assert.Equal("خانه", form.TextBox2.Text)
                   form.DataGridView1.CurrentCell = form.DataGridView1.Rows(1).Cells(1)
                   Assert.Equal("apple", form.TextBox2.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub The_table_hides_and_shows_again()
        Ui.Run(Sub(form)
                   ' Labels and picture boxes have no PerformClick, so Ui.Raise calls the
                   ' protected OnClick, which raises Click as a mouse click would.
                   Ui.Raise(form.Label12, "OnClick", EventArgs.Empty)
                   Assert.False(form.DataGridView1.Visible)
                   Assert.True(form.PictureBox6.Visible)
                   Ui.Raise(form.PictureBox6, "OnClick", EventArgs.Empty)
                   Assert.True(form.DataGridView1.Visible)
                   Assert.True(form.Label12.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub The_speaker_writes_the_speech_of_the_search_box()
        Ui.Run(Sub(form)
                   Dim wav As String = Path.Combine(Path.GetTempPath(), "speech.wav")
                   ' Deleting the old file first means the read below can only find the file this
                   ' click wrote, and ReadAllBytes throws if none was made.
                   File.Delete(wav)
                   form.txt_Search.Text = "dictionary"
                   Ui.Raise(form.PictureBox2, "OnClick", EventArgs.Empty)
                   Dim speech As Byte() = File.ReadAllBytes(wav)
                   ' A WAV file starts with the ASCII bytes RIFF, and a length over 10000 bytes
                   ' means it holds more than a header.
                   Assert.Equal("RIFF", Text.Encoding.ASCII.GetString(speech, 0, 4))
                   Assert.True(speech.Length > 10000)
               End Sub)
    End Sub

    <Fact>
    Public Sub Choosing_a_theme_saves_it_and_skins_the_main_window()
        Ui.Run(Sub(form)
                   form.تنظیمتمبرنامهToolStripMenuItem.PerformClick()
                   ' My.Forms gives the Frm_Setting the menu item opened. The names are sorted
                   ' before the check because Directory.GetFiles returns files in no set order.
                   Dim themes As Properties.Frm_Setting = Properties.My.Forms.Frm_Setting
                   Assert.True(themes.Visible)
                   Assert.Equal({"a (1)", "a (2)"}, themes.ListBox1.Items.Cast(Of String).OrderBy(Function(name) name))
                   themes.ListBox1.SelectedItem = "a (2)"
                   ' Selecting an item runs Frm_Setting's handler, which saves the setting. Reload
                   ' rereads the stored settings, so this shows that the choice was written and
                   ' not just held in memory.
                   Properties.My.Settings.Reload()
                   Assert.Equal("a (2)", Properties.My.Settings.Setting_skin)
                   Assert.EndsWith("\s\a (2).ssk", form.SkinEngine4.SkinFile)
                   ' Selecting a (1) saves it too, so the setting that later runs read is a (1),
                   ' not a (2).
                   themes.ListBox1.SelectedItem = "a (1)"
               End Sub)
    End Sub

    <Fact>
    Public Sub About_names_the_program_and_its_version()
        Ui.Run(Sub(form)
                   form.ToolStripMenuItem6.PerformClick()
                   Dim about As Properties.About = Properties.My.Forms.About
                   Assert.True(about.Visible)
                   Assert.Equal(form.Text, about.Label1.Text)
                   ' Label2 puts a word before the version, so only containment is checked.
                   Assert.Contains(Properties.My.Application.Info.Version.ToString, about.Label2.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Exit_asks_first_and_No_keeps_the_window()
        Ui.Run(Sub(form)
                   ' The form's Close, the exit menu item and ToolStripMenuItem5 must each ask
                   ' before closing; only the first question's text is checked. Answering No each
                   ' time must leave the form neither disposed nor hidden.
                   Assert.Equal("آیا به خروج از برنامه اطمینان دارید؟", Ui.Answer(DialogResult.No, AddressOf form.Close))
                   Ui.Answer(DialogResult.No, AddressOf form.خروجToolStripMenuItem.PerformClick)
                   Ui.Answer(DialogResult.No, AddressOf form.ToolStripMenuItem5.PerformClick)
                   Assert.False(form.IsDisposed)
                   Assert.True(form.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub A_right_click_opens_the_context_menu()
        Ui.Run(Sub(form)
                   ' A left button press is expected to leave the context menu closed and a right
                   ' press to open it, and the tray icon must share that same menu object.
                   Ui.Raise(form, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 40, 50, 0))
                   Assert.False(form.ContextMenuStrip1.Visible)
                   Ui.Raise(form, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 40, 50, 0))
                   Assert.True(form.ContextMenuStrip1.Visible)
                   Assert.Same(form.ContextMenuStrip1, form.NotifyIcon1.ContextMenuStrip)
               End Sub)
    End Sub
End Class
