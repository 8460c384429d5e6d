Imports System.IO
Imports Mono.Data.Sqlite

''' <summary>The stand-in database beside the program, as the tests write it.</summary>
Friend Module Db
    Public ReadOnly File As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "web教本.mdb")

    ''' <summary>Writes table web afresh with rows 99, 100, 150, 200, 300 and 301.</summary>
    Public Sub Write()
        IO.File.Delete(File)
        Using connection As New SqliteConnection("Data Source=" & File)
            connection.Open()
            Using command As New SqliteCommand("CREATE TABLE web (識別碼 INTEGER PRIMARY KEY, 內容 TEXT)", connection)
                command.ExecuteNonQuery()
            End Using
            For Each row As String() In {({"99", "button click"}), ({"100", "label text"}), ({"150", "select case"}),
                                         ({"200", "checkbox checked"}), ({"300", "SELECT FROM web"}), ({"301", "checkboxes"})}
                Using command As New SqliteCommand("INSERT INTO web VALUES (@id, @text)", connection)
                    command.Parameters.AddWithValue("@id", CInt(row(0)))
                    command.Parameters.AddWithValue("@text", row(1))
                    command.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    ''' <summary>Form2 as Form1's 查程式碼 button opens it, with the rows written afresh.</summary>
    Public Function NewForm2() As Form2
        Write()
        Ui.NewForm1().Button15.PerformClick()
        Return My.MyProject.Forms.Form2
    End Function

    ''' <summary>The 識別碼 of the rows that the grid shows, in its order.</summary>
    Public Function Shown(ByVal form As Form2) As String
        Return String.Join(",", form.DataGridView1.Rows.Cast(Of DataGridViewRow)().
                           Where(Function(row) Not row.IsNewRow).Select(Function(row) row.Cells(0).Value.ToString()))
    End Function
End Module
