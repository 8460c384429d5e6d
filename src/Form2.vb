' Queries the web table of an Access database through the Jet OLE DB provider and shows its 識別碼
' and 內容 columns in DataGridView1. Four buttons run the query: one returns every row, two filter
' 內容 with a LIKE pattern taken from keyword or ComboBox1, and one filters 識別碼 to a numeric range.
' Each handler builds its SQL, appends an ORDER BY whose direction comes from RadioButton1, fills
' a new DataSet table named Login, stores that DataSet in GlobalDs and binds the grid to it.
' Errors appear in a message box, and the grid is restyled afterwards in every case.
Imports System.Data
Imports System.Data.OleDb

Public Class Form2
    ''' <summary>
    ''' Replaced by each query that completes, so it holds only the latest result set rather than an
    ''' accumulation.
    ''' </summary>
    Dim GlobalDs As New DataSet

    ''' <summary>
    ''' Loads all rows with no filter, so the only input it reads is the sort direction.
    ''' </summary>
    Private Sub BtnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLoad.Click
        Try
            '----------連接字串
            Dim ConnStr As String = ""
            Const DbFilePath As String = "Data Source=C:\便當\web教本.mdb"
            ConnStr = "Provider=Microsoft.Jet.OLEDB.4.0;" + DbFilePath

            '----------資料適配器
            Dim dadapter As OleDbDataAdapter

            '----------select命令字串
            Dim cmdStr As String = "Select 識別碼, 內容 From web"

            ' Determine the sort direction.
            Dim sortdir As String
            ' Any state other than RadioButton1 checked, including no radio selected, sorts
            ' descending.
            If RadioButton1.Checked = True Then
                sortdir = "ASC"
            Else
                sortdir = "DESC"
            End If

            ' Add the sort field and direction to the SQL statement.
            cmdStr = cmdStr & " order by 識別碼 " & sortdir

            '-----------開連接，與資料庫建立連結
            Dim accessconn As New OleDbConnection(ConnStr)
            accessconn.Open()

            '-----------對資料庫下查詢指令
            dadapter = New OleDbDataAdapter(cmdStr, accessconn)

            '-----------將資料放入dataset
            Dim datasets As New DataSet
            ' The table name given here is the key the grid binding uses two lines below, so the
            ' two names must match.
            dadapter.Fill(datasets, "Login")
            GlobalDs = datasets
            '-----------將datagridview view的資料來源設定為Login那個資料表
            DataGridView1.DataSource = datasets.Tables("Login")

            accessconn.Close()
            dadapter.Dispose()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "例外資訊")
        End Try
        ' These lines sit outside the Try, so they also run after a failed query and restyle
        ' whatever the grid last held.
        Me.DataGridView1.AutoResizeColumns()
        Me.DataGridView1.RowsDefaultCellStyle.BackColor = Color.AliceBlue
        Me.DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Ivory
    End Sub
    ''' <summary>
    ''' Opens or raises Form1 without closing or hiding this form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Form1.Show()
        Form1.Activate()
    End Sub

    ''' <summary>
    ''' Filters 內容 by a substring of keyword.Text; for example, typing box binds the parameter
    ''' %box%, which matches any 內容 containing box.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            '----------連接字串
            Dim ConnStr As String = ""
            Const DbFilePath As String = "Data Source=C:\便當\web教本.mdb"
            ConnStr = "Provider=Microsoft.Jet.OLEDB.4.0;" + DbFilePath

            '----------資料適配器
            Dim dadapter As OleDbDataAdapter

            '----------select命令字串
            Dim cmdStr As String = "Select 識別碼, 內容 From web"

            Dim whereStr As String = keyword.Text

            ' Only a single space selects the unfiltered query; empty text takes the LIKE branch
            ' with the pattern %%, which matches every non-null 內容.
            If whereStr = " " Then
                cmdStr = "SELECT 識別碼,內容 FROM web"
            Else
                cmdStr = "SELECT 識別碼,內容 FROM web Where 內容 Like ?"
            End If


            ' Determine the sort direction.
            Dim sortdir As String
            If RadioButton1.Checked = True Then
                sortdir = "ASC"
            Else
                sortdir = "DESC"
            End If

            ' Add the sort field and direction to the SQL statement.
            cmdStr = cmdStr & " order by 識別碼 " & sortdir

            '-----------開連接，與資料庫建立連結
            Dim accessconn As New OleDbConnection(ConnStr)
            accessconn.Open()


            '-----------對資料庫下查詢指令
            dadapter = New OleDbDataAdapter(cmdStr, accessconn)
            ' This must test the same condition as the branch above, because the ? placeholder
            ' exists only in the LIKE query and OleDb binds parameters by position.
            If whereStr <> " " Then
                dadapter.SelectCommand.Parameters.AddWithValue("?", "%" & whereStr & "%")
            End If

            '-----------將資料放入dataset
            Dim datasets As New DataSet
            dadapter.Fill(datasets, "Login")
            GlobalDs = datasets
            '-----------將datagridview view的資料來源設定為Login那個資料表
            DataGridView1.DataSource = datasets.Tables("Login")

            accessconn.Close()
            dadapter.Dispose()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "例外資訊")
        End Try
        Me.DataGridView1.AutoResizeColumns()
        Me.DataGridView1.RowsDefaultCellStyle.BackColor = Color.AliceBlue
        Me.DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Ivory
    End Sub

    Private Sub keyword_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles keyword.TextChanged

    End Sub

    ''' <summary>
    ''' Each click toggles the list: an empty list is filled, a filled one is cleared. The two
    ''' Insert calls run after the Adds, so the list begins select, button, combobox, label,
    ''' textbox.
    ''' </summary>
    Private Sub ComboBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.Click
        If ComboBox1.Items.Count <= 0 Then
            ComboBox1.Items.Add("select")
            ComboBox1.Items.Add("label")
            ComboBox1.Items.Add("textbox")
            ComboBox1.Items.Add("tooltip")
            ComboBox1.Items.Add("checkbox ")

            ComboBox1.Items.Add("radiobutton")
            ComboBox1.Items.Add("listbox")
            ComboBox1.Items.Add("listview")
            ComboBox1.Items.Add("Tree view")

            ComboBox1.Items.Add("picturebox")
            ComboBox1.Items.Add("notifyicon")

            ComboBox1.Items.Insert(1, "button")
            ComboBox1.Items.Insert(2, "combobox ")

            ComboBox1.Items.Add("OleDb")
            ComboBox1.Items.Add("sql")

            ComboBox1.Items.Add("DataGridView")
            ComboBox1.Items.Add("DataSet")
            ComboBox1.Items.Add("支票套印")
            ComboBox1.Items.Add("Groupbox")
            ComboBox1.Items.Add("Panel")
            ComboBox1.Items.Add("Tabcontrol")
            ComboBox1.Items.Add("data")

        Else
            ' The list is emptied here, so every second click leaves nothing to choose until it is
            ' clicked again.
            ComboBox1.Items.Clear()
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Same query as Button2, but the pattern comes from ComboBox1.Text, either typed or picked.
    ''' Picking combobox binds %combobox % including the trailing space stored in that item, so only
    ''' 內容 containing that space matches.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            '----------連接字串
            Dim ConnStr As String = ""
            Const DbFilePath As String = "Data Source=C:\便當\web教本.mdb"
            ConnStr = "Provider=Microsoft.Jet.OLEDB.4.0;" + DbFilePath

            '----------資料適配器
            Dim dadapter As OleDbDataAdapter

            '----------select命令字串
            Dim cmdStr As String = "Select 識別碼, 內容 From web"

            Dim whereStr As String = ComboBox1.Text

            If whereStr = " " Then
                cmdStr = "SELECT 識別碼,內容 FROM web"
            Else
                cmdStr = "SELECT 識別碼,內容 FROM web Where 內容 Like ?"
            End If


            ' Determine the sort direction.
            Dim sortdir As String
            If RadioButton1.Checked = True Then
                sortdir = "ASC"
            Else
                sortdir = "DESC"
            End If

            ' Add the sort field and direction to the SQL statement.
            cmdStr = cmdStr & " order by 識別碼 " & sortdir

            '-----------開連接，與資料庫建立連結
            Dim accessconn As New OleDbConnection(ConnStr)
            accessconn.Open()


            '-----------對資料庫下查詢指令
            dadapter = New OleDbDataAdapter(cmdStr, accessconn)
            ' Kept in step with the branch that chose the SQL, for the same positional-binding
            ' reason as in Button2.
            If whereStr <> " " Then
                dadapter.SelectCommand.Parameters.AddWithValue("?", "%" & whereStr & "%")
            End If

            '-----------將資料放入dataset
            Dim datasets As New DataSet
            dadapter.Fill(datasets, "Login")
            GlobalDs = datasets
            '-----------將datagridview view的資料來源設定為Login那個資料表
            DataGridView1.DataSource = datasets.Tables("Login")

            accessconn.Close()
            dadapter.Dispose()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "例外資訊")
        End Try
        Me.DataGridView1.AutoResizeColumns()
        Me.DataGridView1.RowsDefaultCellStyle.BackColor = Color.AliceBlue
        Me.DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Ivory
    End Sub

    ''' <summary>
    ''' Returns rows whose 識別碼 lies in the inclusive range from TextBox1 to TextBox2; for example,
    ''' 100 and 300 return IDs 100 through 300.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            '----------連接字串
            Dim ConnStr As String = ""
            Dim cmdStr As String = ""
            Const DbFilePath As String = "Data Source=C:\便當\web教本.mdb"
            ConnStr = "Provider=Microsoft.Jet.OLEDB.4.0;" + DbFilePath

            '----------資料適配器
            Dim dadapter As OleDbDataAdapter
            cmdStr = "SELECT 識別碼,內容 FROM web" & " Where (識別碼 BETWEEN ? AND ? )"
            ' Determine the sort direction.
            Dim sortdir As String
            If RadioButton1.Checked = True Then
                sortdir = "ASC"
            Else
                sortdir = "DESC"
            End If

            ' Add the sort field and direction to the SQL statement.
            cmdStr = cmdStr & " order by 識別碼 " & sortdir

            '-----------開連接，與資料庫建立連結
            Dim accessconn As New OleDbConnection(ConnStr)


            '-----------對資料庫下查詢指令
            dadapter = New OleDbDataAdapter(cmdStr, accessconn)
            ' The first ? in the SQL is the lower bound and the second the upper, so these two
            ' Adds must stay in this order. CDbl throws on text such as abc or an empty box, and
            ' the Catch below reports it.
            dadapter.SelectCommand.Parameters.Add("?", OleDbType.Double).Value = CDbl(TextBox1.Text)
            dadapter.SelectCommand.Parameters.Add("?", OleDbType.Double).Value = CDbl(TextBox2.Text)
            ' Opened once both values have converted, so text CDbl rejects leaves no connection open.
            accessconn.Open()

            '-----------將資料放入dataset
            Dim datasets As New DataSet
            dadapter.Fill(datasets, "Login")
            GlobalDs = datasets
            '-----------將datagridview view的資料來源設定為Login那個資料表
            DataGridView1.DataSource = datasets.Tables("Login")

            accessconn.Close()
            dadapter.Dispose()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "例外資訊")
        End Try
        Me.DataGridView1.AutoResizeColumns()
        Me.DataGridView1.RowsDefaultCellStyle.BackColor = Color.AliceBlue
        Me.DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Ivory
        ' Only this handler sets the raised border, and nothing resets it, so later queries from
        ' the other buttons keep it.
        Me.DataGridView1.CellBorderStyle = DataGridViewCellBorderStyle.Raised


    End Sub

    ''' <summary>
    ''' Proposes an upper bound 200 above the lower one. Val reads only the leading number, so 100
    ''' gives 300, 12abc gives 212 and empty text gives 200, while TextBox2 can still be edited
    ''' afterwards.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        TextBox2.Text = Val(TextBox1.Text) + 200
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
End Class
