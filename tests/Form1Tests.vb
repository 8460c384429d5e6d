''' <summary>
''' Form1 is tested by its clicks: each test runs on Ui's shared STA thread, builds a fresh Form1
''' through Ui.NewForm1, presses buttons with PerformClick and reads back TextBox1's font or text.
''' Any message or input box a click opens is answered by Ui.Answer's timer, which returns the box's
''' caption and text for the asserts. The first test instead runs the program's own Main on a thread
''' of its own, so it checks startup and shutdown end to end.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub StartingOpensForm1AndClosingItEndsTheProgram()
        ' Written by the timer on the program thread and read only after Join has returned, so the
        ' read sees the Tick's value.
        Dim shown As Boolean = False
        Dim program As New Threading.Thread(Sub()
                                                Dim app As My.MyApplication = My.MyProject.Application
                                                ' The Startup handler runs before Form1 exists, so
                                                ' it starts a timer whose first Tick can only fire
                                                ' once the message loop runs, by which time Form1
                                                ' has been shown.
                                                AddHandler app.Startup, Sub()
                                                                            Dim timer As New System.Windows.Forms.Timer()
                                                                            AddHandler timer.Tick, Sub()
                                                                                                       ' Stopping first keeps a second Tick from closing
                                                                                                       ' Form1 again while Main winds down.
                                                                                                       timer.Stop()
                                                                                                       shown = My.MyProject.Forms.Form1.Visible
                                                                                                       My.MyProject.Forms.Form1.Close()
                                                                                                   End Sub
                                                                            timer.Start()
                                                                        End Sub
                                                ' Main blocks this thread until the program ends, so
                                                ' the thread finishing shows that closing Form1
                                                ' ended the program.
                                                My.MyApplication.Main(New String() {})
                                            End Sub)
        program.SetApartmentState(Threading.ApartmentState.STA)
        ' As a background thread, a program that never ends does not keep the test process alive
        ' after the failed assert.
        program.IsBackground = True
        program.Start()
        ' Join returns False if the thread is still running after 30 seconds.
        Assert.True(program.Join(30000), "the program goes on after Form1 closed")
        Assert.True(shown)
    End Sub

    <Fact>
    Public Sub Button1ShowsTheFontOfTheText()
        Ui.Run(Sub()
                   Dim form As Form1 = Ui.NewForm1()
                   ' Bold and Strikeout are set before the click so they appear as True in the
                   ' message; size 12 is TextBox1's size as the form starts.
                   form.TextBox1.Font = New Font(form.TextBox1.Font, FontStyle.Bold Or FontStyle.Strikeout)
                   Dim box As String() = Ui.Answer(AddressOf form.Button1.PerformClick)
                   Assert.Equal("文字方塊的改變前資籵", box(0))
                   Assert.Equal(" 原fontname為:" & form.TextBox1.Font.Name & vbCrLf & "原fontsize為:12" & vbCrLf &
                                "原fontbold為:True" & vbCrLf & "原fontItalic為:False" & vbCrLf &
                                "原fontunderline為:False" & vbCrLf & "原fontoldstrikeout為:True" & vbCrLf, box(1))
               End Sub)
    End Sub

    ''' <summary>
    ''' RadioButton4 gives Bold and RadioButton2 gives 14, and after RadioButton12 changes the
    ''' typeface, RadioButton3 must give 18 without dropping that typeface or the Bold.
    ''' </summary>
    <Fact>
    Public Sub SizeButtonsKeepTheTypefaceAndStyle()
        Ui.Run(Sub()
                   Dim form As Form1 = Ui.NewForm1()
                   form.RadioButton4.PerformClick()
                   form.RadioButton2.PerformClick()
                   Assert.Equal(FontStyle.Bold, form.TextBox1.Font.Style)
                   Assert.Equal(14.0F, form.TextBox1.Font.Size)
                   Ui.Answer(AddressOf form.Button1.PerformClick)
                   form.RadioButton12.PerformClick()
                   Dim chosen As String = form.TextBox1.Font.Name
                   form.RadioButton3.PerformClick()
                   Assert.Equal(chosen, form.TextBox1.Font.Name)
                   Assert.Equal(FontStyle.Bold, form.TextBox1.Font.Style)
                   Assert.Equal(18.0F, form.TextBox1.Font.Size)
               End Sub)
    End Sub

    <Fact>
    Public Sub CustomSizeTakesAWholePositiveNumber()
        Ui.Run(Sub()
                   Dim form As Form1 = Ui.NewForm1()
                   Ui.Answer(AddressOf form.Button1.PerformClick)
                   ' The reply "30" is typed into the input box and confirmed, and it becomes both
                   ' the radio button's text and the font size.
                   Dim box As String() = Ui.Answer(AddressOf form.RadioButton13.PerformClick, "30")
                   Assert.Equal("自己設定字型大小", box(0))
                   Assert.Equal("30", form.RadioButton13.Text)
                   Assert.Equal(30.0F, form.TextBox1.Font.Size)
               End Sub)
    End Sub

    ''' <summary>
    ''' An empty, non-numeric or negative reply leaves the button's text as it was and keeps the
    ''' size 14 that RadioButton2 set before.
    ''' </summary>
    <Theory>
    <InlineData("")>
    <InlineData("abc")>
    <InlineData("-3")>
    Public Sub CustomSizeIgnoresAnythingElse(ByVal reply As String)
        Ui.Run(Sub()
                   Dim form As Form1 = Ui.NewForm1()
                   Ui.Answer(AddressOf form.Button1.PerformClick)
                   form.RadioButton2.PerformClick()
                   Ui.Answer(AddressOf form.RadioButton13.PerformClick, reply)
                   Assert.Equal("自訂大小", form.RadioButton13.Text)
                   Assert.Equal(14.0F, form.TextBox1.Font.Size)
               End Sub)
    End Sub

    <Fact>
    Public Sub TypefaceButtonsTakeTheCheckedSizeOr12()
        Ui.Run(Sub()
                   Dim form As Form1 = Ui.NewForm1()
                   form.RadioButton12.PerformClick()
                   ' OriginalFontName is the name that was asked for, so the assert holds even
                   ' where GDI+ substitutes another family for a font that is not installed.
                   Assert.Equal("Times New Roman", form.TextBox1.Font.OriginalFontName)
                   Assert.Equal(12.0F, form.TextBox1.Font.Size)
                   Ui.Answer(AddressOf form.Button1.PerformClick)
                   form.RadioButton3.PerformClick()
                   ' With RadioButton3 checked, the typeface button takes 18 rather than 12.
                   form.RadioButton11.PerformClick()
                   Assert.Equal("微軟正黑體", form.TextBox1.Font.OriginalFontName)
                   Assert.Equal(18.0F, form.TextBox1.Font.Size)
               End Sub)
    End Sub

    <Fact>
    Public Sub StyleButtonsSetTheirStyle()
        Ui.Run(Sub()
                   Dim form As Form1 = Ui.NewForm1()
                   Dim buttons As RadioButton() = {form.RadioButton4, form.RadioButton5, form.RadioButton6, form.RadioButton7}
                   Dim styles As FontStyle() = {FontStyle.Bold, FontStyle.Italic, FontStyle.Bold Or FontStyle.Italic, FontStyle.Regular}
                   ' Buttons and styles pair by index, and each click replaces the whole style:
                   ' RadioButton7 gives Regular right after Bold Or Italic.
                   For i As Integer = 0 To 3
                       buttons(i).PerformClick()
                       Assert.Equal(styles(i), form.TextBox1.Font.Style)
                   Next
               End Sub)
    End Sub

    ''' <summary>
    ''' Each row clicks a style button, then a line button, and expects the two flags combined; for
    ''' example RadioButton6 then RadioButton9 gives Bold Or Italic Or Strikeout.
    ''' </summary>
    <Theory>
    <InlineData("RadioButton4", "RadioButton8", FontStyle.Bold Or FontStyle.Underline)>
    <InlineData("RadioButton5", "RadioButton8", FontStyle.Italic Or FontStyle.Underline)>
    <InlineData("RadioButton6", "RadioButton8", FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)>
    <InlineData("RadioButton7", "RadioButton8", FontStyle.Underline)>
    <InlineData("RadioButton4", "RadioButton9", FontStyle.Bold Or FontStyle.Strikeout)>
    <InlineData("RadioButton5", "RadioButton9", FontStyle.Italic Or FontStyle.Strikeout)>
    <InlineData("RadioButton6", "RadioButton9", FontStyle.Bold Or FontStyle.Italic Or FontStyle.Strikeout)>
    <InlineData("RadioButton7", "RadioButton9", FontStyle.Strikeout)>
    Public Sub LineButtonsKeepTheCheckedStyle(ByVal style As String, ByVal line As String, ByVal expected As FontStyle)
        Ui.Run(Sub()
                   Dim form As Form1 = Ui.NewForm1()
                   ' Find searches child containers too, because the second argument is True.
                   CType(form.Controls.Find(style, True)(0), RadioButton).PerformClick()
                   CType(form.Controls.Find(line, True)(0), RadioButton).PerformClick()
                   Assert.Equal(expected, form.TextBox1.Font.Style)
               End Sub)
    End Sub

    <Fact>
    Public Sub NotesButtonsShowTheirNotesThenPutThemInTheText()
        Ui.Run(Sub()
                   Dim form As Form1 = Ui.NewForm1()
                   ' These fifteen buttons share one caption, and each message starts with the
                   ' first word of the button's trimmed text followed by " 常用屬性".
                   For Each button As Button In {form.Button2, form.Button3, form.Button4, form.Button5, form.Button7,
                                                 form.Button8, form.Button9, form.Button10, form.Button11, form.Button12,
                                                 form.Button13, form.Button14, form.Button6, form.Button16, form.Button17}
                       Dim box As String() = Ui.Answer(AddressOf button.PerformClick)
                       Assert.Equal("其他項目指令說明", box(0))
                       Assert.StartsWith(button.Text.Trim().Split(" "c)(0) & " 常用屬性", box(1))
                       ' The text box then holds exactly the message's text.
                       Assert.Equal(box(1), form.TextBox1.Text)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub TextFollowsTheWindowWidth()
        Ui.Run(Sub()
                   Dim form As Form1 = Ui.NewForm1()
                   ' Setting Width resizes the form, after which TextBox1 starts where Button1
                   ' ends and fills the rest of the client width.
                   form.Width = 900
                   Assert.Equal(form.Button1.Width, form.TextBox1.Left)
                   Assert.Equal(form.ClientSize.Width - form.Button1.Width, form.TextBox1.Width)
               End Sub)
    End Sub

    <Fact>
    Public Sub CodeButtonOpensOneForm2()
        Ui.Run(Sub()
                   Dim form As Form1 = Ui.NewForm1()
                   form.Button15.PerformClick()
                   ' The second click must reuse the default Form2, so exactly one Form2 is open.
                   form.Button15.PerformClick()
                   Assert.True(My.MyProject.Forms.Form2.Visible)
                   Assert.Single(Application.OpenForms.OfType(Of Form2)())
               End Sub)
    End Sub
End Class
