''' <summary>
''' Form2's search and load buttons are tested against table web: Db.NewForm2 writes rows 99 to 301
''' afresh, then opens Form2 through Form1's Button15. Each test compares Db.Shown's comma-joined
''' 識別碼 list in grid order, and error cases use Ui.Answer to catch the message box and check that
''' the grid keeps its earlier rows.
''' </summary>
Public Class Form2Tests

    <Fact>
    Public Sub LoadShowsEveryRowNewestFirst()
        Ui.Run(Sub()
                   Dim form As Form2 = Db.NewForm2()
                   form.BtnLoad.PerformClick()
                   ' Without an order button clicked, loading lists the rows in descending order.
                   Assert.Equal("301,300,200,150,100,99", Db.Shown(form))
               End Sub)
    End Sub

    <Fact>
    Public Sub OrderButtonsSetTheOrder()
        Ui.Run(Sub()
                   Dim form As Form2 = Db.NewForm2()
                   form.RadioButton1.PerformClick()
                   form.BtnLoad.PerformClick()
                   Assert.Equal("99,100,150,200,300,301", Db.Shown(form))
                   form.RadioButton2.PerformClick()
                   form.BtnLoad.PerformClick()
                   Assert.Equal("301,300,200,150,100,99", Db.Shown(form))
               End Sub)
    End Sub

    <Fact>
    Public Sub KeywordSearchFindsTheTextOrWithOneSpaceEveryRow()
        Ui.Run(Sub()
                   Dim form As Form2 = Db.NewForm2()
                   ' "select" matches both "select case" and "SELECT FROM web", so the match
                   ' ignores case; the rows come back descending.
                   form.keyword.Text = "select"
                   form.Button2.PerformClick()
                   Assert.Equal("300,150", Db.Shown(form))
                   ' A single space lists all six rows, even 301, whose text "checkboxes" has no
                   ' space.
                   form.keyword.Text = " "
                   form.Button2.PerformClick()
                   Assert.Equal("301,300,200,150,100,99", Db.Shown(form))
               End Sub)
    End Sub

    <Fact>
    Public Sub ComboListTogglesAndItsTextIsSearched()
        Ui.Run(Sub()
                   Dim form As Form2 = Db.NewForm2()
                   ' OnClick is protected, so reflection calls it; ComboBox has no PerformClick.
                   Dim click As Reflection.MethodInfo = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                   click.Invoke(form.ComboBox1, {EventArgs.Empty})
                   ' Item 6 ends in a space, so its search finds "checkbox checked" (200) but not
                   ' "checkboxes" (301).
                   Assert.Equal("checkbox ", form.ComboBox1.Items(6))
                   form.ComboBox1.SelectedIndex = 6
                   form.Button3.PerformClick()
                   Assert.Equal("200", Db.Shown(form))
                   click.Invoke(form.ComboBox1, {EventArgs.Empty})
                   ' A second click on the list empties it.
                   Assert.Equal(0, form.ComboBox1.Items.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub RangeShowsBothEnds()
        Ui.Run(Sub()
                   Dim form As Form2 = Db.NewForm2()
                   form.TextBox1.Text = "100"
                   ' Typing 100 into TextBox1 fills TextBox2 with 300, and Button6 then includes
                   ' both ends.
                   Assert.Equal("300", form.TextBox2.Text)
                   form.Button6.PerformClick()
                   Assert.Equal("300,200,150,100", Db.Shown(form))
               End Sub)
    End Sub

    <Fact>
    Public Sub RangeOfTextThatIsNoNumberEndsInTheMessage()
        Ui.Run(Sub()
                   Dim form As Form2 = Db.NewForm2()
                   ' The grid is loaded first, so the asserts can show that a failed search leaves
                   ' those rows in place.
                   form.BtnLoad.PerformClick()
                   form.TextBox1.Text = "abc"
                   Dim box As String() = Ui.Answer(AddressOf form.Button6.PerformClick)
                   Assert.Equal("例外資訊", box(0))
                   Assert.Equal("301,300,200,150,100,99", Db.Shown(form))
               End Sub)
    End Sub

    <Fact>
    Public Sub MissingDatabaseEndsInTheMessage()
        Ui.Run(Sub()
                   Dim form As Form2 = Db.NewForm2()
                   form.BtnLoad.PerformClick()
                   ' OleDbConnection opens with FailIfMissing, so the load fails instead of
                   ' creating an empty database, and the last assert checks that no file appeared.
                   IO.File.Delete(Db.File)
                   Dim box As String() = Ui.Answer(AddressOf form.BtnLoad.PerformClick)
                   Assert.Equal("例外資訊", box(0))
                   Assert.Equal("301,300,200,150,100,99", Db.Shown(form))
                   Assert.False(IO.File.Exists(Db.File))
               End Sub)
    End Sub

    <Fact>
    Public Sub BackButtonShowsTheSameForm1()
        Ui.Run(Sub()
                   Dim form As Form2 = Db.NewForm2()
                   Dim main As Form1 = My.MyProject.Forms.Form1
                   ' After Form1 is hidden, Button1 on Form2 must show that same instance again,
                   ' not open a second Form1.
                   main.Hide()
                   form.Button1.PerformClick()
                   Assert.True(main.Visible)
                   Assert.Single(Application.OpenForms.OfType(Of Form1)())
               End Sub)
    End Sub
End Class
